''' <summary>
''' Indstillinger and its maintenance dialogs, run through the forms against the SQL stand-in, behind
''' the login (the fixture sets the connection strings; My.Settings.Firma/UserID as a login would).
''' </summary>
<Collection("calvaNex")>
Public Class SettingsTests
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
        My.Settings.Firma = Scalar("calvaNexLogin", "SELECT MIN(CustID) FROM [User]").ToString()
        My.Settings.UserID = 0
    End Sub

    Private Function Scalar(catalog As String, sql As String, ParamArray args() As Object) As Object
        Using cn As New SqlClient.SqlConnection(db.ConnStr(catalog)), cmd As New SqlClient.SqlCommand(sql, cn)
            For i = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Answers an InputBox: types the text and presses OK.</summary>
    Private Shared Function Skriv(tekst As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = tekst
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Private Shared Function Vis(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    <Fact>
    Public Sub Firm_data_holiday_plan_and_settings_are_saved_when_the_window_is_left()
        Dim f = Vis(Of formcalvaNexSettings)()
        Assert.Equal("calvaNex", f.lbProduct.Text)
        f.FirmaNavnTextBox.Text = "Fjord Taxa"
        f.DsFeriePlan.FeriePlan.Rows.Add(Nothing, #7/1/2026#, #7/21/2026#)
        f.tbKalAntalDageFrem.Text = "14"
        f.GemKoreplanMaander.Value = 6
        f.CheckBoxAutolock.Checked = True
        f.AutoLockDays.Value = 2
        Using New DialogAnswerer(DialogResult.Cancel)
            f.btnGods.PerformClick()   ' a child dialog takes the focus: Deactivate saves
        End Using
        f.Close()
        Assert.Equal("Fjord Taxa", Scalar("calvaNexPlan", "SELECT FirmaNavn FROM Firma"))
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM FeriePlan WHERE StartDato = @p0", #7/1/2026#)))
        Assert.Equal(1, Dato.FeriePlan.Select("StartDato = #7/1/2026#").Length)
        Assert.Equal(6, CInt(Scalar("calvaNexPlan", "SELECT GemMaaneder FROM Settings")))
        Assert.Equal(2, CInt(Scalar("calvaNexPlan", "SELECT AutoLockDays FROM Settings")))
        Assert.Equal(14, My.Settings.KalenderDageFrem)
    End Sub

    <Fact>
    Public Sub A_logged_in_user_of_the_firm_is_unlocked()
        Dim id = CInt(Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password, LoginTime, Navn, currAfdeling, currRegnskab, useCredentials, useSSL) VALUES(@p0, 'laast', 'x', @p1, 'Låst Bruger', 0, 0, 0, 0); SELECT SCOPE_IDENTITY()", My.Settings.Firma, Now))
        Dim f = Vis(Of formcalvaNexSettings)()
        f.UserBindingSource.Position = f.UserBindingSource.Find("UserID", id)
        Application.DoEvents()
        f.ButtonUnLock.PerformClick()
        f.Close()
        Assert.True(IsDBNull(Scalar("calvaNexLogin", "SELECT LoginTime FROM [User] WHERE UserID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Goods_are_added_and_one_in_use_is_not_deleted()
        Dim f = Vis(Of formOpslagGods)()
        f.DsOpslagGods.Gods.Rows.Add(Nothing, "Prøvegods")
        f.btnGem.PerformClick()
        Dim id = CInt(Scalar("calvaNexPlan", "SELECT GodsID FROM Gods WHERE GodsNavn = 'Prøvegods'"))
        Scalar("calvaNexPlan", "INSERT INTO PassagerGods(KundeIdent, GodsIdent) VALUES(1, @p0)", id)
        f.DsOpslagGods.Gods.Select("GodsID = " & id)(0).Delete()
        Using answer As New DialogAnswerer(DialogResult.OK)
            f.btnGem.PerformClick()
            Assert.Contains("anvendes fortsat", String.Join("|", answer.Seen))
        End Using
        f.Close()
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Gods WHERE GodsID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Municipalities_and_postcodes_are_saved()
        Dim k = Vis(Of Kommuner)()
        k.DsKommuner.Kommuner.Rows.Add("999", "Prøvekommune")
        k.btnGem.PerformClick()
        Dim p = Vis(Of Postnumre)()
        p.DsPostNummer.PostNr.Rows.Add("9990", "Prøveby")
        p.btnGem.PerformClick()
        Assert.Equal("Prøvekommune", Scalar("calvaNexPlan", "SELECT KommuneNavn FROM Kommuner WHERE KommuneNr = '999'"))
        Assert.Equal("Prøveby", Scalar("calvaNexPlan", "SELECT ByNavn FROM PostNr WHERE PostNr = '9990'"))
    End Sub

    <Fact>
    Public Sub Rate_type_and_dated_rates_stay_adjoining()
        Dim f = Vis(Of FormSatser)()
        f.rbAfregning.Checked = True
        Using New DialogAnswerer(Skriv("Prøvesats"))
            f.ButtonOpretSatsType.PerformClick()
        End Using
        Dim typeId = CInt(Scalar("calvaNexPlan", "SELECT SatsTypeID FROM SatsTyper WHERE Satstype = 'Prøvesats' AND SatsTypeGruppe = 'C'"))
        f.SatsTyperBindingSource.Position = f.SatsTyperBindingSource.Find("SatsTypeID", typeId)
        Application.DoEvents()
        For Each fra In {Today.AddDays(-10), Today}
            Using New DialogAnswerer(Sub(d As Form)
                                         CType(d, FormRedigerSats).DateTimePickerFra.Value = fra
                                         CType(d, FormRedigerSats).TextBoxBelob.Text = "12,50"
                                         CType(d, FormRedigerSats).ButtonGem.PerformClick()
                                     End Sub)
                f.ButtonNySats.PerformClick()
            End Using
        Next
        Assert.Equal(Today.AddDays(-1), CDate(Scalar("calvaNexPlan", "SELECT Til FROM Satser WHERE SatsType = @p0 AND Fra = @p1", typeId, Today.AddDays(-10))))
        Assert.Equal(12.5D, CDec(Scalar("calvaNexPlan", "SELECT Sats FROM Satser WHERE SatsType = @p0 AND Til IS NULL", typeId)))
        ' deleting the open rate reopens the one before it
        f.SatserBindingSource.Position = f.SatserBindingSource.Find("Fra", Today)
        Application.DoEvents()
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletSats.PerformClick()
        End Using
        f.Close()
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Satser WHERE SatsType = @p0 AND Til IS NULL AND Fra = @p1", typeId, Today.AddDays(-10))))
    End Sub

    <Fact>
    Public Sub A_rate_may_not_start_before_the_open_rate()
        Dim r As New FormRedigerSats With {.minDato = Today}
        r.Sats = New dsSatser.SatserDataTable().NewSatserRow()
        r.Sats.Fra = Today
        r.Sats.Sats = 10D
        r.Show()
        r.DateTimePickerFra.Value = Today.AddDays(-3)
        Using answer As New DialogAnswerer(DialogResult.OK)
            r.ButtonGem.PerformClick()
            Assert.Contains("tidligst", String.Join("|", answer.Seen))
        End Using
        Assert.Equal(Today, r.Sats.Fra)
        r.Close()
    End Sub

    <Fact>
    Public Sub Vehicle_is_created_renamed_connected_to_a_mobile_and_released()
        Dim f As New FormVagtPlan
        f.Show()
        Application.DoEvents()
        Using New DialogAnswerer(Skriv("Prøvevogn"))
            f.ButtonOpretVagt.PerformClick()
        End Using
        Dim vognId = CInt(Scalar("calvaNexPlan", "SELECT VognID FROM Vogne WHERE Vogn = 'Prøvevogn'"))
        Dim vagtId = CInt(Scalar("calvaNexPlan", "SELECT VagtID FROM VagtPlan WHERE VognID = @p0 AND MasterID IS NULL", vognId))
        f.MasterVagtPlanBindingSource.Position = f.MasterVagtPlanBindingSource.Find("VagtID", vagtId)
        Application.DoEvents()
        Using New DialogAnswerer(Skriv("Vogn 17"))
            f.ButtonRedigerVagt.PerformClick()
        End Using
        Assert.Equal("Vogn 17", Scalar("calvaNexPlan", "SELECT Vogn FROM Vogne WHERE VognID = @p0", vognId))
        f.MasterVagtPlanBindingSource.Position = f.MasterVagtPlanBindingSource.Find("VagtID", vagtId)
        Application.DoEvents()
        Using New DialogAnswerer(Sub(d As Form)
                                     CType(d, FormTilslutMobilVogn).TextBoxBrugernavn.Text = "vogn17"
                                     CType(d, FormTilslutMobilVogn).TextBoxPassword.Text = "hemmelig"
                                     CType(d, FormTilslutMobilVogn).ButtonGem.PerformClick()
                                 End Sub)
            f.ButtonTilslutMobil.PerformClick()
        End Using
        Assert.Equal(vognId, CInt(Scalar("calvaNexLogin", "SELECT VognID FROM [User] WHERE UserNavn = 'vogn17'")))
        Dim chaufforId = CInt(Scalar("calvaNexPlan", "INSERT INTO Chauffor(ChaufforNavn, Aktiv) VALUES('Vagtchauffør', 1); SELECT SCOPE_IDENTITY()"))
        Scalar("calvaNexPlan", "UPDATE VagtPlan SET ChaufforID = @p0 WHERE VagtID = @p1", chaufforId, vagtId)
        f.ButtonFrigorVogn.PerformClick()
        f.Close()
        Assert.True(IsDBNull(Scalar("calvaNexPlan", "SELECT ChaufforID FROM VagtPlan WHERE VagtID = @p0", vagtId)))
    End Sub

    <Fact>
    Public Sub Driver_is_created_given_a_login_a_new_password_and_deactivated()
        Dim f = Vis(Of FormChaufforSetup)()
        Using New DialogAnswerer(Sub(d As Form)
                                     CType(d, FormNyChauffor).TextBox1.Text = "Ny Prøvechauffør"
                                     CType(d, FormNyChauffor).ButtonOpret.PerformClick()
                                     d.Close()
                                 End Sub)
            f.ButtonNyChauffoer.PerformClick()
        End Using
        Dim id = CInt(Scalar("calvaNexPlan", "SELECT ChaufforID FROM Chauffor WHERE ChaufforNavn = 'Ny Prøvechauffør'"))
        Assert.Equal(id, FormChaufforSetup.huskChauffor)
        f.ChaufforBindingSource.Position = f.ChaufforBindingSource.Find("ChaufforID", id)
        Application.DoEvents()
        Using New DialogAnswerer(Sub(d As Form)
                                     CType(d, FormTilmeldChauffor).TextBoxBrugernavn.Text = "provechauffor"
                                     CType(d, FormTilmeldChauffor).TextBoxPassword.Text = "start"
                                     CType(d, FormTilmeldChauffor).ButtonGem.PerformClick()
                                 End Sub)
            f.ButtonTilslut.PerformClick()
        End Using
        Assert.Equal(id, CInt(Scalar("calvaNexLogin", "SELECT ChaufforID FROM [User] WHERE UserNavn = 'provechauffor'")))
        f.ChaufforBindingSource.Position = f.ChaufforBindingSource.Find("ChaufforID", id)
        Application.DoEvents()
        Using New DialogAnswerer(Skriv("nyt"))
            f.ButtonPassword.PerformClick()
        End Using
        Assert.Equal("nyt", Scalar("calvaNexLogin", "SELECT Password FROM [User] WHERE UserNavn = 'provechauffor'"))
        f.ChaufforBindingSource.Position = f.ChaufforBindingSource.Find("ChaufforID", id)
        Application.DoEvents()
        f.ButtonDeaktiverChauffor.PerformClick()
        f.Close()
        Assert.False(CBool(Scalar("calvaNexPlan", "SELECT Aktiv FROM Chauffor WHERE ChaufforID = @p0", id)))
        Assert.Equal(0, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM [User] WHERE UserNavn = 'provechauffor'")))
    End Sub

    <Fact>
    Public Sub A_deactivated_driver_is_reactivated_and_selected()
        Dim id = CInt(Scalar("calvaNexPlan", "INSERT INTO Chauffor(ChaufforNavn, Aktiv) VALUES('Gammel Chauffør', 0); SELECT SCOPE_IDENTITY()"))
        Dim f = Vis(Of FormChaufforSetup)()
        Using New DialogAnswerer(Sub(d As Form)
                                     Dim n = CType(d, FormNyChauffor)
                                     n.DeaktChaufforBindingSource.Position = n.DeaktChaufforBindingSource.Find("ChaufforID", id)
                                     n.ButtonAktiver.PerformClick()
                                     d.Close()
                                 End Sub)
            f.ButtonNyChauffoer.PerformClick()
        End Using
        Assert.True(CBool(Scalar("calvaNexPlan", "SELECT Aktiv FROM Chauffor WHERE ChaufforID = @p0", id)))
        Assert.Equal(id, CInt(f.ChaufforListBindingSource.Current("ChaufforID")))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_driver_login_name_in_use_is_refused()
        Dim chaufforId = CInt(Scalar("calvaNexPlan", "INSERT INTO Chauffor(ChaufforNavn, Aktiv) VALUES('Dobbelt', 1); SELECT SCOPE_IDENTITY()"))
        Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password, currAfdeling, currRegnskab, useCredentials, useSSL) VALUES(@p0, 'optaget', 'x', 0, 0, 0, 0)", My.Settings.Firma)
        Dim t As New FormTilmeldChauffor With {.ChaufforID = chaufforId}
        t.Show()
        t.TextBoxBrugernavn.Text = "optaget"
        t.TextBoxPassword.Text = "y"
        Using answer As New DialogAnswerer(DialogResult.OK)
            t.ButtonGem.PerformClick()
            Assert.Contains("anvendes allerede", String.Join("|", answer.Seen))
        End Using
        t.Close()
        Assert.Equal(1, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM [User] WHERE UserNavn = 'optaget'")))
    End Sub

    <Fact>
    Public Sub Shift_type_hours_are_saved()
        Dim f = Vis(Of FormVagtTyper)()
        f.DsVagtTyper.VagtTyper.Select("VagtTypeID = -100")(0)("LonTimer") = 7.4D
        f.ButtonGem.PerformClick()
        Assert.Equal(7.4D, CDec(Scalar("calvaNexPlan", "SELECT LonTimer FROM VagtTyper WHERE VagtTypeID = -100")))
    End Sub

    <Fact>
    Public Sub Trips_without_price_code_take_their_accounts_code()
        Dim rekv = CLng(Scalar("calvaNexPlan", "SELECT MIN(RekvirentID) FROM Rekvirent"))
        Scalar("calvaNexPlan", "UPDATE Rekvirent SET Priskode = 2, SatsType = 5 WHERE RekvirentID = @p0", rekv)
        Dim tur = CLng(Scalar("calvaNexPlan", "INSERT INTO KorePlan(Dato, PrisKode, FakturaSats, RekvirentIdent) VALUES(@p0, -1, 0, @p1); SELECT SCOPE_IDENTITY()", Today, rekv))
        Dim f = Vis(Of FormOprydning)()
        f.ButtonIndlaes.PerformClick()
        f.ButtonTilret.PerformClick()
        f.ButtonGem.PerformClick()
        f.Close()
        Assert.Equal(2, CInt(Scalar("calvaNexPlan", "SELECT PrisKode FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.Equal(5, CInt(Scalar("calvaNexPlan", "SELECT FakturaSats FROM KorePlan WHERE KoreTurID = @p0", tur)))
    End Sub

    <Fact>
    Public Sub Customer_register_lists_customers_without_trips()
        Scalar("calvaNexPlan", "INSERT INTO Kunder(KundeNummer, KundeNavn) VALUES('K-ingen', 'Uden Ture')")
        Dim f = Vis(Of FormOprydKundekartotek)()
        Assert.Equal(1, f.DsOprydning.Kunder.Select("KundeNavn = 'Uden Ture'").Length)
        f.Close()
    End Sub
End Class
