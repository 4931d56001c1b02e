''' <summary>
''' A settings form that shows stored program options and company data, and writes the user's
''' changes back to the database and to My.Settings. Load runs once and points the Firma and
''' FeriePlan adapters at rdConnStr, so that every later Activated can fill DsFirma and DsFeriePlan
''' and copy My.Settings into the controls. Deactivate and Validating write the edits back. Check
''' boxes with a CheckedChanged handler that saves do so at once, while the calendar and auto-lock
''' values are written only by the Deactivate handler. The buttons open modal dialogs for the
''' related lookup tables.
''' </summary>
Public Class formcalvaNexSettings

    ''' <summary>
    ''' This runs each time the form regains focus, including after a child dialog closes, so the
    ''' grids and controls show fresh data. The fills depend on the connection strings that Load
    ''' sets beforehand.
    ''' </summary>
    Private Sub formcalvaNexSettings_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.FirmaTableAdapter.Fill(Me.DsFirma.Firma)
        Me.FeriePlanTableAdapter.Fill(Me.DsFeriePlan.FeriePlan)

        ' The setting is an integer shown as text; Deactivate parses it back and ignores text that
        ' is not a number.
        tbKalAntalDageFrem.Text = My.Settings.KalenderDageFrem.ToString
        cbAutoUpdateKalender.Checked = My.Settings.AutoUpdateKalender
        GemKoreplanMaander.Value = My.Settings.GemMaaneder

        CheckBoxAutolock.Checked = My.Settings.AutoLock
        AutoLockDays.Value = My.Settings.AutoLockDays
        ' This is set explicitly because assigning an unchanged Checked value raises no
        ' CheckedChanged, so the handler below would not update Enabled.
        AutoLockDays.Enabled = CheckBoxAutolock.Checked
        '' fyldes altid på nyt, idet der ikke bruges Keys i databasetabellen
        UserTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
        ' The users come from the login connection set just above, not from rdConnStr, and are
        ' filtered by the current Firma setting.
        Me.UserTableAdapter.Fill(Me.DsFirma.User, My.Settings.Firma)
        ' Assigning Checked from a stored value that differs from the box's current state raises
        ' the matching handler below, which writes the same value back and calls Save.
        CheckBoxHideInaktive.Checked = My.Settings.HideInaktive
        CheckBoxUdvKoreListe.Checked = My.Settings.UdvidetKorePlan
        CheckBoxUdskrivKoreListe.Checked = My.Settings.PrintKoreListe
        ShowTestID.Checked = My.Settings.ShowTestID
        cbMasterOverWritePlan.Checked = My.Settings.MasterOverWritePlan
        CheckBoxshowGPSdata.Checked = My.Settings.showGPSdata
        CheckBoxShowResetBtn.Checked = My.Settings.showResetBtn
        CheckBoxSettingShowPassengers.Checked = My.Settings.ShowPassengers

        ' The label shows whatever path ButtonBilagPath_Click last stored, which is empty if that
        ' dialog was cancelled.
        LabelBilagPath.Text = My.Settings.BilagPath


    End Sub

    ''' <summary>
    ''' Also fires when a child dialog opens, so edits are stored before that dialog runs and are
    ''' reloaded by Activated afterwards. Validating saves too: under Mono a window brought back
    ''' from its menu raises no Deactivate when the user switches away.
    ''' </summary>
    Private Sub formcalvaNexSettings_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Validating
        ' ValidateChildren and EndEdit push pending text box edits into DsFirma; without them
        ' UpdateAll misses the field last edited.
        Me.ValidateChildren()
        ' EndEdit on each binding source commits the current row before its adapter writes, so the
        ' order of each EndEdit and update pair matters.
        Me.FirmaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DsFirma)
        Me.FeriePlanBindingSource.EndEdit()
        ' DsFeriePlan is a separate dataset from DsFirma, so UpdateAll does not cover it and it
        ' needs its own update.
        Me.FeriePlanTableAdapter.Update(DsFeriePlan.FeriePlan)
        ' This call comes after the FeriePlan update in this handler.
        Dato.readFeriePlan()
        Dim dageFrem As Integer
        ' If the text is not a number, the old setting is kept; for example, "abc" leaves
        ' KalenderDageFrem unchanged, and the next Activated shows the old value again.
        If Integer.TryParse(tbKalAntalDageFrem.Text, dageFrem) Then
            My.Settings.KalenderDageFrem = dageFrem
        End If
        My.Settings.AutoUpdateKalender = cbAutoUpdateKalender.Checked
        ' These four values are written to My.Settings only here, not in a CheckedChanged handler.
        My.Settings.GemMaaneder = GemKoreplanMaander.Value
        My.Settings.AutoLock = CheckBoxAutolock.Checked
        My.Settings.AutoLockDays = AutoLockDays.Value

        OpSaetning.saveTaxaPlanSettings()

    End Sub

    Private Sub formcalvaNexSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Load runs before the first Activated, so these connection strings are in place before
        ' any Fill.
        Me.FirmaTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        FeriePlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        lbProduct.Text = My.Application.Info.ProductName
        lbCompany.Text = My.Application.Info.CompanyName
        lbCopyRight.Text = My.Application.Info.Copyright
        LbVersion.Text = "Version: " & _
            My.Application.Info.Version.Major.ToString & _
            "." & My.Application.Info.Version.Minor.ToString & _
            "." & My.Application.Info.Version.Build.ToString & _
            "." & My.Application.Info.Version.Revision.ToString
    End Sub


    Private Sub btnGods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGods.Click
        ' Each button opens its dialog modally, so this form deactivates, which saves pending
        ' edits, and is refilled by Activated once the dialog closes.
        Dim OpsGods As New formOpslagGods
        OpsGods.ShowDialog()

    End Sub

    Private Sub btnKommuner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKommuner.Click
        Dim Kom As New Kommuner
        Kom.ShowDialog()
    End Sub

    Private Sub btnPostNumre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostNumre.Click
        Dim pnr As New Postnumre
        pnr.ShowDialog()

    End Sub

    Private Sub ButtonSatser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSatser.Click
        Dim Satsform As New FormSatser
        Satsform.ShowDialog()
    End Sub

    Private Sub ButtonVogne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonVogne.Click
        Dim CarPlan As New FormVagtPlan
        CarPlan.VagtDato = Nothing
        CarPlan.ShowDialog()
    End Sub

    Private Sub ButtonChauffører_Click(sender As Object, e As EventArgs) Handles ButtonChauffører.Click
        Dim CarPlan As New FormChaufforSetup
        CarPlan.ShowDialog()
    End Sub

    Private Sub ButtonUnLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUnLock.Click
        If UserDataGridView.SelectedRows.Count > 0 Then
            ' Column 4 holds the user's id. The logged-in user's own row is skipped, and the
            ' unlock runs only when column 8 holds a value.
            If CInt(UserDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn4").Value) <> My.Settings.UserID Then
                If Not IsDBNull(UserDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn8").Value) Then
                    UserTableAdapter.unlockUser(CInt(UserDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn4").Value))
                    ' The grid is refilled so it shows the row the adapter just changed.
                    UserTableAdapter.Fill(Me.DsFirma.User, My.Settings.Firma)
                End If
            End If
        End If
    End Sub

    Private Sub UserDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UserDataGridView.SelectionChanged
        If UserDataGridView.SelectedRows.Count > 0 Then
            ' The button is disabled for the logged-in user's own row, which matches the check in
            ' ButtonUnLock_Click.
            ButtonUnLock.Enabled = CInt(UserDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn4").Value) <> My.Settings.UserID
        Else
            ButtonUnLock.Enabled = False
        End If


    End Sub

    Private Sub CheckBoxHideInaktive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHideInaktive.CheckedChanged
        ' Each check box handler like this one stores its value and saves the settings at once,
        ' without waiting for Deactivate.
        My.Settings.HideInaktive = CheckBoxHideInaktive.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxUdvKoreListe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUdvKoreListe.CheckedChanged
        My.Settings.UdvidetKorePlan = CheckBoxUdvKoreListe.Checked
        My.Settings.Save()

    End Sub

    Private Sub CheckBoxUdskrivKoreListe_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxUdskrivKoreListe.CheckedChanged
        My.Settings.PrintKoreListe = CheckBoxUdskrivKoreListe.Checked
        My.Settings.Save()
    End Sub

    Private Sub ShowTestID_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTestID.CheckedChanged
        My.Settings.ShowTestID = ShowTestID.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxAutolock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxAutolock.CheckedChanged
        ' Only the enabled state changes here; the AutoLock value itself is saved in the
        ' Deactivate handler.
        AutoLockDays.Enabled = CheckBoxAutolock.Checked

    End Sub

    Private Sub CheckBoxSettingShowPassengers_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSettingShowPassengers.CheckedChanged
        My.Settings.ShowPassengers = CheckBoxSettingShowPassengers.Checked
        My.Settings.Save()
    End Sub

    Private Sub cbMasterOverWritePlan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMasterOverWritePlan.CheckedChanged
        My.Settings.MasterOverWritePlan = cbMasterOverWritePlan.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxshowGPSdata_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxshowGPSdata.CheckedChanged
        My.Settings.showGPSdata = CheckBoxshowGPSdata.Checked
        My.Settings.Save()
    End Sub

    Private Sub CheckBoxShowResetBtn_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxShowResetBtn.CheckedChanged
        My.Settings.showResetBtn = CheckBoxShowResetBtn.Checked
        My.Settings.Save()
    End Sub

    Private Sub ButtonBilagPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBilagPath.Click
        ' A cancelled folder dialog clears BilagPath to an empty string instead of keeping the
        ' previous path, and the label then goes blank.
        If (SetBilagPath.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            My.Settings.BilagPath = SetBilagPath.SelectedPath

        Else
            My.Settings.BilagPath = String.Empty
        End If
        My.Settings.Save()
        LabelBilagPath.Text = My.Settings.BilagPath
    End Sub


    Private Sub ButtonOverenskomst_Click(sender As Object, e As EventArgs) Handles ButtonOverenskomst.Click
        ' This dialog, like the ones below, is modal and follows the same deactivate-and-reload
        ' cycle as the other buttons.
        Dim Overenskomst As New FormOverenskomst
        Overenskomst.ShowDialog()
    End Sub

    Private Sub ButtonVagtTyper_Click(sender As Object, e As EventArgs) Handles ButtonVagtTyper.Click
        Dim VagtTyper As New FormVagtTyper
        VagtTyper.ShowDialog()
    End Sub

    Private Sub ButtonOprydning_Click(sender As Object, e As EventArgs) Handles ButtonOprydning.Click
        Dim Oprydning As New FormOprydning
        Oprydning.ShowDialog()
    End Sub

    Private Sub ButtonOprydKunde_Click(sender As Object, e As EventArgs) Handles ButtonOprydKunde.Click
        Dim OprydKunde As New FormOprydKundekartotek
        OprydKunde.ShowDialog()
    End Sub
End Class
