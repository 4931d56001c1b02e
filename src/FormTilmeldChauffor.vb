Option Compare Text

''' <summary>
''' Dialog that creates a login user for an existing driver, using the driver's name from the driver
''' table.
''' </summary>
Public Class FormTilmeldChauffor

    ''' <summary>
    ''' The caller sets this before showing the form. Load uses it to find the driver, and the new
    ''' user row stores it.
    ''' </summary>
    Public ChaufforID As Integer

    Private Chauffor As New dsChaufforSetup.ChaufforDataTable
    Private taChauffor As New dsChaufforSetupTableAdapters.ChaufforTableAdapter

    ''' <summary>
    ''' Set in Load and read by ButtonGem_Click for the user's Navn. It is Nothing when the driver
    ''' was not found.
    ''' </summary>
    Private Chauff As dsChaufforSetup.ChaufforRow

    ''' <summary>
    ''' Starts empty, so Update inserts only the single row added on save.
    ''' </summary>
    Private Usr As New dsChaufforSetup.UserDataTable
    Private taUsr As New dsChaufforSetupTableAdapters.UserTableAdapter

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click

        If String.IsNullOrEmpty(TextBoxBrugernavn.Text) Then
            MessageBox.Show("Angiv brugernavn.", My.MySettings.Default.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBoxBrugernavn.Focus()
            Exit Sub
        End If

        If String.IsNullOrEmpty(TextBoxPassword.Text) Then
            MessageBox.Show("Angiv password.", My.MySettings.Default.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBoxPassword.Focus()
            Exit Sub
        End If

        'tjekker om bruger findes
        If taUsr.findesUsr(My.MySettings.Default.Firma, TextBoxBrugernavn.Text) > 0 Then
            ' Names already used within the current Firma are rejected before any row is built.
            MessageBox.Show("Brugernavn anvendes allerede.", My.MySettings.Default.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBoxBrugernavn.Focus()
            Exit Sub
        End If

        Dim Bruger As dsChaufforSetup.UserRow = Usr.NewUserRow

        ' Optional contact and mail settings are stored as null, and flags and the current
        ' department and accounting ids default to False or 0.
        Bruger.CustID = My.MySettings.Default.Firma.ToUpper
        Bruger.UserNavn = TextBoxBrugernavn.Text
        Bruger.Password = TextBoxPassword.Text
        Bruger.SetLoginTimeNull()
        Bruger.SetLastLoginTimeNull()
        Bruger.ChaufforID = Me.ChaufforID
        Bruger.SetVognIDNull()
        Bruger.Navn = Chauff.ChaufforNavn
        Bruger.SetTelefon1Null()
        Bruger.SetTelefon2Null()
        Bruger.SetMailNull()
        Bruger.currAfdeling = 0
        Bruger.currRegnskab = 0

        Bruger.SetsmtpServerNull()
        Bruger.SetsmtpPortNull()
        Bruger.SetmailUsrNull()
        Bruger.SetmailPwdNull()
        Bruger.useCredentials = False
        Bruger.useSSL = False

        Usr.AddUserRow(Bruger)
        ' Writes the new user through the login connection, which is separate from the driver
        ' connection.
        taUsr.Update(Usr)

        Usr.Dispose()
        taUsr.Dispose()

        ' OK tells the caller that a login was created; Cancel from ButtonFortryd means nothing
        ' was saved.
        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub ButtonFortryd_Click(sender As Object, e As EventArgs) Handles ButtonFortryd.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub FormTilmeldChauffor_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Connection strings must be assigned before Fill and Update, because drivers and users
        ' live in two different databases.
        taChauffor.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taUsr.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr

        taChauffor.Fill(Chauffor)
        ' The lookup is by primary key over all loaded drivers.
        Chauff = Chauffor.FindByChaufforID(Me.ChaufforID)
        If Chauff Is Nothing Then
            MessageBox.Show("Chaufføren blev ikke fundet", My.MySettings.Default.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Closing here makes ShowDialog return Cancel, so no save is possible without a
            ' driver.
            Me.Close()
        Else
            Label3.Text = "Opret login til " & Chauff.ChaufforNavn & " ?"
        End If

    End Sub

End Class
