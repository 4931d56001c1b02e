''' <summary>
''' Indstillinger and its maintenance dialogs against the SQL stand-in, behind the login: the settings
''' window opens from the main menu; the dialogs open as the window opens them (New, ShowDialog), or
''' with Show where the window hides their button (Gods, Oprydning).
''' </summary>
<Collection("calvaNex")>
Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' The shared fixture. xUnit builds a new SettingsTests for each test, so this constructor and
    ''' Dispose run around every test.
    ''' </summary>
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
        ' The firm code matches the CustID 'TAXA' used by the login-catalog rows the tests insert.
        My.Settings.Firma = "TAXA"
    End Sub

    ''' <summary>
    ''' Closes each main window a test opened through Indstillinger. ToList copies the list first,
    ''' because closing a form changes Application.OpenForms while it is being walked. DoEvents then
    ''' lets the close messages run.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.OfType(Of TaxaPlan)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The same as db.Scalar, but the caller names the catalog: "calvaNexPlan" for firm data and
    ''' "calvaNexLogin" for users.
    ''' </summary>
    Private Function Scalar(catalog As String, sql As String, ParamArray args() As Object) As Object
        Return db.Scalar(catalog, sql, args)
    End Function

    ''' <summary>
    ''' Logs in as user 1, clicks the settings menu item and returns the active MDI child as the
    ''' settings form. CType fails if a different kind of form is active.
    ''' </summary>
    Private Function Indstillinger() As formcalvaNexSettings
        Dim main = db.StartBehindLogin(1)
        main.OpsatningToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Return CType(main.ActiveMdiChild, formcalvaNexSettings)
    End Function

    ''' <summary>
    ''' Returns its argument unchanged. Its only job is to give a multi-line lambda the type
    ''' Action(Of Form) at the DialogAnswerer call, as New Action(Of Form)(...) does for the
    ''' folder-dialog test.
    ''' </summary>
    Private Shared Function Svar(a As Action(Of Form)) As Action(Of Form)
        Return a
    End Function

    ''' <summary>Answers an InputBox: types the text and presses OK.</summary>
    Private Shared Function Skriv(tekst As String) As Action(Of Form)
        ' Types into the first TextBox found among the form's own controls. Setting DialogResult
        ' to OK then closes the modal InputBox, as pressing OK would.
        Return Sub(f)
                   f.Controls.OfType(Of TextBox)().First().Text = tekst
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Clicks the grid row whose bound column holds the value.</summary>
    Private Shared Sub Vaelg(grid As DataGridView, kolonne As String, vaerdi As Object)
        ' The match uses Object.Equals on the bound DataRowView value, so the boxed types must
        ' agree. For example, an Integer 5 does not equal a column holding a Long 5. The new-row
        ' line has no DataBoundItem and is skipped.
        Dim r = grid.Rows.Cast(Of DataGridViewRow)().FirstOrDefault(Function(x) x.DataBoundItem IsNot Nothing AndAlso Equals(CType(x.DataBoundItem, DataRowView)(kolonne), vaerdi))
        ' If no row matches, the failure message lists each row's value in the column, with "-"
        ' for the new-row line.
        Assert.True(r IsNot Nothing, grid.Name & ": no row " & kolonne & "=" & vaerdi.ToString & " in " & String.Join(",", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(x) If(x.DataBoundItem Is Nothing, "-", CType(x.DataBoundItem, DataRowView)(kolonne).ToString))))
        ' The first visible cell is used because a DataGridView refuses a hidden cell as
        ' CurrentCell.
        grid.CurrentCell = r.Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        r.Selected = True
        ' Vent lets the selection-change and binding events run before the caller presses a button
        ' that acts on the current row.
        Vent()
    End Sub

    ''' <summary>Clicks the first cell of a grid row.</summary>
    Private Shared Sub Klik(grid As DataGridView, raekke As Integer)
        ' Focus comes first, as with a mouse click, so leaving the previous row runs the grid's
        ' usual validation before the new row becomes current.
        grid.Focus()
        grid.CurrentCell = grid.Rows(raekke).Cells(0)
        Vent()
    End Sub

    ''' <summary>Types the values into a grid's new-row line, a cell at a time, as a user who clicks the line, types and tabs.</summary>
    Private Shared Sub NyLinje(grid As DataGridView, ParamArray vaerdier() As String)
        ' The index is read once. Once the first cell is typed, the line becomes a real row and a
        ' fresh new-row line appears below it, but every value still goes into row r.
        Dim r = grid.NewRowIndex
        For i = 0 To vaerdier.Length - 1
            ' A Nothing value leaves that cell untouched. The refused-row test uses this to enter
            ' a name without a number.
            If vaerdier(i) Is Nothing Then Continue For
            grid.CurrentCell = grid.Rows(r).Cells(i)
            ' BeginEdit(True) selects the whole cell text, so setting the text replaces it.
            ' NotifyCurrentCellDirty marks the cell as changed, so the value is committed when the
            ' cell is left, as after a keystroke.
            grid.BeginEdit(True)
            grid.EditingControl.Text = vaerdier(i)
            grid.NotifyCurrentCellDirty(True)
            Vent()
        Next
    End Sub

    ''' <summary>Adds a row behind a grid, as a row typed into the grid's new-row line ends up.</summary>
    Private Shared Sub Ny(tabel As DataTable, ParamArray vaerdier() As Object)
        ' Bypasses the grid completely: the values go straight into the DataTable in column order,
        ' as if a row had been typed and committed.
        tabel.Rows.Add(vaerdier)
    End Sub

    ''' <summary>
    ''' Runs 20 rounds of DoEvents with a 10 ms sleep, so at least about 200 ms pass. This gives
    ''' posted messages, timers and focus changes a chance to run.
    ''' </summary>
    Private Shared Sub Vent()
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>
    ''' Shows the dialog modelessly with its parameterless constructor, for forms whose button is
    ''' hidden in the settings window.
    ''' </summary>
    Private Shared Function Vis(Of T As {Form, New})() As T
        Dim f As New T
        f.Show()
        Vent()
        Return f
    End Function

    <Fact>
    Public Sub Firm_data_holiday_plan_and_settings_are_saved_when_the_window_is_left()
        My.Settings.showResetBtn = True
        My.Settings.ShowPassengers = True
        Dim f = Indstillinger()
        Assert.Equal("calvaNex", f.lbProduct.Text)
        Assert.True(f.CheckBoxShowResetBtn.Checked AndAlso f.CheckBoxSettingShowPassengers.Checked)
        ' Focus is set before the text, as with a user typing into the field.
        f.FirmaNavnTextBox.Focus()
        f.FirmaNavnTextBox.Text = "Fjord Taxa"
        ' Adds a holiday period with an empty first column, a start date and an end date three
        ' weeks later.
        Ny(f.DsFeriePlan.FeriePlan, Nothing, #7/1/2026#, #7/21/2026#)
        f.GemKoreplanMaander.Value = 6
        f.CheckBoxAutolock.Checked = True
        f.AutoLockDays.Value = 2
        CType(f.MdiParent, TaxaPlan).UgeplanToolStripMenuItem.PerformClick()   ' another window: Deactivate saves
        Vent()
        ' Each value lands in its own place: the firm name, holiday period, month count and
        ' autolock flag in the plan catalog; the holiday period also in the in-memory
        ' Dato.FeriePlan table; and the day count only in My.Settings.
        Assert.Equal("Fjord Taxa", Scalar("calvaNexPlan", "SELECT FirmaNavn FROM Firma"))
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM FeriePlan WHERE SlutDato = @p0", #7/21/2026#)))
        Assert.Equal(1, Dato.FeriePlan.Select("SlutDato = #7/21/2026#").Length)
        Assert.Equal(6, CInt(Scalar("calvaNexPlan", "SELECT GemMaaneder FROM Settings")))
        Assert.True(CBool(Scalar("calvaNexPlan", "SELECT AutoLock FROM Settings")))
        Assert.Equal(2, My.Settings.AutoLockDays)
        ' a second visit through the menu; the field last typed in still has the focus at the switch
        Dim main = CType(f.MdiParent, TaxaPlan)
        main.OpsatningToolStripMenuItem.PerformClick()
        Vent()
        f.AutoLockDays.Value = 3
        f.FirmaTelefon2TextBox.Focus()
        f.FirmaTelefon2TextBox.Text = "87654321"
        main.UgeplanToolStripMenuItem.PerformClick()
        Vent()
        ' 3 rather than the earlier 2 shows that the second Deactivate saved again.
        Assert.Equal(3, My.Settings.AutoLockDays)
        Assert.Equal("87654321", Scalar("calvaNexPlan", "SELECT FirmaTelefon2 FROM Firma"))
    End Sub

    <Fact>
    Public Sub The_voucher_folder_is_chosen_and_cancelling_the_choice_clears_it()
        Dim f = Indstillinger()
        ' Set beforehand so that accepting the folder dialog returns the test's data folder.
        f.SetBilagPath.SelectedPath = db.DataDir
        ' The folder dialog is answered by clicking its own accept button.
        Using New DialogAnswerer(New Action(Of Form)(Sub(d) d.AcceptButton.PerformClick()))
            f.ButtonBilagPath.PerformClick()
        End Using
        Assert.Equal(db.DataDir, My.Settings.BilagPath)
        Assert.Equal(db.DataDir, f.LabelBilagPath.Text)
        ' Cancelling the choice sets BilagPath to an empty string rather than keeping the previous
        ' folder.
        Using New DialogAnswerer(DialogResult.Cancel)
            f.ButtonBilagPath.PerformClick()
        End Using
        Assert.Equal("", My.Settings.BilagPath)
    End Sub

    <Fact>
    Public Sub A_logged_in_user_of_the_firm_is_unlocked_but_not_oneself()
        ' The new user counts as logged in because LoginTime is now. SCOPE_IDENTITY returns its
        ' UserID as a decimal, so CInt is applied.
        Dim id = CInt(Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password, LoginTime, Navn) VALUES('TAXA', 'laast', 'x', @p0, 'Låst Bruger'); SELECT SCOPE_IDENTITY()", Now))
        Dim f = Indstillinger()
        ' Row for the test's own user, set to 1 by StartBehindLogin: unlocking is not offered.
        Vaelg(f.UserDataGridView, "UserID", My.Settings.UserID)
        Assert.False(f.ButtonUnLock.Enabled)
        Vaelg(f.UserDataGridView, "UserID", id)
        f.ButtonUnLock.PerformClick()
        ' Unlocking clears the other user's LoginTime.
        Assert.True(IsDBNull(Scalar("calvaNexLogin", "SELECT LoginTime FROM [User] WHERE UserID = @p0", id)))
    End Sub

    <Fact>
    Public Sub Goods_are_added_and_one_in_use_is_not_deleted()
        Dim f = Vis(Of formOpslagGods)()
        ' The new goods row has an empty ID, and Gem inserts it into Gods.
        Ny(f.DsOpslagGods.Gods, Nothing, "Iltflaske")
        f.btnGem.PerformClick()
        Dim id = CInt(Scalar("calvaNexPlan", "SELECT GodsID FROM Gods WHERE GodsNavn = 'Iltflaske'"))
        ' Linking the goods to passenger 1 puts it in use.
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
    Public Sub Municipalities_and_postcodes_typed_into_the_new_row_line_are_saved_and_an_untouched_line_is_not()
        ' Row counts are taken first, so the checks at the end depend only on rows this test adds.
        Dim antal = {"Kommuner", "PostNr"}.Select(Function(t) CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM " & t))).ToArray()
        Dim f = Indstillinger()
        ' The outer answerer runs this action when the municipality dialog opens. The action does
        ' the typing and ends by pressing Gem.
        Using New DialogAnswerer(Svar(Sub(d)
                                          Dim g = CType(d, Kommuner).KommunerDataGridView1
                                          Klik(g, 0)
                                          ' Each NyLinje call fills the new-row line: number in
                                          ' column 0, name in column 1.
                                          NyLinje(g, "999", "Prøvekommune")
                                          NyLinje(g, "998", "Anden kommune")
                                          ' an added row left blank: another cell of it, then the focus to Gem
                                          Klik(g, g.NewRowIndex)
                                          g.CurrentCell = g.CurrentRow.Cells(1)
                                          CType(d, Kommuner).btnGem.Focus()
                                          CType(d, Kommuner).btnGem.PerformClick()
                                      End Sub))
            f.btnKommuner.PerformClick()
        End Using
        Using New DialogAnswerer(Svar(Sub(d)
                                          Dim g = CType(d, Postnumre).PostNrDataGridView
                                          Klik(g, 0)
                                          ' an added row left blank: for the new-row line, then for the first row
                                          Klik(g, g.NewRowIndex)
                                          Klik(g, g.NewRowIndex)
                                          Klik(g, 0)
                                          ' After the blank line is left, row 0 is current again,
                                          ' so the blank line has not taken a row position.
                                          Assert.Equal(0, g.CurrentCell.RowIndex)
                                          NyLinje(g, "9990", "Prøveby")
                                          Klik(g, 0)
                                          ' the grid shows the rows and the new-row line, no row too many
                                          Assert.Equal(CType(d, Postnumre).DsPostNummer.PostNr.Rows.Count + 1, g.Rows.Count)
                                          ' A second postcode typed after the earlier clicks, so
                                          ' both typed lines must be saved.
                                          NyLinje(g, "9991", "Andenby")
                                          CType(d, Postnumre).btnGem.Focus()
                                          CType(d, Postnumre).btnGem.PerformClick()
                                      End Sub))
            f.btnPostNumre.PerformClick()
        End Using
        Assert.Equal("Prøvekommune", Scalar("calvaNexPlan", "SELECT KommuneNavn FROM Kommuner WHERE KommuneNr = '999'"))
        Assert.Equal("Anden kommune", Scalar("calvaNexPlan", "SELECT KommuneNavn FROM Kommuner WHERE KommuneNr = '998'"))
        Assert.Equal("Prøveby", Scalar("calvaNexPlan", "SELECT ByNavn FROM PostNr WHERE PostNr = '9990'"))
        ' exactly those rows: no blank row beside them
        Assert.Equal(antal(0) + 2, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Kommuner")))
        Assert.Equal("Andenby", Scalar("calvaNexPlan", "SELECT ByNavn FROM PostNr WHERE PostNr = '9991'"))
        Assert.Equal(antal(1) + 2, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM PostNr")))
    End Sub

    <Fact>
    Public Sub A_new_row_the_table_refuses_shows_its_error_and_is_not_saved()
        ' Baselines taken before the refused rows are tried, so the later counts can show that
        ' only the good row was added.
        Dim antal = {"Kommuner", "PostNr"}.Select(Function(t) CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM " & t))).ToArray()
        Dim f = Indstillinger()
        Dim fejl As New List(Of String)
        ' a name with no number, a number in use (left for its name, then for another row), a good row, and a name alone on the line at Gem;
        ' the messages are answered from within the dialog, which itself is left open (None)
        Dim afvist = Sub(g As DataGridView, brugt As String, godt As String, gem As Button)
                         ' The first answer, None, goes to the grid dialog itself and leaves it
                         ' open. Each message after it is answered with OK. Skip(1) drops the
                         ' dialog's own entry from Seen.
                         Using answer As New DialogAnswerer(DialogResult.None, DialogResult.OK, DialogResult.OK, DialogResult.OK, DialogResult.OK)
                             Klik(g, 0)
                             NyLinje(g, Nothing, "Uden nummer")
                             Klik(g, 0)
                             NyLinje(g, brugt, "Dobbelt")
                             Klik(g, 0)
                             NyLinje(g, godt, "Hvidovre")
                             NyLinje(g, Nothing, "Ingen nummer")
                             gem.Focus()
                             gem.PerformClick()
                             fejl.AddRange(answer.Seen.Skip(1))
                         End Using
                     End Sub
        Using New DialogAnswerer(Svar(Sub(d) afvist(CType(d, Kommuner).KommunerDataGridView1, "751", "152", CType(d, Kommuner).btnGem)))
            f.btnKommuner.PerformClick()
        End Using
        Using New DialogAnswerer(Svar(Sub(d) afvist(CType(d, Postnumre).PostNrDataGridView, "8000", "2650", CType(d, Postnumre).btnGem)))
            f.btnPostNumre.PerformClick()
        End Using
        ' Distinct removes repeats of the same error. The sequence compare also checks the order:
        ' the municipality errors come before the postcode errors.
        Assert.Equal({": Column 'KommuneNr' does not allow nulls.", ": Column 'KommuneNr' is constrained to be unique.  Value '751' is already present.",
                      ": Column 'PostNr' does not allow nulls.", ": Column 'PostNr' is constrained to be unique.  Value '8000' is already present."}, fejl.Distinct())
        ' Plus one: only the good row was saved, and the seeded names are unchanged.
        Assert.Equal(antal(0) + 1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Kommuner")))
        Assert.Equal("Aarhus", Scalar("calvaNexPlan", "SELECT KommuneNavn FROM Kommuner WHERE KommuneNr = '751'"))
        Assert.Equal(antal(1) + 1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM PostNr")))
        Assert.Equal("Aarhus C", Scalar("calvaNexPlan", "SELECT ByNavn FROM PostNr WHERE PostNr = '8000'"))
        Assert.Equal("Hvidovre", Scalar("calvaNexPlan", "SELECT ByNavn FROM PostNr WHERE PostNr = '2650'"))
    End Sub

    <Fact>
    Public Sub Rate_type_and_dated_rates_stay_adjoining()
        Dim f = Vis(Of FormSatser)()
        ' Chooses the rate group. The type created below is looked up with group 'C'.
        f.rbAfregning.Checked = True
        f.ButtonNySats.PerformClick()   ' the group has no type yet, so there is nothing to add a rate to
        ' Skriv answers the InputBox for the new rate type's name.
        Using New DialogAnswerer(Skriv("Prøvesats"))
            f.ButtonOpretSatsType.PerformClick()
        End Using
        Dim typeId = CInt(Scalar("calvaNexPlan", "SELECT SatsTypeID FROM SatsTyper WHERE Satstype = 'Prøvesats' AND SatsTypeGruppe = 'C'"))
        Vaelg(f.SatsTyperDataGridView, "SatsTypeID", typeId)
        For Each fra In {Today.AddDays(-10), Today}
            Using New DialogAnswerer(Svar(Sub(d)
                                              CType(d, FormRedigerSats).DateTimePickerFra.Value = fra
                                              ' The amount is typed with a comma as the decimal
                                              ' mark and stored as 12.5.
                                              CType(d, FormRedigerSats).TextBoxBelob.Text = "12,50"
                                              CType(d, FormRedigerSats).ButtonGem.PerformClick()
                                          End Sub))
                f.ButtonNySats.PerformClick()
            End Using
        Next
        Assert.Equal(Today.AddDays(-1), CDate(Scalar("calvaNexPlan", "SELECT Til FROM Satser WHERE SatsType = @p0 AND Til IS NOT NULL", typeId)))
        Assert.Equal(12.5D, CDec(Scalar("calvaNexPlan", "SELECT Sats FROM Satser WHERE SatsType = @p0 AND Til IS NULL", typeId)))
        ' deleting the open rate reopens the one before it
        Vaelg(f.SatserDataGridView, "Fra", Today)
        Using New DialogAnswerer(DialogResult.Yes)
            f.ButtonSletSats.PerformClick()
        End Using
        f.Close()
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Satser WHERE SatsType = @p0", typeId)))
        Assert.Equal(1, CInt(Scalar("calvaNexPlan", "SELECT COUNT(*) FROM Satser WHERE SatsType = @p0 AND Til IS NULL", typeId)))
    End Sub

    <Fact>
    Public Sub A_rate_may_not_start_before_the_open_rate()
        ' minDato marks the earliest allowed start. The rate row comes from a new, detached table,
        ' so nothing is written to the database.
        Dim r As New FormRedigerSats With {.minDato = Today}
        r.Sats = New dsSatser.SatserDataTable().NewSatserRow()
        r.Sats.Fra = Today
        r.Sats.Sats = 10D
        r.Show()
        ' A start three days before minDato is refused with a message containing "tidligst", and
        ' the row keeps Today as its start.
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
        Dim f = Vis(Of FormVagtPlan)()
        Using New DialogAnswerer(Skriv("Prøvevogn"))
            f.ButtonOpretVagt.PerformClick()
        End Using
        Dim vognId = CInt(Scalar("calvaNexPlan", "SELECT VognID FROM Vogne WHERE Vogn = 'Prøvevogn'"))
        Dim vagtId = CInt(Scalar("calvaNexPlan", "SELECT VagtID FROM VagtPlan WHERE VognID = @p0 AND MasterID IS NULL AND VagtDato IS NULL", vognId))
        Vaelg(f.MasterVagtPlanDataGridView, "VagtID", vagtId)
        Using New DialogAnswerer(Skriv("Vogn 17"))
            f.ButtonRedigerVagt.PerformClick()
        End Using
        Assert.Equal("Vogn 17", Scalar("calvaNexPlan", "SELECT Vogn FROM Vogne WHERE VognID = @p0", vognId))
        ' the group "Mobilløsning" is hidden in the designer; shown here to reach its button
        f.GroupBox2.Visible = True
        ' The row is selected again after the group is made visible, before the mobile dialog is
        ' opened.
        Vaelg(f.MasterVagtPlanDataGridView, "VagtID", vagtId)
        Using New DialogAnswerer(Svar(Sub(d)
                                          CType(d, FormTilslutMobilVogn).TextBoxBrugernavn.Text = "vogn17"
                                          CType(d, FormTilslutMobilVogn).TextBoxPassword.Text = "hemmelig"
                                          CType(d, FormTilslutMobilVogn).ButtonGem.PerformClick()
                                      End Sub))
            f.ButtonTilslutMobil.PerformClick()
        End Using
        ' The mobile login is stored in the login catalog with the vehicle's VognID.
        Assert.Equal(vognId, CInt(Scalar("calvaNexLogin", "SELECT VognID FROM [User] WHERE UserNavn = 'vogn17'")))
        ' Assigns driver 1 to the shift directly in the database, so releasing the vehicle has a
        ' driver to clear.
        Scalar("calvaNexPlan", "UPDATE VagtPlan SET ChaufforID = 1 WHERE VagtID = @p0", vagtId)
        Vaelg(f.MasterVagtPlanDataGridView, "VagtID", vagtId)
        f.ButtonFrigorVogn.PerformClick()
        f.Close()
        Assert.True(IsDBNull(Scalar("calvaNexPlan", "SELECT ChaufforID FROM VagtPlan WHERE VagtID = @p0", vagtId)))
    End Sub

    <Fact>
    Public Sub Driver_is_created_given_a_login_a_new_password_and_deactivated()
        Dim f = Vis(Of FormChaufforSetup)()
        Using New DialogAnswerer(Svar(Sub(d)
                                          CType(d, FormNyChauffor).TextBox1.Text = "Ny Prøvechauffør"
                                          CType(d, FormNyChauffor).ButtonOpret.PerformClick()
                                          ' The action closes the creation dialog itself after
                                          ' ButtonOpret.
                                          d.Close()
                                      End Sub))
            f.ButtonNyChauffoer.PerformClick()
        End Using
        Dim id = CInt(Scalar("calvaNexPlan", "SELECT ChaufforID FROM Chauffor WHERE ChaufforNavn = 'Ny Prøvechauffør'"))
        ' The shared huskChauffor field holds the ID of the driver just created.
        Assert.Equal(id, FormChaufforSetup.huskChauffor)
        Vaelg(f.ChaufforDataGridView, "ChaufforID", id)
        Using New DialogAnswerer(Svar(Sub(d)
                                          CType(d, FormTilmeldChauffor).TextBoxBrugernavn.Text = "provechauffor"
                                          CType(d, FormTilmeldChauffor).TextBoxPassword.Text = "start"
                                          CType(d, FormTilmeldChauffor).ButtonGem.PerformClick()
                                      End Sub))
            f.ButtonTilslut.PerformClick()
        End Using
        Assert.Equal(id, CInt(Scalar("calvaNexLogin", "SELECT ChaufforID FROM [User] WHERE UserNavn = 'provechauffor'")))
        ' Moves the selection to driver 1 and back, so the new driver becomes current again
        ' through a real selection change.
        Vaelg(f.ChaufforDataGridView, "ChaufforID", 1)
        Vaelg(f.ChaufforDataGridView, "ChaufforID", id)
        Using New DialogAnswerer(Skriv("nyt"))
            f.ButtonPassword.PerformClick()
        End Using
        Assert.Equal("nyt", Scalar("calvaNexLogin", "SELECT Password FROM [User] WHERE UserNavn = 'provechauffor'"))
        Vaelg(f.ChaufforDataGridView, "ChaufforID", id)
        f.ButtonDeaktiverChauffor.PerformClick()
        f.Close()
        Assert.False(CBool(Scalar("calvaNexPlan", "SELECT Aktiv FROM Chauffor WHERE ChaufforID = @p0", id)))
        Assert.Equal(0, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM [User] WHERE UserNavn = 'provechauffor'")))
    End Sub

    <Fact>
    Public Sub A_deactivated_driver_is_reactivated_and_selected()
        ' An inactive driver, inserted directly, for the reactivation tab to list.
        Dim id = CInt(Scalar("calvaNexPlan", "INSERT INTO Chauffor(ChaufforNavn, Aktiv) VALUES('Gammel Chauffør', 0); SELECT SCOPE_IDENTITY()"))
        Dim f = Vis(Of FormChaufforSetup)()
        Using New DialogAnswerer(Svar(Sub(n)
                                          ' The inactive drivers' grid is on the second tab, so
                                          ' that tab is selected first.
                                          CType(n, FormNyChauffor).TabControl1.SelectedTab = CType(n, FormNyChauffor).TabPage2
                                          Vaelg(CType(n, FormNyChauffor).DeaktChaufforDataGridView, "ChaufforID", id)
                                          CType(n, FormNyChauffor).ButtonAktiver.PerformClick()
                                          n.Close()
                                      End Sub))
            f.ButtonNyChauffoer.PerformClick()
        End Using
        Assert.True(CBool(Scalar("calvaNexPlan", "SELECT Aktiv FROM Chauffor WHERE ChaufforID = @p0", id)))
        ' After reactivation, the setup form's binding source is positioned on that driver.
        Assert.Equal(id, CInt(CType(f.ChaufforBindingSource.Current, DataRowView)("ChaufforID")))
        f.Close()
    End Sub

    <Fact>
    Public Sub A_driver_login_name_in_use_is_refused()
        Scalar("calvaNexLogin", "INSERT INTO [User](CustID, UserNavn, Password) VALUES('TAXA', 'optaget', 'x')")
        ' The registration dialog is opened directly for driver 1.
        Dim t As New FormTilmeldChauffor With {.ChaufforID = 1}
        t.Show()
        t.TextBoxBrugernavn.Text = "optaget"
        t.TextBoxPassword.Text = "y"
        Using answer As New DialogAnswerer(DialogResult.OK)
            t.ButtonGem.PerformClick()
            Assert.Contains("anvendes allerede", String.Join("|", answer.Seen))
        End Using
        t.Close()
        ' The name stays taken by a single row: no second login was added.
        Assert.Equal(1, CInt(Scalar("calvaNexLogin", "SELECT COUNT(*) FROM [User] WHERE UserNavn = 'optaget'")))
    End Sub

    <Fact>
    Public Sub Shift_type_hours_are_saved()
        Dim f = Indstillinger()
        Using New DialogAnswerer(Svar(Sub(d)
                                          ' Edits LonTimer of the seeded shift type -100 directly
                                          ' in the dialog's dataset, and Gem writes it back.
                                          CType(d, FormVagtTyper).DsVagtTyper.VagtTyper.Select("VagtTypeID = -100")(0)("LonTimer") = 7.4D
                                          CType(d, FormVagtTyper).ButtonGem.PerformClick()
                                      End Sub))
            f.ButtonVagtTyper.PerformClick()
        End Using
        Assert.Equal(7.4D, CDec(Scalar("calvaNexPlan", "SELECT LonTimer FROM VagtTyper WHERE VagtTypeID = -100")))
    End Sub

    <Fact>
    Public Sub Trips_without_price_code_take_their_accounts_code()
        ' An account with price code 2 and rate type 5, and a trip for it with PrisKode -1 and
        ' FakturaSats 0.
        Dim rekv = CLng(Scalar("calvaNexPlan", "INSERT INTO Rekvirent(RekvirentNavn, Priskode, SatsType) VALUES('Oprydning', 2, 5); SELECT SCOPE_IDENTITY()"))
        Dim tur = CLng(Scalar("calvaNexPlan", "INSERT INTO KorePlan(Dato, PrisKode, FakturaSats, RekvirentIdent) VALUES(@p0, -1, 0, @p1); SELECT SCOPE_IDENTITY()", Today, rekv))
        Dim f = Vis(Of FormOprydning)()
        ' Load, correct, save: each step needs the one before it. After saving, the trip carries
        ' its account's codes 2 and 5.
        f.ButtonIndlaes.PerformClick()
        f.ButtonTilret.PerformClick()
        f.ButtonGem.PerformClick()
        f.Close()
        Assert.Equal(2, CInt(Scalar("calvaNexPlan", "SELECT PrisKode FROM KorePlan WHERE KoreTurID = @p0", tur)))
        Assert.Equal(5, CInt(Scalar("calvaNexPlan", "SELECT FakturaSats FROM KorePlan WHERE KoreTurID = @p0", tur)))
    End Sub

    <Fact>
    Public Sub Customer_register_lists_customers_without_trips()
        Scalar("calvaNexPlan", "INSERT INTO Kunder(KundeNummer, KundeNavn) VALUES('K-0', 'Uden Ture')")
        Dim f = Indstillinger()
        Dim fundet = -1
        Dim fejl = ""
        ' The lookup runs inside the dialog action. Any exception text is kept in fejl and checked
        ' after the dialog closes, while fundet stays at -1.
        Using New DialogAnswerer(Svar(Sub(d)
                                          Try
                                              fundet = CType(d, FormOprydKundekartotek).DsOprydning.Kunder.Select("KundeNavn = 'Uden Ture'").Length
                                          Catch ex As Exception
                                              fejl = ex.Message
                                          End Try
                                          d.Close()
                                      End Sub))
            f.ButtonOprydKunde.PerformClick()
        End Using
        Assert.Equal("", fejl)
        ' The customer without trips appears exactly once in the dialog's Kunder table.
        Assert.Equal(1, fundet)
    End Sub
End Class
