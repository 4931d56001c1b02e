''' <summary>formLogin's own rules against the SQL stand-in's login catalog (firm TAXA, seeded users).</summary>
<Collection("calvaNex")>
Public Class LoginTests
    ''' <summary>
    ''' The collection fixture shared by every test in the "calvaNex" collection; these tests reach
    ''' the login catalog only through Scalar below.
    ''' </summary>
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
    End Sub

    Private Function Scalar(sql As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexLogin", sql, args)
    End Function

    ''' <summary>Types firm, user and password into the login dialog, presses Login and returns the messages shown.</summary>
    Private Shared Function LogInd(f As formLogin, bruger As String, kode As String) As String
        ' Show and DoEvents let the dialog finish showing before the firm, user and password
        ' fields are filled in.
        f.Show()
        Application.DoEvents()
        f.tbFirma.Text = "TAXA"
        f.tbUsername.Text = bruger
        f.tbPassword.Text = kode
        ' With OK as its answer, the answerer closes each message box the Login click raises and
        ' records its text in Seen. The texts are joined with "|" so that a test can look for any
        ' one message with Contains.
        Using answer As New DialogAnswerer(DialogResult.OK)
            f.OK.PerformClick()
            Return String.Join("|", answer.Seen)
        End Using
    End Function

    <Theory>
    <InlineData("kontor", "forkert", "Loginoplysningerne er forkerte.")>
    <InlineData("paalogget", "x", "Bruger paalogget er allerede logget på.")>
    Public Sub A_wrong_password_or_a_user_already_logged_in_is_refused(bruger As String, kode As String, besked As String)
        ' Only the "paalogget" case needs a row: a TAXA user whose LoginTime is now, which counts
        ' as already logged in. The wrong-password case uses the seeded user kontor.
        If bruger = "paalogget" Then Scalar("INSERT INTO [User](CustID, UserNavn, Password, LoginTime) VALUES('TAXA', 'paalogget', 'x', @p0)", Now)
        Using f As New formLogin
            Assert.Contains(besked, LogInd(f, bruger, kode))
            ' After these refusals the OK button stays enabled and the dialog result is not OK, so
            ' the user can try again.
            Assert.True(f.OK.Enabled)
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub The_seeded_firm_is_refused_by_its_licence_check()
        Using f As New formLogin
            Assert.Contains("Adgang til systemet er lukket.", LogInd(f, "kontor", "kontor"))
            ' The licence refusal differs from the other refusals because it leaves the OK button
            ' disabled.
            Assert.False(f.OK.Enabled)
            Assert.NotEqual(DialogResult.OK, f.DialogResult)
        End Using
        ' The refused login leaves kontor's LoginTime as DBNull, so the user is not marked as
        ' logged in.
        Assert.True(IsDBNull(Scalar("SELECT LoginTime FROM [User] WHERE UserNavn = 'kontor'")))
    End Sub
End Class
