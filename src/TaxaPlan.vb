' Main MDI window of the application: it shows a login dialog when first displayed, then opens
' each work form as a single maximized child and restricts the menus for chauffeur or
' requisitioner logins. Shared state is kept in public fields: an image list filled by key at
' load, a master date set to today, and day-plan tables whose adapters take their connection
' string from rdSettings at load. On close it turns the user's stored LoginTime into a row in
' Login, clears LoginTime, and, when a plan connection string exists, deletes old plan rows. The
' message methods write to a status label and repaint it at once.
Imports System.Data.SqlClient

Public Class TaxaPlan
    ''' <summary>
    ''' Keyed images added in Load, such as "Bil" or "PasRoed"; lookups by key find nothing until
    ''' Load has run.
    ''' </summary>
    Public imgList As New ImageList
    ''' <summary>
    ''' Set to today in Load; before that it holds the default Date value.
    ''' </summary>
    Public masterDato As Date
    Public DagsplanKøreture As New dsDagsPlan2021.DagsPlanKoreTureDataTable
    ''' <summary>
    ''' Its connection string is replaced in Load, so fill or update calls on this adapter and the
    ''' passenger adapter depend on Load having run first.
    ''' </summary>
    Public taDagsPlanKøreture As New dsDagsPlan2021TableAdapters.DagsPlanKoreTureTableAdapter
    Public DagsplanPassager As New dsDagsPlan2021.DagsPlanPassagererDataTable
    Public taDagsplanPassager As New dsDagsPlan2021TableAdapters.DagsPlanPassagererTableAdapter
    Public Sub setMeddelelse(ByVal S As String)
        ' Refresh forces an immediate repaint, so the text shows even while the UI thread stays
        ' busy with long synchronous work.
        SendNoteStatus.Text = S
        Meddelelsesfelt.Refresh()
    End Sub
    Public Sub clearMeddelelse()
        ' Same repaint as setMeddelelse, so a stale message disappears at once.
        SendNoteStatus.Text = String.Empty
        Meddelelsesfelt.Refresh()
    End Sub
    Private Sub TaxaPlan_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim S2 As String ' Login connStr
        Dim S As String  'åbn forbindelse
        S2 = rdSettings.Settings.rdLoginConnStr
        S = rdSettings.Settings.rdLoginConnStr
        ' S and S2 hold the same login connection string; two connections are needed because the
        ' reader keeps ConnLogin busy while inserts run on Conn1.
        Dim ConnLogin As New SqlConnection(S)
        Dim Conn1 As New SqlConnection(S2)
        ' find start tid I Login tabellen
        Dim CmSelect As New SqlCommand("SELECT [LoginTime] FROM [User] WHERE [UserID] = @parmLoginUser", ConnLogin)
        '  Add Parameters
        Dim dato As New SqlParameter
        dato.ParameterName = "@parmLoginUser"
        dato.SqlDbType = SqlDbType.Int
        dato.Direction = ParameterDirection.Input
        CmSelect.Parameters.Add(dato)
        CmSelect.Parameters("@parmLoginUser").Value = My.Settings.UserID
        ' The three values are given by position with no column list, so they must match the
        ' column order of the Login table.
        Dim CMInsert As New SqlCommand("INSERT INTO Login VALUES(@UsrID, @Login, @Logout)", Conn1)
        Dim InsertParam As New SqlParameter
        Dim InsertLogin As New SqlParameter
        Dim Logout As New SqlParameter
        InsertParam.ParameterName = "@UsrID"
        InsertParam.SqlDbType = SqlDbType.Int
        InsertParam.Direction = ParameterDirection.Input
        CMInsert.Parameters.Add(InsertParam)

        InsertLogin.ParameterName = "@Login"
        InsertLogin.SqlDbType = SqlDbType.SmallDateTime
        InsertLogin.Direction = ParameterDirection.Input
        CMInsert.Parameters.Add(InsertLogin)

        Logout.ParameterName = "@Logout"
        Logout.SqlDbType = SqlDbType.SmallDateTime
        Logout.Direction = ParameterDirection.Input
        CMInsert.Parameters.Add(Logout)

        ConnLogin.Open()
        Dim rs3 As SqlDataReader = Nothing
        ' The loop runs once for each User row with this UserID; if no row matches, no Login row
        ' is written.
        rs3 = CmSelect.ExecuteReader()
        While rs3.Read
            ' A null LoginTime means no session start was recorded, so no Login row is written for
            ' it.
            If Not IsDBNull(rs3("LoginTime")) Then
                CMInsert.Parameters("@UsrID").Value = My.Settings.UserID
                CMInsert.Parameters("@Login").Value = rs3("LoginTime")
                CMInsert.Parameters("@Logout").Value = Now
                ' Conn1 is opened and closed around each insert while the reader stays open on
                ' ConnLogin.
                Conn1.Open()
                CMInsert.ExecuteNonQuery()
                Conn1.Close()
            End If
        End While
        ConnLogin.Close()
        ' ret i User
        Dim connUser As New SqlConnection(rdSettings.Settings.rdLoginConnStr)
        ' This must run after the reader loop: once LoginTime is set to Null, the session start
        ' can no longer be read for the Login row.
        Dim cmUpdateBruger As New SqlCommand("UPDATE [User] SET [LoginTime] = Null, LastLoginTime = @parmDato WHERE [UserID] = @parmuser", connUser)
        Dim parasT1 As New SqlParameter
        parasT1.ParameterName = "@parmDato"
        parasT1.SqlDbType = SqlDbType.SmallDateTime
        parasT1.Direction = ParameterDirection.Input
        cmUpdateBruger.Parameters.Add(parasT1)

        Dim parasT2 As New SqlParameter
        parasT2.ParameterName = "@parmuser"
        parasT2.SqlDbType = SqlDbType.Int
        parasT2.Direction = ParameterDirection.Input
        cmUpdateBruger.Parameters.Add(parasT2)

        cmUpdateBruger.Parameters("@parmDato").Value = Now
        cmUpdateBruger.Parameters("@parmuser").Value = My.Settings.UserID
        connUser.Open()
        cmUpdateBruger.ExecuteNonQuery()
        connUser.Close()
        ' The purge runs only when a plan connection string is set, whether or not a login took
        ' place.
        If Not rdSettings.Settings.rdConnStr Is Nothing Then
            Dim connPurge As New SqlConnection(rdSettings.Settings.rdConnStr)
            Dim cmPurgeKorePlan As New SqlCommand("DELETE FROM KorePlan where Dato <= @parmSletDato", connPurge)
            Dim cmPurgeKorePlanPass As New SqlCommand("DELETE FROM KorePlanPassager where Dato <= @parmSletDato", connPurge)

            ' Each command gets its own parameter object because a SqlParameter can belong to only
            ' one parameter collection. The cutoff is today minus GemMaaneder months: with 3 it is
            ' three calendar months back, and with 0 it is today, so today's plan rows go too,
            ' since the test is <=.
            Dim parasPurge3 As New SqlParameter With {
                .ParameterName = "@parmSletDato",
                .SqlDbType = SqlDbType.Date,
                .Direction = ParameterDirection.Input,
                .Value = Today.AddMonths(-My.Settings.GemMaaneder)
            }
            Dim parasPurge4 As New SqlParameter With {
                .ParameterName = "@parmSletDato",
                .SqlDbType = SqlDbType.Date,
                .Direction = ParameterDirection.Input,
                .Value = Today.AddMonths(-My.Settings.GemMaaneder)
            }
            cmPurgeKorePlan.Parameters.Add(parasPurge3)
            cmPurgeKorePlanPass.Parameters.Add(parasPurge4)

            ' The two deletes run one after the other on one connection with no transaction, so a
            ' failure in the second leaves the first already applied.
            connPurge.Open()
            cmPurgeKorePlan.ExecuteNonQuery()
            cmPurgeKorePlanPass.ExecuteNonQuery()
            connPurge.Close()

            parasPurge3 = Nothing
            parasPurge4 = Nothing

            cmPurgeKorePlan.Dispose()
            cmPurgeKorePlanPass.Dispose()
            connPurge.Dispose()

        End If
    End Sub

    Private Sub TaxaPlan_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Later Add calls never replace an image: a repeated key adds a second image, and a key
        ' lookup returns the first.
        imgList.Images.Add("Bil", My.Resources.Bil2)
        imgList.Images.Add("BilRoed", My.Resources.BilRoed)
        imgList.Images.Add("Tur", My.Resources.Grp)
        imgList.Images.Add("TurHalvRoed", My.Resources.GrpRoed)
        imgList.Images.Add("TurRoed", My.Resources.GrpHeltRoed)
        imgList.Images.Add("Pas", My.Resources.Person)
        imgList.Images.Add("PasGul", My.Resources.PersonGul)
        imgList.Images.Add("PasOrange", My.Resources.PersonOrange)
        imgList.Images.Add("PasRoed", My.Resources.PersonRoed)
        imgList.Images.Add("Search", My.Resources.Search)
        imgList.Images.Add("SearchEnd", My.Resources.SearchEnd)
        imgList.Images.Add("newDoc", My.Resources.newDocument)
        imgList.Images.Add("editDoc", My.Resources.editDocument)
        imgList.Images.Add("deleteDoc", My.Resources.deleteDocument)
        imgList.Images.Add("adobe", My.Resources.pdf)
        imgList.Images.Add("Excel", My.Resources.Excel)
        imgList.Images.Add("Refresh", My.Resources.Refresh)
        imgList.Images.Add("Penge", My.Resources.Penge)
        imgList.Images.Add("Msg2Phone", My.Resources.Msg2Phone)
        imgList.Images.Add("Spaerring", My.Resources.Spaerring)
        imgList.Images.Add("Undo", My.Resources.undo)
        imgList.Images.Add("Arkiv", My.Resources.Arkiv)
        ' Starting point for the date other code reads from this form.
        masterDato = Today()
        ' The adapters are created with the field initializers; only here do they receive the plan
        ' database connection string.
        taDagsPlanKøreture.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taDagsplanPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    End Sub
    Private frmKundeKort As formKundeKort
    Private frmRekvirent As formRekvirent
    Private frmOpsatning As formcalvaNexSettings
    Private frmVagtPlan As FormVagtPlan
    Private frmChauffor As FormChauffor
    Private frmDagensPriser As FormDagensPriser
    Private frmUgePlan As FormUgePlan
    Private frmPlanner As formPlanner
    Private frmLonBeregner As FormChaufforAfregning

    Private Sub TaxaPlan_Shown(ByVal sender As Object, e As EventArgs) Handles Me.Shown
        ' Vis Login og få User id
        Dim newFormLogin As New formLogin
        ' Closing here still raises FormClosing, so the user saved by the last start is cleared
        ' first: nobody logged in, and that user's session may be open elsewhere.
        If newFormLogin.ShowDialog = DialogResult.Cancel Then
            My.Settings.UserID = 0
            Me.Close()
        Else
            ' Everything below runs only after the login dialog closes with a result other than
            ' Cancel.
            OpSaetning.getTaxaPlanSettings()

            Dato.readFeriePlan()
            ' The chauffeur check comes first, so a login with both a chauffeur and a
            ' requisitioner ID gets the chauffeur layout. Chauffeur menus are disabled but stay
            ' visible, while requisitioner menus are hidden.
            If My.Settings.ChaufforID > 0 Then
                PlanlægningToolStripMenuItem.Enabled = False
                PriserToolStripMenuItem.Enabled = False
                KundekortToolStripMenuItem.Enabled = False
                RekvirenterToolStripMenuItem.Enabled = False
                OpsatningToolStripMenuItem.Enabled = False
                UgeplanToolStripMenuItem.Enabled = False
                ' Opens the chauffeur form through its own click handler, so the connection-string
                ' setup there is reused.
                ChaufforToolStripMenuItem.PerformClick()
            ElseIf My.Settings.RekvirentID > 0 Then
                PlanlægningToolStripMenuItem.Visible = False
                PriserToolStripMenuItem.Visible = False
                ChaufforToolStripMenuItem.Visible = False
                RekvirenterToolStripMenuItem.Visible = False
                OpsatningToolStripMenuItem.Visible = False
                UgeplanToolStripMenuItem.Visible = False
                ' Only the customer card menu stays reachable for a requisitioner, and it is
                ' opened at once.
                KundekortToolStripMenuItem.PerformClick()
            End If
            ' The trimmed firm name is appended after any text the title already has.
            Me.Text = Me.Text + " - " + Trim(My.Settings.FirmaNavn)
        End If

    End Sub

    Private Sub KundekortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KundekortToolStripMenuItem.Click
        ' One instance per form: a child is created when it never existed or has been disposed
        ' after the user closed it; otherwise the open one is maximized again and brought to the
        ' front.
        If frmKundeKort Is Nothing OrElse frmKundeKort.IsDisposed Then
            ' Its own BindingContext, as a form has on .NET: under Mono an MDI child shares the main window's, and the card's fields bind only when that one is new.
            frmKundeKort = New formKundeKort With {
                .BindingContext = New BindingContext(),
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmKundeKort.Show()
        Else
            frmKundeKort.WindowState = FormWindowState.Maximized
            frmKundeKort.Activate()
        End If
    End Sub

    Private Sub RekvirenterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RekvirenterToolStripMenuItem.Click
        If frmRekvirent Is Nothing OrElse frmRekvirent.IsDisposed Then
            ' Same single-instance pattern as the customer card, without a separate
            ' BindingContext.
            frmRekvirent = New formRekvirent With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmRekvirent.Show()
        Else
            frmRekvirent.WindowState = FormWindowState.Maximized
            frmRekvirent.Activate()
        End If
    End Sub

    Private Sub OpsatningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpsatningToolStripMenuItem.Click
        If frmOpsatning Is Nothing OrElse frmOpsatning.IsDisposed Then
            ' Same single-instance pattern for the settings form.
            frmOpsatning = New formcalvaNexSettings With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmOpsatning.Show()
        Else
            frmOpsatning.WindowState = FormWindowState.Maximized
            frmOpsatning.Activate()
        End If
    End Sub

    Private Sub AfslutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AfslutToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub PlanlægningToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlanlægningToolStripMenuItem.Click
        If frmPlanner Is Nothing OrElse frmPlanner.IsDisposed Then
            ' Same single-instance pattern for the planner.
            frmPlanner = New formPlanner With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmPlanner.Show()
        Else
            frmPlanner.WindowState = FormWindowState.Maximized
            frmPlanner.Activate()
        End If
    End Sub

    Private Sub ChaufforToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChaufforToolStripMenuItem.Click
        If frmChauffor Is Nothing OrElse frmChauffor.IsDisposed Then
            frmChauffor = New FormChauffor With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }

            ' The adapter connection strings are set before Show, because Show raises the child's
            ' Load, and any data loaded there then uses the plan database from rdSettings.
            frmChauffor.IndbTurePassTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.ChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.ChaufforTurPassagererTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

            frmChauffor.StatusTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.VagtvogneTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.VagtVognTureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.ChPeriodeTureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            frmChauffor.Show()
        Else
            ' An existing instance keeps the connection strings set when it was created.
            frmChauffor.WindowState = FormWindowState.Maximized
            frmChauffor.Activate()
        End If
    End Sub

    Private Sub PriserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PriserToolStripMenuItem.Click

    End Sub

    Private Sub UgeplanToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UgeplanToolStripMenuItem.Click
        If frmUgePlan Is Nothing OrElse frmUgePlan.IsDisposed Then
            ' Same single-instance pattern for the week plan.
            frmUgePlan = New FormUgePlan With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmUgePlan.Show()
        Else
            frmUgePlan.WindowState = FormWindowState.Maximized
            frmUgePlan.Activate()
        End If

    End Sub

    Private Sub BilagToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BilagToolStripMenuItem1.Click
        ' This menu item opens FormDagensPriser, which is the form kept in frmDagensPriser.
        If frmDagensPriser Is Nothing OrElse frmDagensPriser.IsDisposed Then
            frmDagensPriser = New FormDagensPriser With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }
            frmDagensPriser.Show()
        Else
            frmDagensPriser.WindowState = FormWindowState.Maximized
            frmDagensPriser.Activate()
        End If

    End Sub

    Private Sub LønberegnerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LønberegnerToolStripMenuItem.Click
        If frmLonBeregner Is Nothing OrElse frmLonBeregner.IsDisposed Then
            ' Same single-instance pattern for the chauffeur settlement form; unlike FormChauffor,
            ' it gets no connection strings set here before Show.
            frmLonBeregner = New FormChaufforAfregning With {
                .MdiParent = Me,
                .WindowState = FormWindowState.Maximized
            }

            frmLonBeregner.Show()
        Else
            frmLonBeregner.WindowState = FormWindowState.Maximized
            frmLonBeregner.Activate()

        End If
    End Sub


End Class
