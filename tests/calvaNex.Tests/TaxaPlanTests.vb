''' <summary>
''' The program's start (TaxaPlan with its login dialog answered behind the login), the menus of
''' each role, a menu opening its form again after a close, and the exit's writes.
''' </summary>
<Collection("calvaNex")>
Public Class TaxaPlanTests
    Implements IDisposable

    ''' <summary>
    ''' Received through the constructor. The Collection attribute makes xUnit pass every class in
    ''' the calvaNex collection the same instance and run those classes one after another rather
    ''' than in parallel.
    ''' </summary>
    Private ReadOnly db As SqlStandIn
    ''' <summary>
    ''' Set by each test that starts the program. xUnit builds a new TaxaPlanTests for every test,
    ''' so no value carries from one test into the next.
    ''' </summary>
    Private main As TaxaPlan

    Public Sub New(db As SqlStandIn)
        Me.db = db
    End Sub

    Private Function Scalar(catalog As String, sql As String, ParamArray args() As Object) As Object
        Return db.Scalar(catalog, sql, args)
    End Function

    ''' <summary>
    ''' The query is lazy, so each Assert.All that uses it reads the strip as it is at that moment,
    ''' not as it was when Menus was called.
    ''' </summary>
    Private Shared Function Menus(main As TaxaPlan) As IEnumerable(Of ToolStripItem)
        ' the designer's menus, not the window buttons that a maximised MDI child adds to the strip
        Return main.MenuStrip1.Items.Cast(Of ToolStripItem)().Where(Function(m) m.Name.EndsWith("ToolStripMenuItem"))
    End Function

    <Fact>
    Public Sub Office_login_has_every_menu_and_the_firm_in_the_title()
        ' Starting with no driver or account id must leave the MDI area empty, while the title is
        ' built from the FirmaNavn setting.
        main = db.StartBehindLogin(1)
        Assert.Equal("TaxaPlan - " & My.Settings.FirmaNavn, main.Text)
        ' Checks Enabled and Available together, so a menu that is hidden but enabled also fails;
        ' the menu text is the failure message.
        Assert.All(Menus(main), Sub(m) Assert.True(m.Enabled AndAlso m.Available, m.Text))
        Assert.Empty(main.MdiChildren)
    End Sub

    <Fact>
    Public Sub Driver_login_has_only_Chauffor_and_Afslut_and_opens_FormChauffor()
        ' With a driver id, Enabled must be True exactly for the two listed menus and False for
        ' every other menu item.
        main = db.StartBehindLogin(2, chaufforId:=1)
        Assert.All(Menus(main), Sub(m) Assert.Equal(m Is main.ChaufforToolStripMenuItem OrElse m Is main.AfslutToolStripMenuItem, m.Enabled))
        Assert.IsType(Of FormChauffor)(Assert.Single(main.MdiChildren))
    End Sub

    <Fact>
    Public Sub Account_login_sees_only_Kundekort_and_Afslut_and_opens_Kundekort()
        main = db.StartBehindLogin(3, rekvirentId:=1)
        ' Checks Available where the driver test checks Enabled, so for this role every other menu
        ' is expected to be hidden, not just greyed out.
        Assert.All(Menus(main), Sub(m) Assert.Equal(m Is main.KundekortToolStripMenuItem OrElse m Is main.AfslutToolStripMenuItem, m.Available))
        Assert.IsType(Of formKundeKort)(Assert.Single(main.MdiChildren))
    End Sub

    <Fact>
    Public Sub A_menu_brings_its_form_forward_and_opens_it_again_after_a_close()
        main = db.StartBehindLogin(1)
        main.OpsatningToolStripMenuItem.PerformClick()
        ' A second click must not open a second instance; Assert.Single fails on zero or on two
        ' children.
        main.OpsatningToolStripMenuItem.PerformClick()
        Dim first = Assert.IsType(Of formcalvaNexSettings)(Assert.Single(main.MdiChildren))
        Assert.Equal(FormWindowState.Maximized, first.WindowState)
        first.Close()
        ' Handles the messages queued by the close, so the closed form no longer counts as a child
        ' when the menu is clicked again.
        Application.DoEvents()
        main.OpsatningToolStripMenuItem.PerformClick()
        Dim second = Assert.IsType(Of formcalvaNexSettings)(Assert.Single(main.MdiChildren))
        ' The menu must build a new form rather than show the closed one again.
        Assert.NotSame(first, second)
        Assert.True(second.Visible)
    End Sub

    <Fact>
    Public Sub Afslut_logs_the_session_out_and_purges_old_plans()
        ' A fixed time of 07:00 today, so the Login row checked later can be matched on the exact
        ' LoginTime.
        Dim login = Today.AddHours(7)
        Dim user = CInt(Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password, LoginTime) VALUES('TAXA', 'afslut', 'x', @p0); SELECT SCOPE_IDENTITY()", login))
        main = db.StartBehindLogin(user)
        ' For example, with GemMaaneder 3 and today 15 May, cut is 15 February. The plan dated on
        ' cut must be purged and the plan dated the next day must be kept, so the test pins the
        ' boundary day.
        Dim cut = Today.AddMonths(-My.Settings.GemMaaneder)
        Dim ture = {cut, cut.AddDays(1)}.Select(Function(d) CLng(Scalar("calvaNexPlan", "INSERT INTO KorePlan(Dato) VALUES(@p0); SELECT SCOPE_IDENTITY()", d))).ToArray()
        For i = 0 To 1
            ' Each passenger row points at trip i and carries that trip's date, so both tables are
            ' checked at the same boundary.
            Scalar("calvaNexPlan", "INSERT INTO KorePlanPassager(KoreTurIdent, Dato) VALUES(@p0, @p1)", ture(i), {cut, cut.AddDays(1)}(i))
        Next
        main.AfslutToolStripMenuItem.PerformClick()
        ' Lets the close complete before IsDisposed is read.
        Application.DoEvents()
        Assert.True(main.IsDisposed)
        Assert.Equal(1, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM Login WHERE UserID = @p0 AND LoginTime = @p1 AND LogoutTime >= @p2", user, login, Today)))
        Assert.True(IsDBNull(Scalar("calvaNexLogin", "SELECT LoginTime FROM [User] WHERE UserID = @p0", user)))
        Assert.True(CDate(Scalar("calvaNexLogin", "SELECT LastLoginTime FROM [User] WHERE UserID = @p0", user)) >= Today)
        Assert.Equal(0, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", ture(0))))
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM KorePlan WHERE KoreTurID = @p0", ture(1))))
        Assert.Equal(0, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM KorePlanPassager WHERE KoreTurIdent = @p0", ture(0))))
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM KorePlanPassager WHERE KoreTurIdent = @p0", ture(1))))
    End Sub

    <Fact>
    Public Sub A_cancelled_login_ends_no_session_of_the_user_saved_by_the_last_start()
        Dim login = Today.AddHours(7)
        ' Saves a user whose LoginTime is already set, as a previous start would leave it, without
        ' going through StartBehindLogin.
        My.Settings.UserID = CInt(Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password, LoginTime) VALUES('TAXA', 'andetsteds', 'x', @p0); SELECT SCOPE_IDENTITY()", login))
        Dim bruger = My.Settings.UserID
        main = My.Forms.TaxaPlan
        Using New DialogAnswerer(DialogResult.Cancel)
            main.Show()
            Dim until = Now.AddSeconds(30)
            ' Keeps handling messages until the window disposes itself or 30 seconds pass, so a
            ' window that never closes fails the assert below instead of blocking the run.
            Do Until main.IsDisposed OrElse Now > until
                Application.DoEvents()
            Loop
        End Using
        Assert.True(main.IsDisposed)
        ' The user's LoginTime is unchanged and no Login row exists, so cancelling wrote no logout
        ' for the saved user.
        Assert.Equal(login, CDate(Scalar("calvaNexLogin", "SELECT LoginTime FROM [User] WHERE UserID = @p0", bruger)))
        Assert.Equal(0, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM Login WHERE UserID = @p0", bruger)))
    End Sub

    <Fact>
    Public Sub The_program_name_survives_the_settings_saved_at_exit()
        ' a session that reads its user but shows no message, and saves its settings on exit (SaveMySettingsOnExit)
        Dim sessionen As New My.MySettings
        Dim bruger = sessionen.UserID
        sessionen.Save()
        ' A new instance reads what the Save above stored, so ProgNavn must still be the same
        ' after the save.
        Assert.Equal("calvaNex", New My.MySettings().ProgNavn)   ' the next start
    End Sub

    ''' <summary>Each test leaves the program as a user would: the main window closed; the role back to office.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the list first, because each Close removes a form from OpenForms while the
        ' loop runs.
        For Each f In Application.OpenForms.OfType(Of TaxaPlan)().ToList()
            f.Close()
        Next
        ' My.Settings outlives the test instance, so an id left set by the driver or account test
        ' would otherwise reach the next start.
        My.Settings.ChaufforID = 0
        My.Settings.RekvirentID = 0
        Application.DoEvents()
    End Sub
End Class
