Module Program
    Sub Main()
        Using c As New SqliteConnection("Data Source=:memory:")
            c.Open()
            Dim cmd = c.CreateCommand()
            cmd.CommandText = "CREATE TABLE t(ID INTEGER PRIMARY KEY AUTOINCREMENT, n nvarchar(50) COLLATE NOCASE, p decimal(10,2), d datetime, ts timestamp DEFAULT (randomblob(8)));INSERT INTO t(n,p,d) VALUES('a',1.5,'2026-01-01 00:00:00.000')"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "SELECT t.ID, t.n AS Navn, t.p, t.d, t.ts, COUNT(*) AS c, (SELECT n FROM t AS q) AS sub FROM t AS x JOIN t ON x.ID=t.ID"
            Dim sw = Diagnostics.Stopwatch.StartNew()
            Using r = cmd.ExecuteReader()
                Dim st = r.GetSchemaTable()
                For Each row As Data.DataRow In st.Rows
                    Console.WriteLine($"{row("ColumnName")} base={row("BaseTableName")}.{row("BaseColumnName")} type={row("DataTypeName")} {r.GetDataTypeName(CInt(row("ColumnOrdinal")))}")
                Next
            End Using
            Console.WriteLine(sw.ElapsedMilliseconds)
            Console.WriteLine(SQLitePCL.raw.sqlite3_libversion().utf8_to_string())
        End Using
    End Sub
End Module
