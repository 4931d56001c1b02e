''' <summary>
''' Collects a user name and password for the vehicle in VognID and stores them as a new user row
''' through the table adapter, then closes the form with OK. Cancelling closes the form with Cancel
''' and writes nothing. The caller sets VognID before showing the form and reads DialogResult to
''' learn whether a row was saved.
''' </summary>
Public Class FormTilslutMobilVogn
    Public VognID As Integer

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' Fields are checked in order, user name first. An empty field shows a message, moves
        ' focus to that field and leaves the form open with nothing saved.
        If String.IsNullOrEmpty(TextBoxBrugernavn.Text) = True Then
            MessageBox.Show("Angiv brugernavn.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBoxBrugernavn.Focus()
        Else
            If String.IsNullOrEmpty(TextBoxPassword.Text) = True Then
                MessageBox.Show("Angiv password.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
                TextBoxPassword.Focus()
            Else
                Dim UserTable As New VagtPlan.UserDataTable
                Dim UserTableAdapter As New VagtPlanTableAdapters.UserTableAdapter
                ' The adapter is pointed at the login connection string here, before Update sends
                ' the insert.
                UserTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
                Dim UserRow As VagtPlan.UserRow = UserTable.NewUserRow()
                UserRow.CustID = My.Settings.Firma
                UserRow.UserNavn = TextBoxBrugernavn.Text
                UserRow.Password = TextBoxPassword.Text

                UserRow.SetLoginTimeNull()
                UserRow.SetLastLoginTimeNull()


                UserRow.ChaufforID = VognID
                UserRow.VognID = VognID
                UserRow.SetNavnNull()
                UserRow.SetTelefon1Null()
                UserRow.SetTelefon2Null()
                UserRow.SetMailNull()
                UserRow.currAfdeling = 0
                UserRow.currRegnskab = 0
                UserRow.SetsmtpServerNull()
                UserRow.SetsmtpPortNull()
                UserRow.SetmailUsrNull()
                UserRow.SetmailPwdNull()
                UserRow.useCredentials = False
                UserRow.useSSL = False


                UserTable.AddUserRow(UserRow)
                ' The new row is in the Added state, so Update issues an insert for it. If the
                ' insert throws, the handler exits before DialogResult is set, so the form stays
                ' open.
                UserTableAdapter.Update(UserTable)
                UserTable.Dispose()
                UserTableAdapter.Dispose()
                Me.DialogResult = DialogResult.OK
                Me.Close()

            End If
        End If

    End Sub


    Private Sub ButtonFortryd_Click(sender As Object, e As EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
