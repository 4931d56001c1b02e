''' <summary>
''' DagsPlan (formPlanner) and its dialogs, run through the form against the SQL stand-in, behind the
''' login. Each test plans its own trips and passengers for today on the seeded shift 1 (Vogn 1).
''' </summary>
<Collection("calvaNex")>
Public Class DagsPlanTests
    ''' <summary>
    ''' Supplied by xUnit through the constructor. Tests leave their rows in it, so queries pick
    ''' rows by ID, by name or by MAX.
    ''' </summary>
    Private ReadOnly db As SqlStandIn
    ''' <summary>
    ''' Weekday with Sunday first gives 1 for Sunday through 7 for Saturday. NyTur and NyPassager
    ''' store it as AutoType so that a master matches today; it is computed once for the class.
    ''' </summary>
    Private Shared ReadOnly Ugedag As Integer = Weekday(Today, FirstDayOfWeek.Sunday)
    ''' <summary>
    ''' Covers public and private instance members, for the reflection into formPlanner, ComboBox
    ''' and the save dialog.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Public Sub New(db As SqlStandIn)
        Me.db = db
        ' xUnit builds a new instance for each test, so these settings are reset before every
        ' test, undoing changes such as AutoLock = True made by an earlier one.
        My.Settings.AutoLock = False
        My.Settings.AutoLockDays = 1
        My.Settings.showResetBtn = True
        My.Settings.Item("syncWorkDate") = False
    End Sub

    Private Function Sql(ByVal text As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexPlan", text, args)
    End Function

    ''' <summary>A trip on a shift; Dato Nothing makes it a weekly master for today's weekday.</summary>
    Private Function NyTur(vagt As Long, dato As Object, Optional rekvirent As Long = 1, Optional dag As Integer = 0) As Long
        ' A Nothing dato is stored as NULL, which makes the row a master, and dag overrides the
        ' weekday. Vagt 0 puts the trip in the group area. Each trip runs 08:00–08:30 from Hjem to
        ' Skole, on account 1 unless another is given.
        Return CLng(Sql("INSERT INTO KorePlan(Dato, AutoType, KoreUger, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Status, Pris, PrisKode, RekvirentIdent, ManualChanged, Vagt) " &
                        "VALUES(@p0, @p1, 1, '08:00', '08:30', 'Hjem', 'Skole', 0, 0, 1, @p2, 0, @p3); SELECT SCOPE_IDENTITY()", dato, If(dag = 0, Ugedag, dag), rekvirent, vagt))
    End Function

    ''' <summary>A customer and its passenger on a trip (0 = unplanned); Dato Nothing makes it a master.</summary>
    Private Function NyPassager(tur As Long, navn As String, dato As Object, Optional dag As Integer = 0) As Long
        ' Each passenger gets its own new active customer on account 1, and the customer's ID
        ' links the passenger to it.
        Dim kunde = Sql("INSERT INTO Kunder(KundeNavn, RekvirentIdent, Aktiv) VALUES(@p0, 1, 1); SELECT SCOPE_IDENTITY()", navn)
        ' Uses the same times and places as NyTur, so a trip's times can be compared with its
        ' passengers' times.
        Return CLng(Sql("INSERT INTO KorePlanPassager(KoreTurIdent, Dato, AutoType, KoreUger, RekvirentIdent, KundeIdent, Status, AfgangTid, AnkomstTid, Afgangsted, AnkomstSted, Pris, Distance, Gruppe) " &
                        "VALUES(@p0, @p1, @p2, 1, 1, @p3, 0, '08:00', '08:30', 'Hjem', 'Skole', 0, 0, 0); SELECT SCOPE_IDENTITY()", tur, dato, If(dag = 0, Ugedag, dag), kunde))
    End Function

    ''' <summary>Opens DagsPlan on today (the picker starts at the time of day, so this is a change of date).</summary>
    Private Shared Function Planner() As formPlanner
        ' Show and DoEvents run the form's load before the date is set.
        Dim f As New formPlanner
        f.Show()
        Application.DoEvents()
        f.Plandato.Value = Today
        Return f
    End Function

    ''' <summary>Types into a bound control and leaves it, so its binding writes the value to the row.</summary>
    Private Shared Sub Tast(c As Control, tekst As Object)
        ' A combo box is set through SelectedValue, and any other control through its Text.
        If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedValue = tekst Else c.Text = CStr(tekst)
        For Each b As Binding In c.DataBindings
            ' WriteValue pushes the shown value into the bound row at once, without waiting for
            ' the control to lose focus.
            b.WriteValue()
        Next
    End Sub

    Private Shared Function Node(tree As TreeView, name As String) As TreeNode
        ' Node names are a letter plus an ID: V1 for shift 1, T plus KoreTurID, P plus PassagerID.
        ' The search covers all levels and returns Nothing when no node has the name.
        Return tree.Nodes.Find(name, True).FirstOrDefault()
    End Function

    Private Shared Function Vaelg(tree As TreeView, name As String) As TreeNode
        tree.SelectedNode = Node(tree, name)
        ' Fails at once when the node is missing, instead of letting a button act on a previous
        ' selection.
        Assert.NotNull(tree.SelectedNode)
        Return tree.SelectedNode
    End Function

    ''' <summary>
    ''' A drag as the user does it: what ItemDrag records about the dragged node (DoDragDrop itself
    ''' waits for the mouse), then the target tree's DragOver and DragDrop at the drop point.
    ''' </summary>
    Private Shared Sub Traek(f As formPlanner, dragged As TreeNode, target As TreeView, onto As TreeNode)
        ' The first letter of the node name tells whether a trip (T) or a passenger (P) is
        ' dragged.
        Dim kind = dragged.Name.Substring(0, 1)
        Dim tur As Long = 0, vagt As Integer = 0
        If dragged.TreeView Is f.TreeViewPlan Then
            Dim trip = If(kind = "T", dragged, dragged.Parent)
            ' In the plan tree a passenger's parent is its trip, and the trip's parent is its
            ' shift. For P17 under T5 under V1 this gives tur 5 and vagt 1.
            tur = CLng(trip.Name.Substring(1)) : vagt = CInt(trip.Parent.Name.Substring(1))
        ElseIf dragged.TreeView Is f.TreeViewUnplanTure Then
            ' The group tree has no shift node, so vagt stays 0; from the unplanned tree both stay
            ' 0.
            tur = CLng(If(kind = "T", dragged, dragged.Parent).Name.Substring(1))
        End If
        ' Writes formPlanner's private fields by name through reflection, standing in for what
        ' ItemDrag would set.
        Dim felt = Sub(navn As String, v As Object) GetType(formPlanner).GetField(navn, Flags).SetValue(f, v)
        felt("draggedNode", dragged) : felt("draggedNodeTree", dragged.TreeView) : felt("draggedNodeType", kind)
        felt("AfgivendeTur", tur) : felt("AfgivendeVagt", vagt)
        ' Scrolls the target node into view so its Bounds lie inside the tree's client area.
        If onto IsNot Nothing Then onto.EnsureVisible()
        ' With no target node, the drop point is near the bottom-left corner of the tree. With a
        ' node, it is 5 pixels into the node at half its height: bounds at X 20, Y 40, height 16
        ' give 25, 48.
        Dim p = If(onto Is Nothing, New Point(5, target.ClientSize.Height - 5), New Point(onto.Bounds.X + 5, onto.Bounds.Y + onto.Bounds.Height \ 2))
        ' DragEventArgs carries screen coordinates, as real drag events do, so the client point is
        ' converted.
        p = target.PointToScreen(p)
        Dim e As New DragEventArgs(New DataObject(dragged), 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.None)
        ' The handlers are found by the tree's name plus _DragOver and _DragDrop. DragOver has to
        ' set Move, or the drop is not made.
        GetType(formPlanner).GetMethod(target.Name & "_DragOver", Flags).Invoke(f, {target, e})
        Assert.Equal(DragDropEffects.Move, e.Effect)
        GetType(formPlanner).GetMethod(target.Name & "_DragDrop", Flags).Invoke(f, {target, e})
    End Sub

    ''' <summary>Answers the SaveFileDialog of the form as a user does: types the file name and presses Gem.</summary>
    Private Shared Function GemSom(f As formPlanner, sti As String) As Action(Of Form)
        Return Sub(d As Form)
                   ' The combo box and button come from private fields of the form's SaveBilag
                   ' dialog, read through reflection. The full path replaces the proposed name
                   ' before the button is clicked.
                   CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(f.SaveBilag), ComboBox).Text = sti
                   CType(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(f.SaveBilag), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Starts stubs/PushServer on the port of My.Settings.PushUrl; what it receives goes to ud, one JSON a line.</summary>
    Private Function PushServer(ud As String) As Process
        Dim dll = Path.Combine(db.Root, "stubs", "PushServer", "bin", "Debug", "net10.0", "PushServer.dll")
        ' dotnet runs the server DLL with the port taken from PushUrl and with the output file.
        ' Both paths are quoted so that spaces in them survive.
        Dim p = Process.Start(New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --out ""{2}""", dll, New Uri(My.Settings.PushUrl).Port, ud)) With {
                              .UseShellExecute = False, .RedirectStandardOutput = True})
        ' Blocks until the server reports that it is listening, so nothing is sent before the port
        ' is open. If its output ends first, ReadLine returns Nothing and the call throws.
        Do Until p.StandardOutput.ReadLine().Contains("listening") : Loop
        Return p
    End Function

    Private Function Status(passager As Long) As Integer
        ' Values as these tests see them: btnKoert gives 0, btnAflyst 1, btnUdeblevet 2 and
        ' btnForgaeves 3.
        Return CInt(Sql("SELECT Status FROM KorePlanPassager WHERE PassagerID = @p0", passager))
    End Function

    ''' <summary>The dated (locked) copy of a master trip or passenger for today.</summary>
    Private Function Kopi(tabel As String, master As Long) As Long
        ' A dated copy points back to its master through MasterKoreTurIdent or MasterPassagerIdent
        ' and carries today's date.
        Dim sqlText = If(tabel = "KorePlan", "SELECT KoreTurID FROM KorePlan WHERE MasterKoreTurIdent = @p0 AND Dato = @p1",
                         "SELECT PassagerID FROM KorePlanPassager WHERE MasterPassagerIdent = @p0 AND Dato = @p1")
        Dim id = Sql(sqlText, master, Today)
        ' 0 means no copy, used when the query finds no row.
        Return If(id Is Nothing, 0L, CLng(id))
    End Function

    <Fact>
    Public Sub Picking_the_date_locks_the_masters_with_AutoLock_and_shows_the_plan()
        ' Masters for today's weekday, made before the form opens so that the date pick finds
        ' them.
        Dim tur = NyTur(1, Nothing)
        Dim pas = NyPassager(tur, "Anna Auto", Nothing)
        ' AutoLock is switched on for this test only; the constructor turns it off for the others.
        My.Settings.AutoLock = True
        Dim f = Planner()
        Dim laastTur = Kopi("KorePlan", tur), laastPas = Kopi("KorePlanPassager", pas)
        Assert.NotEqual(0L, laastTur)
        ' The copied passenger hangs on the copied trip, not on the master trip.
        Assert.Equal(laastTur, CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", laastPas)))
        Assert.Equal("V1", Node(f.TreeViewPlan, "T" & laastTur).Parent.Name)
        Assert.Contains("Anna Auto", Node(f.TreeViewPlan, "P" & laastPas).Text)
        ' Once the day is locked, only the copy is shown and the master trip has no node.
        Assert.Null(Node(f.TreeViewPlan, "T" & tur))
        f.Close()
    End Sub

    <Fact>
    Public Sub Refresh_locks_within_AutoLockDays_and_a_master_shows_on_its_weekday_only()
        ' A weekday two days ahead, so this master does not belong to today.
        Dim dag = Weekday(Today.AddDays(2), FirstDayOfWeek.Sunday)
        Dim tur = NyTur(1, Nothing, dag:=dag)
        Dim pas = NyPassager(tur, "Bo Master", Nothing, dag)
        Dim f = Planner()
        ' A master is not shown on a day of another weekday.
        Assert.Null(Node(f.TreeViewPlan, "P" & pas))
        Dim idag = NyTur(1, Nothing)
        NyPassager(idag, "Bent Opdater", Nothing)
        ' With AutoLock off, the refresh still locks today's new master, since today lies within
        ' AutoLockDays 1.
        f.btnOpdaterPlan.PerformClick()
        Assert.NotNull(Node(f.TreeViewPlan, "T" & Kopi("KorePlan", idag)))
        ' Two days ahead is beyond AutoLockDays 1. The master shows under V1, but the refresh
        ' creates no copy, so the master trip itself keeps its node.
        f.Plandato.Value = Today.AddDays(2)
        Assert.Equal("V1", Node(f.TreeViewPlan, "P" & pas).Parent.Parent.Name)
        f.btnOpdaterPlan.PerformClick()
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM KorePlan WHERE MasterKoreTurIdent = @p0", tur)))
        Assert.NotNull(Node(f.TreeViewPlan, "T" & tur))
        f.Close()
    End Sub

    <Fact>
    Public Sub The_day_is_planned_by_drag_and_drop()
        ' A dated passenger on trip 0, which means unplanned.
        Dim pas = NyPassager(0, "Carl Drag", Today)
        Dim f = Planner()
        ' unplanned passenger onto vehicle 1: a new trip on that shift
        Traek(f, Node(f.TreeViewUnplanned, "P" & pas), f.TreeViewPlan, Node(f.TreeViewPlan, "V1"))
        Dim tur = CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", pas))
        Assert.Equal(1L, CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.Equal("V1", Node(f.TreeViewPlan, "T" & tur).Parent.Name)
        ' the trip into the group area: no shift
        Traek(f, Node(f.TreeViewPlan, "T" & tur), f.TreeViewUnplanTure, Nothing)
        Assert.Equal(0L, CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.NotNull(Node(f.TreeViewUnplanTure, "T" & tur))
        ' a second passenger onto that trip, then the first back to unplanned: the trip is recalculated
        Dim pas2 = NyPassager(0, "Dora Drag", Today)
        ' The second passenger is picked up earlier than the first, at 07:45 against 08:00.
        Sql("UPDATE KorePlanPassager SET AfgangTid = '07:45' WHERE PassagerID = @p0", pas2)
        ' The refresh puts the newly inserted passenger into the unplanned tree, where the drag
        ' starts.
        f.btnOpdaterPlan.PerformClick()
        Traek(f, Node(f.TreeViewUnplanned, "P" & pas2), f.TreeViewUnplanTure, Node(f.TreeViewUnplanTure, "T" & tur))
        ' The trip takes the earliest pickup time of its passengers, 07:45.
        Assert.Equal("07:45", Sql("SELECT AfgangTid FROM KorePlan WHERE KoreTurID = @p0", tur).ToString.Trim)
        Traek(f, Node(f.TreeViewUnplanTure, "P" & pas2), f.TreeViewUnplanned, Nothing)
        Assert.Equal(0L, CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", pas2)))
        ' With only the 08:00 passenger left, the trip falls back to 08:00.
        Assert.Equal("08:00", Sql("SELECT AfgangTid FROM KorePlan WHERE KoreTurID = @p0", tur).ToString.Trim)
        Assert.NotNull(Node(f.TreeViewUnplanned, "P" & pas2))
        f.Close()
    End Sub

    <Fact>
    Public Sub Status_is_set_on_a_passenger_and_on_a_whole_trip()
        Dim tur = NyTur(1, Today)
        ' A dated trip on shift 1 with two passengers.
        Dim p1 = NyPassager(tur, "Eva Status", Today), p2 = NyPassager(tur, "Finn Status", Today)
        Dim f = Planner()
        Vaelg(f.TreeViewPlan, "P" & p1)
        f.btnUdeblevet.PerformClick()
        ' Udeblevet on a passenger node gives that passenger status 2.
        Assert.Equal(2, Status(p1))
        Vaelg(f.TreeViewPlan, "P" & p1)
        f.btnForgaeves.PerformClick()
        Assert.Equal(3, Status(p1))
        Vaelg(f.TreeViewPlan, "T" & tur)
        ' On a trip node, Aflyst sets 1 on the trip and on each of its passengers, replacing the 3
        ' set just before.
        f.btnAflyst.PerformClick()
        Assert.Equal(1, Status(p1))
        Assert.Equal(1, Status(p2))
        Assert.Equal(1, CInt(Sql("SELECT Status FROM KorePlan WHERE KoreTurID = @p0", tur)))
        ' a fellow passenger without a pickup time leaves the trip's time to the timed one
        Sql("UPDATE KorePlanPassager SET AfgangTid = NULL, Status = 0 WHERE PassagerID = @p0", NyPassager(tur, "Gorm Utid", Today))
        Vaelg(f.TreeViewPlan, "P" & p2)
        ' Koert on p2 sets both p2 and its trip back to 0, and the trip's time stays 08:00.
        f.btnKoert.PerformClick()
        Assert.Equal(0, Status(p2))
        Assert.Equal(0, CInt(Sql("SELECT Status FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.Equal("08:00", Sql("SELECT AfgangTid FROM KorePlan WHERE KoreTurID = @p0", tur).ToString().Trim())
        f.Close()
    End Sub

    <Fact>
    Public Sub Status_is_set_in_the_unplanned_and_group_trees_and_all_trips_are_cancelled()
        ' An unplanned passenger, and a trip with shift 0, which sits in the group tree.
        Dim los = NyPassager(0, "Gitte Los", Today)
        Dim gruppe = NyTur(0, Today)
        Dim gp = NyPassager(gruppe, "Hans Gruppe", Today)
        Dim f = Planner()
        Vaelg(f.TreeViewUnplanned, "P" & los)
        ' The buttons of the unplanned tree ask for confirmation, which Yes gives.
        Using New DialogAnswerer(DialogResult.Yes)
            f.btnIPUdeblevet.PerformClick()
        End Using
        Assert.Equal(2, Status(los))
        ' Each pair is a button and the status it must give, run in order: 3, then 1, then 0.
        For Each trin In {(f.btnIPForgaeves, 3), (f.btnIPAflyst, 1), (f.btnIPKoert, 0)}
            Vaelg(f.TreeViewUnplanned, "P" & los)
            Using New DialogAnswerer(DialogResult.Yes)
                trin.Item1.PerformClick()
            End Using
            Assert.Equal(trin.Item2, Status(los))
        Next
        Vaelg(f.TreeViewUnplanTure, "P" & gp)
        ' The group buttons are pressed with no answerer, so they are expected to show no message.
        f.btnGroupAflys.PerformClick()
        Assert.Equal(1, Status(gp))
        Vaelg(f.TreeViewUnplanTure, "P" & gp)
        f.btnGroupKoert.PerformClick()
        Assert.Equal(0, Status(gp))
        Using New DialogAnswerer(DialogResult.Yes)
            ' After confirmation both passengers get 1, the group passenger from the 0 it had.
            f.btnCancelAll.PerformClick()
        End Using
        Assert.Equal(1, Status(los))
        Assert.Equal(1, Status(gp))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_passenger_for_the_day_is_created_edited_and_deleted_again()
        Dim f = Planner()
        ' Fills the new-passenger dialog with 3 passengers between two places on account 1. Tast
        ' writes each value to the bound row before Gem is pressed.
        Dim fyld As Action(Of Form) = Sub(d As Form)
                       Dim r = CType(d, FormRedigerPassager)
                       r.RadioButtonAntalPassagerer.Checked = True
                       Tast(r.AntalPassagererTextBox, "3")
                       Tast(r.AfgangstedTextBox, "Banegården")
                       Tast(r.AnkomstStedTextBox, "Lufthavnen")
                       Tast(r.RekvirentIdentComboBox, 1L)
                       r.ButtonGem.PerformClick()
                   End Sub
        Using New DialogAnswerer(fyld)
            f.btnIPNy.PerformClick()
        End Using
        ' MAX takes the newest matching row for today, since rows from other tests can share the
        ' place.
        Dim pas = CLng(Sql("SELECT MAX(PassagerID) FROM KorePlanPassager WHERE Afgangsted = 'Banegården' AND Dato = @p0", Today))
        ' A passenger made with the unplanned tree's New button is on no trip.
        Assert.Equal(0L, CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", pas)))
        Assert.Equal(3, CInt(Sql("SELECT AntalPassagerer FROM KorePlanPassager WHERE PassagerID = @p0", pas)))
        Assert.NotNull(Node(f.TreeViewUnplanned, "P" & pas))
        Vaelg(f.TreeViewUnplanned, "P" & pas)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     ' Only the note of the existing passenger is changed.
                                     Tast(CType(d, FormRedigerPassager).BemærkningTextBox, "Kuffert")
                                     CType(d, FormRedigerPassager).ButtonGem.PerformClick()
                                 End Sub))
            f.btnIPEditPassenger.PerformClick()
        End Using
        Assert.Equal("Kuffert", Sql("SELECT Bemærkning FROM KorePlanPassager WHERE PassagerID = @p0", pas))
        Vaelg(f.TreeViewUnplanned, "P" & pas)
        Using answer As New DialogAnswerer(DialogResult.Yes)
            ' Reset on a dated passenger with no master asks to delete it, and Yes removes the
            ' row.
            f.btnIPReset.PerformClick()
            Assert.Contains("slette", String.Join("|", answer.Seen))
        End Using
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM KorePlanPassager WHERE PassagerID = @p0", pas)))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_customer_picked_for_a_new_passenger_gives_its_places_note_luggage_and_account_also_to_the_return()
        ' The customer holds the pickup and drop-off addresses, the note and the luggage that the
        ' new passenger should take over.
        Dim kunde = CLng(Sql("INSERT INTO Kunder(KundeNavn, RekvirentIdent, Aktiv, AfhAdresse, AflAdresse, Bemarkning, Bagage) VALUES('Ib Holm', 1, 1, 'Holmvej 1', 'Klinikken', 'Kørestol', 'Rollator'); SELECT SCOPE_IDENTITY()"))
        Dim f = Planner()
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     Dim r = CType(d, FormRedigerPassager)
                                     ' The commit event is raised by reflection, as a user's pick
                                     ' would raise it, since setting SelectedValue in code does
                                     ' not.
                                     r.ComboBox1.SelectedValue = kunde
                                     GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Flags).Invoke(r.ComboBox1, {EventArgs.Empty})
                                     Tast(r.ComboBox1, kunde)   ' the pick leaves the box
                                     ' Asks for a return trip as well.
                                     r.CheckBoxReturkorsel.Checked = True
                                     r.ButtonGem.PerformClick()
                                 End Sub))
            f.btnIPNy.PerformClick()
        End Using
        ' The outbound passenger runs from AfhAdresse to AflAdresse. The return below runs the
        ' other way and must carry the same note, luggage and account 1.
        Assert.Equal("Kørestol|Rollator|1", Sql("SELECT Bemærkning || '|' || Bagage || '|' || RekvirentIdent FROM KorePlanPassager WHERE KundeIdent = @p0 AND Afgangsted = 'Holmvej 1' AND AnkomstSted = 'Klinikken'", kunde))
        Assert.Equal("Kørestol|Rollator|1", Sql("SELECT Bemærkning || '|' || Bagage || '|' || RekvirentIdent FROM KorePlanPassager WHERE KundeIdent = @p0 AND Afgangsted = 'Klinikken' AND AnkomstSted = 'Holmvej 1'", kunde))
        f.Close()
    End Sub

    <Fact>
    Public Sub Editing_a_planned_master_passenger_makes_a_dated_copy_and_reset_returns_to_the_master()
        Dim tur = NyTur(1, Nothing)
        ' A master passenger on a master trip of today's weekday.
        Dim pas = NyPassager(tur, "Ida Master", Nothing)
        Dim f = Planner()
        Vaelg(f.TreeViewPlan, "P" & pas)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     Tast(CType(d, FormRedigerPassager).AfgangstedTextBox, "Lægen")
                                     CType(d, FormRedigerPassager).ButtonGem.PerformClick()
                                 End Sub))
            ' The edit leaves the master unchanged: the new place lands on a dated copy, which
            ' hangs on a dated copy of the trip.
            f.btnEditPassager.PerformClick()
        End Using
        Dim laast = Kopi("KorePlanPassager", pas)
        Assert.Equal("Lægen", Sql("SELECT Afgangsted FROM KorePlanPassager WHERE PassagerID = @p0", laast))
        Assert.Equal("Hjem", Sql("SELECT Afgangsted FROM KorePlanPassager WHERE PassagerID = @p0", pas))
        Assert.Equal(Kopi("KorePlan", tur), CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", laast)))
        Vaelg(f.TreeViewPlan, "P" & laast)
        Using answer As New DialogAnswerer(DialogResult.Yes)
            f.btnReset.PerformClick()
            ' Reset on the copy asks about returning to the master, and after Yes the copy is
            ' gone.
            Assert.Contains("master", String.Join("|", answer.Seen))
        End Using
        Assert.Equal(0L, Kopi("KorePlanPassager", pas))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_cash_price_is_set_on_a_trip_of_a_cash_account_only()
        ' The trip is on account 1, whose price code lets the cash-price dialog open.
        Dim tur = NyTur(1, Nothing)
        NyPassager(tur, "Jens Kontant", Nothing)
        Dim f = Planner()
        Vaelg(f.TreeViewPlan, "T" & tur)
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     CType(d, FormPrisSaetKontantTur).PrisTextBox.Text = "125,50"
                                     CType(d, FormPrisSaetKontantTur).ButtonGem.PerformClick()
                                 End Sub))
            ' The price goes to today's copy of the master trip, read as 125.5, while the master
            ' keeps 0.
            f.btnKontantPris.PerformClick()
        End Using
        Assert.Equal(125.5D, CDec(Sql("SELECT Pris FROM KorePlan WHERE KoreTurID = @p0", Kopi("KorePlan", tur))))
        Assert.Equal(0D, CDec(Sql("SELECT Pris FROM KorePlan WHERE KoreTurID = @p0", tur)))
        ' an account with another or no price code is not settled in cash; the trip keeps no price
        For Each kode In {CObj(0), Nothing}
            Dim rekv = CLng(Sql("INSERT INTO Rekvirent(RekvirentNavn, Priskode) VALUES('Kommunen', @p0); SELECT SCOPE_IDENTITY()", kode))
            Dim tur2 = NyTur(1, Today, rekv)
            ' The price is cleared so that the assert below can tell that nothing was written.
            Sql("UPDATE KorePlan SET Pris = NULL WHERE KoreTurID = @p0", tur2)
            NyPassager(tur2, "Kim Konto", Today)
            ' The refresh brings the new trip into the tree before it is selected.
            f.btnOpdaterPlan.PerformClick()
            Vaelg(f.TreeViewPlan, "T" & tur2)
            ' OK answers the message, and any other form shown is closed unanswered, so a price
            ' dialog cannot hold up the test.
            Using answer As New DialogAnswerer(DialogResult.OK, New Action(Of Form)(Sub(d) d.Close()))
                f.btnKontantPris.PerformClick()
                ' Exactly one message is shown, and it refuses a non-cash account.
                Assert.Equal(1, answer.Seen.Count)
                Assert.Contains("ikke kontant", answer.Seen(0))
            End Using
            Assert.True(IsDBNull(Sql("SELECT Pris FROM KorePlan WHERE KoreTurID = @p0", tur2)))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub Time_is_blocked_on_a_vehicle()
        Dim f = Planner()
        ' V2 is the node of shift 2.
        Vaelg(f.TreeViewPlan, "V2")
        Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                     CType(d, FormSetSpaerring).AfgangTidMaskedTextBox.Text = "12:00"
                                     CType(d, FormSetSpaerring).AnkomstTidMaskedTextBox.Text = "13:00"
                                     CType(d, FormSetSpaerring).ButtonGem.PerformClick()
                                 End Sub))
            ' The block is stored as a passenger with the place SPÆRRET ... on a trip of that
            ' shift, found below by MAX because other tests may have left blocks.
            f.btnSpaerring.PerformClick()
        End Using
        Dim pas = CLng(Sql("SELECT MAX(PassagerID) FROM KorePlanPassager WHERE Afgangsted = 'SPÆRRET ...' AND Dato = @p0", Today))
        Dim tur = CLng(Sql("SELECT KoreTurIdent FROM KorePlanPassager WHERE PassagerID = @p0", pas))
        Assert.Equal(2L, CLng(Sql("SELECT Vagt FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.Equal("V2", Node(f.TreeViewPlan, "P" & pas).Parent.Parent.Name)
        f.Close()
    End Sub

    <Fact>
    Public Sub Dan_bilag_locks_every_trip_of_a_later_day()
        ' A master trip for today's weekday; seven days ahead falls on the same weekday, so the
        ' master applies to that day too.
        Dim tur = NyTur(1, Nothing)
        NyPassager(tur, "Lis Bilag", Nothing)
        Dim f = Planner()
        f.Plandato.Value = Today.AddDays(7)
        ' Dan bilag locks that day even though it lies beyond AutoLockDays 1 and AutoLock is off.
        f.btnDanBilag.PerformClick()
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM KorePlan WHERE MasterKoreTurIdent = @p0 AND Dato = @p1", tur, Today.AddDays(7))))
        f.Close()
    End Sub

    <Fact>
    Public Sub Passengers_are_found_by_text_and_the_views_expand()
        Dim tur = NyTur(1, Today)
        Dim pas = NyPassager(tur, "Søren Søgbar", Today)
        Dim f = Planner()
        f.btnShowVogne.PerformClick()
        ' Lower-case søgbar matches Søren Søgbar, so the search ignores case. The hit turns yellow
        ' and its trip is expanded.
        f.TextBoxSoegPass.Text = "søgbar"
        f.ButtonSoegPass.PerformClick()
        Assert.Equal(Color.Yellow, Node(f.TreeViewPlan, "P" & pas).BackColor)
        Assert.True(Node(f.TreeViewPlan, "T" & tur).IsExpanded)
        ' Clearing the search turns the hit back to white.
        f.ButtonClearSoegPass.PerformClick()
        Assert.Equal(Color.White, Node(f.TreeViewPlan, "P" & pas).BackColor)
        ' Showing passengers expands the vehicle node.
        f.btnShowPassagerer.PerformClick()
        Assert.True(Node(f.TreeViewPlan, "V1").IsExpanded)
        f.Close()
    End Sub
    <Fact>
    Public Sub A_message_is_sent_to_the_phone_of_a_vehicle()
        ' An empty temp file; the server writes each JSON message it receives as one line.
        Dim ud = Path.GetTempFileName()
        Dim server = PushServer(ud)
        ' This phone ID is the device token the message must be addressed to.
        Sql("UPDATE Vogne SET TelefonID = 'telefon-vogn-1' WHERE VognID = 1")
        Try
            Dim f = Planner()
            Vaelg(f.TreeViewPlan, "V1")
            Using New DialogAnswerer(New Action(Of Form)(Sub(d As Form)
                                                             ' The message dialog's first text box takes the
                                                             ' text, and setting DialogResult OK closes the
                                                             ' dialog as pressing OK would.
                                                             d.Controls.OfType(Of TextBox)().First().Text = "Ring til kontoret"
                                                             d.DialogResult = DialogResult.OK
                                                         End Sub))
                f.btnSendBesked.PerformClick()
            End Using
            ' Sending may finish after the click returns, so the file is polled for up to 10
            ' seconds while messages are pumped.
            Dim slut = Now.AddSeconds(10)
            Do While New FileInfo(ud).Length = 0 AndAlso Now < slut
                Application.DoEvents()
            Loop
            Dim sendt = File.ReadAllText(ud)
            Assert.Contains("""device_token"":""telefon-vogn-1""", sendt)
            Assert.Contains("Ring til kontoret", sendt)
            f.Close()
        Finally
            ' Restores the vehicle's phone ID and stops the server even when an assert fails.
            Sql("UPDATE Vogne SET TelefonID = NULL WHERE VognID = 1")
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub A_note_for_another_day_or_without_a_phone_is_not_sent()
        Dim tur = NyTur(1, Today)
        ' A note for another day gives an empty result; a note for today gives "no recipient" when
        ' the vehicle has no phone ID.
        Assert.Equal("", PushExpoNotes.PushNote(tur, 1, Today.AddDays(1)))
        Assert.Equal("no recipient", PushExpoNotes.PushNote(tur, 1, Today))
    End Sub

    <Fact>
    Public Sub The_driving_list_is_exported_to_Excel_and_to_PDF()
        Dim tur = NyTur(1, Today)
        NyPassager(tur, "Ulla Liste", Today)
        ' Both options are off, so the list is exported without them.
        My.Settings.UdvidetKorePlan = False
        My.Settings.PrintKoreListe = False
        Dim f = Planner()
        ' A unique temp name keeps the test from reading an old file.
        Dim xls = Path.Combine(Path.GetTempPath(), "koreliste-" & Guid.NewGuid().ToString("N") & ".xls")
        Using New DialogAnswerer(GemSom(f, xls))
            f.btnPlan2Excel.PerformClick()
        End Using
        Assert.Contains("Ulla Liste", File.ReadAllText(xls))
        Dim pdf = Path.ChangeExtension(xls, ".pdf")
        ' For the PDF, the answerer also answers a message with OK.
        Using New DialogAnswerer(GemSom(f, pdf), DialogResult.OK)
            f.btnPlan2PDF.PerformClick()
        End Using
        ' A PDF file begins with the %PDF header.
        Assert.StartsWith("%PDF", File.ReadAllText(pdf))
        f.Close()
    End Sub
End Class
