''' <summary>
''' Edits driver records and their logins from a grid, saving the edited records on ButtonGem.
''' Selecting a grid row sets the shared Chauff row, syncs the list position and pay-type radio
''' buttons, and calls loadChaufforLogin. That call fills the login table and enables or disables
''' the login buttons. The button handlers read Chauff and the first login row, change data through
''' the table adapters, then refill the driver table and reselect the driver by ChaufforID. Pay-type
''' radio changes are written into Chauff.Aflonning and reach the database only when ButtonGem
''' saves.
''' </summary>
Public Class FormChaufforSetup
    Dim Chauff As dsChaufforSetup.ChaufforRow
    Private taUsr As New dsChaufforSetupTableAdapters.UserTableAdapter
    Public Shared huskChauffor As Integer

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' EndEdit commits any pending grid or control edit into the row first; otherwise Update
        ' would not see the last change.
        Me.ChaufforBindingSource.EndEdit()
        Me.ChaufforTableAdapter.Update(Me.DsChaufforSetup.Chauffor)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub FormChaufforSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Driver data tables use rdConnStr, while the user and login adapters below use
            ' rdLoginConnStr.
            Me.ChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            Me.ChaufforListTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

            Me.taUsr.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
            Me.ChaufforLoginTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
            Me.ChaufforTimeSatsTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

            Me.ChaufforTimeSatsTableAdapter.Fill(Me.DsChaufforSetup.ChaufforTimeSats)
            Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
            Me.ChaufforListTableAdapter.Fill(Me.DsChaufforSetup.ChaufforList)
        Catch ex As Exception
            ' Any failure in setting connections or filling is shown with the method name as a
            ' prefix, and the form stays open with whatever tables filled.
            MsgBox("FormChaufforSetup_Load:" & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Login rows are filtered by My.Settings.Firma and the driver ID. A non-empty result means a
    ''' login exists, so only ButtonAfmeld and ButtonPassword are usable, since both read Rows(0);
    ''' an empty result enables only ButtonTilslut.
    ''' </summary>
    Private Sub loadChaufforLogin(ByVal ChaufforID As Integer)
        Me.ChaufforLoginTableAdapter.Fill(Me.DsChaufforSetup.ChaufforLogin, My.Settings.Firma, ChaufforID)
        If Me.DsChaufforSetup.ChaufforLogin.Rows.Count > 0 Then
            Me.ButtonTilslut.Enabled = False
            Me.ButtonAfmeld.Enabled = True
            Me.ButtonPassword.Enabled = True
        Else
            Me.ButtonTilslut.Enabled = True
            Me.ButtonAfmeld.Enabled = False
            Me.ButtonPassword.Enabled = False
        End If
    End Sub


    Private Sub ButtonTilslut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTilslut.Click
        If Me.ChaufforDataGridView.SelectedRows.Count > 0 Then
            Dim frmt As New FormTilmeldChauffor()
            frmt.ChaufforID = Chauff.ChaufforID
            If frmt.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' The ID is kept before refilling so the same driver can be reselected afterwards.
                Dim huskID As Integer = Chauff.ChaufforID
                Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
                Me.ChaufforBindingSource.Position = Me.ChaufforBindingSource.Find("ChaufforID", huskID)
                huskID = 0
            End If
        End If
    End Sub

    Private Sub ButtonAfmeld_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAfmeld.Click
        If MessageBox.Show("Vil du slette " & Chauff.ChaufforNavn & "'s login ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim huskID As Integer = Chauff.ChaufforID

            ' Only the first login row's UserID is deleted; this row comes from the last
            ' selection's loadChaufforLogin.
            Me.taUsr.sletBruger(CInt(Me.DsChaufforSetup.ChaufforLogin.Rows(0)("UserID")))
            Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
            Me.ChaufforBindingSource.Position = Me.ChaufforBindingSource.Find("ChaufforID", huskID)
            huskID = 0
        End If
    End Sub

    Private Sub ButtonPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPassword.Click
        ' A cancelled or empty entry yields an empty string and leaves the password unchanged.
        Dim str As String = InputBox("Angiv nyt password for " & Chauff.ChaufforNavn, "Skift password", String.Empty)

        If Not String.IsNullOrEmpty(str) Then
            Dim huskID As Integer = CInt(Me.ChaufforDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value)

            Me.taUsr.setPwd(str, CInt(Me.DsChaufforSetup.ChaufforLogin.Rows(0)("UserID")))
            Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
            Me.ChaufforBindingSource.Position = Me.ChaufforBindingSource.Find("ChaufforID", huskID)
            huskID = 0
        End If
    End Sub

    Private Sub ChaufforDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChaufforDataGridView.SelectionChanged
        If Me.ChaufforDataGridView.SelectedRows.Count > 0 Then
            ' The first grid column holds ChaufforID, which is used to look up the typed row that
            ' the other handlers rely on.
            Me.Chauff = Me.DsChaufforSetup.Chauffor.FindByChaufforID(CInt(Me.ChaufforDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value))
            Me.Text = Chauff.ChaufforNavn
            Me.ChaufforListBindingSource.Position = Me.ChaufforListBindingSource.Find("ChaufforID", Chauff.ChaufforID)

            ' Codes 1, 2 and 3 map to the three radio buttons; any other value leaves the previous
            ' radio checked.
            Select Case Chauff.Aflonning
                Case 1
                    Me.RadioButtonTimelon.Checked = True
                Case 2
                    Me.RadioButtonProvision.Checked = True
                Case 3
                    Me.RadioButtonBasisLon.Checked = True
            End Select

            Me.loadChaufforLogin(Chauff.ChaufforID)
        End If
    End Sub

    Private Sub ButtonDeaktiverChauffor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeaktiverChauffor.Click
        If Me.ChaufforDataGridView.SelectedRows.Count > 0 Then
            ' The login is deleted only if one was loaded for the current selection, then the
            ' driver is passed to deaktiverChauffor.
            If Me.DsChaufforSetup.ChaufforLogin.Rows.Count > 0 Then
                Me.taUsr.sletBruger(CInt(Me.DsChaufforSetup.ChaufforLogin.Rows(0)("UserID")))
            End If
            Me.ChaufforListTableAdapter.deaktiverChauffor(CInt(Me.ChaufforDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value))
            Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
        End If
    End Sub

    Private Sub ButtonNyChauffoer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNyChauffoer.Click
        Dim frmt As New FormNyChauffor()

        ' The dialog result is ignored, so the table is refilled even if nothing was added.
        frmt.ShowDialog()
        Me.ChaufforTableAdapter.Fill(Me.DsChaufforSetup.Chauffor)
        ' huskChauffor is Shared and is read here to reselect a driver after the dialog closes.
        Me.ChaufforBindingSource.Position = Me.ChaufforBindingSource.Find("ChaufforID", huskChauffor)
    End Sub

    ''' <summary>
    ''' Handles all three radios, so one click can fire it twice, once for the button being
    ''' unchecked and once for the one being checked; each call reads whichever is now checked. The
    ''' Nothing check skips events raised before any row is selected.
    ''' </summary>
    Private Sub RadioButtonTimelon_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonTimelon.CheckedChanged, RadioButtonProvision.CheckedChanged, RadioButtonBasisLon.CheckedChanged
        If Chauff Is Nothing Then Exit Sub
        If Me.RadioButtonTimelon.Checked Then
            Me.ComboBoxTimeSats.Enabled = True
            Chauff.Aflonning = 1
        ElseIf Me.RadioButtonBasisLon.Checked Then
            Me.ComboBoxTimeSats.Enabled = False
            ' Only hourly pay keeps a rate, so other pay types reset the combo to 0 and disable
            ' it.
            Me.ComboBoxTimeSats.SelectedValue = 0
            Chauff.Aflonning = 3
        ElseIf Me.RadioButtonProvision.Checked Then
            Me.ComboBoxTimeSats.SelectedValue = 0
            Me.ComboBoxTimeSats.Enabled = False
            Chauff.Aflonning = 2
        End If
    End Sub


End Class
