' The tests share the program's settings and forms: run them one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>
