Imports System.Data.SqlClient
Public Class formLogin

    ''' <summary>
    ''' Stamps the user's row with the current time and the running program's version. It uses the
    ''' login connection string, not the customer connection that OK_Click stores later. OK_Click
    ''' calls this after a successful login, and a non-null LoginTime is what makes OK_Click report
    ''' the user as already logged in next time.
    ''' </summary>
    Private Sub setLoginTime(ByVal UserID As Integer)
        Dim connStr = rdSettings.Settings.rdLoginConnStr
        Dim sqlConn As New System.Data.SqlClient.SqlConnection(connStr)
        ' The version is built from the assembly's major, minor and build numbers, so version
        ' 2.4.117 writes '2.4.117' into ProgVersion; only the time and user id are passed as
        ' parameters.
        Dim sqlCmd As New System.Data.SqlClient.SqlCommand("UPDATE [User] SET LoginTime = @parmDato, ProgVersion = '" & My.Application.Info.Version.Major.ToString _
                                                             & "." & My.Application.Info.Version.Minor.ToString _
                                                             & "." & My.Application.Info.Version.Build.ToString _
                                                             & "' WHERE UserID = @parmuser", sqlConn)

        ' Both parameters are declared with explicit SQL types; SmallDateTime keeps the login time
        ' only to the minute.
        Dim pDato As New SqlParameter
        pDato.ParameterName = "@parmDato"
        pDato.SqlDbType = SqlDbType.SmallDateTime
        pDato.Direction = ParameterDirection.Input
        sqlCmd.Parameters.Add(pDato)
        Dim pUser As New SqlParameter
        pUser.ParameterName = "@parmuser"
        pUser.SqlDbType = SqlDbType.Int
        pUser.Direction = ParameterDirection.Input
        sqlCmd.Parameters.Add(pUser)

        ' Values are set by parameter name after both parameters have been added, so the names
        ' here must match those in the command text.
        sqlCmd.Parameters("@parmDato").Value = Now()
        sqlCmd.Parameters("@parmuser").Value = UserID

        ' Finally closes the connection and disposes the command even if Open or ExecuteNonQuery
        ' throws. The exception still reaches the caller, where OK_Click's handlers show it.
        Try
            sqlConn.Open()
            sqlCmd.ExecuteNonQuery()
        Finally
            sqlConn.Close()
            sqlCmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the name, password and company number against the login database by joining the user
    ''' to its customer row. On a match it applies the customer's DriftStatus rules, saves the
    ''' session values and returns DialogResult OK.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim sConnStr = rdSettings.Settings.rdLoginConnStr
        Dim sSQLstr = "SELECT [User].UserID, [User].UserNavn, [User].LoginTime, [User].ChaufforID, [User].RekvirentID, " _
                      & "Cust.Connection, Cust.CustNavn, Cust.DriftStatus, Cust.Version " _
                      & "FROM [User] INNER JOIN Cust ON [User].CustID = Cust.CustID WHERE UserNavn = @parmNavn" _
                      & " AND Password = @parmPassword" _
                      & " AND Cust.CustID = @parmFirma"
        Using conn As New System.Data.SqlClient.SqlConnection(sConnStr)
            Dim cmd As New SqlCommand(sSQLstr, conn)
            ' AddWithValue takes the textbox strings as they are, so the company number is sent as
            ' text and compared with CustID by the server.
            cmd.Parameters.AddWithValue("@parmNavn", tbUsername.Text)
            cmd.Parameters.AddWithValue("@parmPassword", tbPassword.Text)
            cmd.Parameters.AddWithValue("@parmFirma", tbFirma.Text)
            Try
                conn.Open()
                Dim rdr As SqlDataReader = cmd.ExecuteReader()

                ' No rows means the name, password and company number did not match together,
                ' which gives the wrong-login message.
                If (rdr.HasRows) Then
                    While (rdr.Read())
                        ' A non-null LoginTime was set by setLoginTime during an earlier login, so
                        ' this login is refused with an information message.
                        If Not IsDBNull(rdr.Item("LoginTime")) Then
                            MessageBox.Show("Bruger " & rdr.Item("UserNavn").ToString() & " er allerede logget på.", rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Else
                            ' With status 0, or any value not listed, login goes ahead silently; 1
                            ' and 2 show a reminder and then go ahead. Status 3 disables OK and
                            ' leaves before any settings are saved.
                            Select Case CInt(rdr.Item("DriftStatus"))
                                Case 0

                                Case 1
                                    MessageBox.Show("Betalingspåmindelse." & vbLf & vbLf & "Du har vist glemt at betale licensafgift." & vbLf & vbLf & "Beløbet bedes indbetalt snarest.", rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Case 2
                                    MessageBox.Show("Betalingspåmindelse II." & vbLf & vbLf & "Licensafgiften er endnu ikke betalt." & vbLf & vbLf & "Beløbet bedes indbetalt snarest - dog inden 5 dage." & vbLf & "Sker dette ikke, lukkes adgangen til systemet uden yderligere varsel.", rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Case 3
                                    MessageBox.Show("Adgang til systemet er lukket." & vbLf & vbLf & "Kontakt Fjordsoft" & vbLf & vbLf & "Telefon 1234 5678  -  mail: support@fjordsoft.example", rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                    OK.Enabled = False
                                    Exit Sub
                            End Select

                            ' These saved values let formLogin_Shown prefill the company and user
                            ' name next time. A null ChaufforID or RekvirentID is stored as 0.
                            My.Settings.Firma = tbFirma.Text
                            My.Settings.UserName = rdr.Item("UserNavn").ToString()
                            My.Settings.UserID = rdr.Item("UserID")
                            My.Settings.FirmaNavn = rdr.Item("CustNavn").ToString
                            My.Settings.Version = rdr.Item("Version")
                            My.Settings.RealVersion = rdr.Item("Version")
                            If IsDBNull(rdr.Item("ChaufforID")) Then
                                My.Settings.ChaufforID = 0
                            Else
                                My.Settings.ChaufforID = rdr.Item("ChaufforID")
                            End If
                            If IsDBNull(rdr.Item("RekvirentID")) Then
                                My.Settings.RekvirentID = 0
                            Else
                                My.Settings.RekvirentID = CInt(rdr.Item("RekvirentID"))
                            End If

                            ' The customer's Connection column becomes the connection string used
                            ' after login.
                            rdSettings.Settings.rdConnStr = rdr.Item("Connection").ToString()
                            ' The row is stamped first, and only then does the form close with
                            ' DialogResult OK, so a failed stamp keeps the dialog open.
                            setLoginTime(rdr.Item("UserID"))
                            DialogResult = Windows.Forms.DialogResult.OK
                            Me.Close()
                        End If
                    End While
                Else
                    MessageBox.Show("Loginoplysningerne er forkerte.", rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch sex As System.Data.SqlClient.SqlException
                ' This also catches SQL failures raised from setLoginTime, which show the same
                ' connection message.
                MessageBox.Show("Der kan ikke etableres forbindelse til data-serveren." _
                    & vbLf & "Afslut programmet og prøv igen senere." _
                    & vbLf & vbLf & "Hvis problemet fortsætter, kontakt Fjordsoft" _
                                , rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)

            Catch ex As Exception
                MessageBox.Show("rdForening.btnLogin_Click:" & ex.Message, rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using

    End Sub

    ''' <summary>
    ''' Closing without setting DialogResult OK lets the caller tell a cancel from a successful
    ''' login.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The company and user name come back from the settings that OK_Click saved, so focus goes to
    ''' the password field.
    ''' </summary>
    Private Sub formLogin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        tbFirma.Text = My.Settings.Firma
        tbUsername.Text = My.Settings.UserName
        tbPassword.Focus()

    End Sub
End Class
