''' <summary>
''' Rekvirenter (Konti): the account list, creating and editing an account (FormRekvirentEdit) and the
''' seven period documents, through formRekvirent as the menu opens it, against the SQL stand-in,
''' behind the login (the fixture sets the connection strings).
''' </summary>
<Collection("calvaNex")>
Public Class AccountsTests
    ''' <summary>
    ''' Supplied by xUnit through the constructor. Nothing in this class resets it between tests, so
    ''' lookups search by name or first check for rows already present.
    ''' </summary>
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
    End Sub

    Private Function Scalar(sql As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexPlan", sql, args)
    End Function

    ''' <summary>
    ''' Show plus DoEvents lets the form's load and data-binding work run before a test reads the
    ''' grid or the binding source.
    ''' </summary>
    Private Shared Function Vis() As formRekvirent
        Dim f As New formRekvirent
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Vaelg(f As formRekvirent, id As Long)
        ' Find gives the list index of the row with that RekvirentID, and making it the Position
        ' makes it the current row of the grid. DoEvents then lets the form react to the change.
        f.RekvirentBindingSource.Position = f.RekvirentBindingSource.Find("RekvirentID", id)
        Application.DoEvents()
    End Sub

    ''' <summary>Picks a price code as a user does: the selection, then the form's own reaction to it.</summary>
    Private Shared Sub VaelgPrisKode(e As FormRekvirentEdit, kode As Short)
        ' Setting SelectedValue in code does not raise SelectionChangeCommitted, which WinForms
        ' raises only for user choices. The protected OnSelectionChangeCommitted is therefore
        ' invoked by reflection to run the form's own handler for the chosen code.
        e.PriskodeComboBox.SelectedValue = kode
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(e.PriskodeComboBox, {EventArgs.Empty})
    End Sub

    ''' <summary>Fills FormRekvirentEdit, leaves the fields (validation) and presses Gem; still open, it is cancelled.</summary>
    Private Shared Function Udfyld(navn As String, adresse As String, kode As Short, sats As Integer) As Action(Of Form)
        Return Sub(d)
                   ' Receives the dialog that opens during the click. A Nothing name or address
                   ' leaves what the form loaded, while an empty string is typed in, which is how
                   ' the validation test leaves the ID blank.
                   Dim e = CType(d, FormRekvirentEdit)
                   If navn IsNot Nothing Then e.RekvirentNavnTextBox.Text = navn
                   If adresse IsNot Nothing Then e.RekvirentAdresse1TextBox.Text = adresse
                   VaelgPrisKode(e, kode)
                   ' A rate of 0 leaves the rate box as loaded, so price code 4 with rate 0
                   ' reaches the save with no rate chosen.
                   If sats > 0 Then e.SatsTypeComboBox.SelectedValue = sats
                   ' Runs validation on every child control, as tabbing out of the fields would,
                   ' so each bound value is written before Gem reads it.
                   e.ValidateChildren()
                   ' Clicked after this tick, so that the answerer can answer a message that Gem shows.
                   e.BeginInvoke(New MethodInvoker(Sub()
                                                       e.ButtonGem.PerformClick()
                                                       ' If Gem refused the input and the dialog is still
                                                       ' shown, setting DialogResult ends its modal loop.
                                                       ' PerformClick on the list form then returns, and
                                                       ' the test can check the messages.
                                                       If e.Visible Then e.DialogResult = DialogResult.Cancel
                                                   End Sub))
               End Sub
    End Function

    <Fact>
    Public Sub The_account_list_shows_every_account()
        Dim f = Vis()
        ' Compares the grid's rows with the table's count; account 1 is a seeded row whose first
        ' cell shows its name.
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM Rekvirent")), f.RekvirentDataGridView.Rows.Count)
        Vaelg(f, 1)
        Assert.Equal("Plejehjemmet Solbakken", f.RekvirentDataGridView.CurrentRow.Cells(0).Value)
        f.Close()
    End Sub

    <Fact>
    Public Sub A_new_account_is_saved_and_selected()
        Dim f = Vis()
        Using New DialogAnswerer(Udfyld("SYGEHUS", "Sygehuset Øst", 4, 1))
            ' The answerer is in force only during the click, since it is disposed at End Using.
            f.ButtonOpret.PerformClick()
        End Using
        ' Looked up by name, which this test takes to be unique in the table.
        Dim id = CLng(Scalar("SELECT RekvirentID FROM Rekvirent WHERE RekvirentNavn = 'SYGEHUS'"))
        ' Both the shared huskRekvirent and the list's current row must carry the new ID, so the
        ' saved account ends up selected.
        Assert.Equal(id, formRekvirent.huskRekvirent)
        Assert.Equal(id, CType(CType(f.RekvirentBindingSource.Current, DataRowView).Row, dsRekvirent.RekvirentRow).RekvirentID)
        Assert.Equal("Sygehuset Øst", Scalar("SELECT RekvirentAdresse1 FROM Rekvirent WHERE RekvirentID = @p0", id))
        Assert.Equal(4, CInt(Scalar("SELECT Priskode FROM Rekvirent WHERE RekvirentID = @p0", id)))
        Assert.Equal(1, CInt(Scalar("SELECT SatsType FROM Rekvirent WHERE RekvirentID = @p0", id)))
        ' Aktiv is not set in the dialog, so this checks the value a new account is saved with.
        Assert.True(CBool(Scalar("SELECT Aktiv FROM Rekvirent WHERE RekvirentID = @p0", id)))
        f.Close()
    End Sub

    <Fact>
    Public Sub An_account_is_edited_price_code_and_rate()
        ' The flags are seeded as FakturaBilag 1, AfregningLaast 0 and BilagSortering 1. The
        ' asserts after saving can then tell which columns the edit rewrites and which it keeps.
        Dim id = CLng(Scalar("INSERT INTO Rekvirent (RekvirentNavn, RekvirentAdresse1, Priskode, SatsType, FakturaBilag, AfregningLaast, BilagSortering) VALUES ('SKOLEN', 'Skolen', 1, 0, 1, 0, 1); SELECT SCOPE_IDENTITY()"))
        Dim f = Vis()
        Vaelg(f, id)
        ' A Nothing name keeps SKOLEN; the address, price code 5 and rate 2 are changed.
        Using New DialogAnswerer(Udfyld(Nothing, "Byens Skole", 5, 2))
            f.ButtonRediger.PerformClick()
        End Using
        f.Close()
        Assert.Equal("Byens Skole", Scalar("SELECT RekvirentAdresse1 FROM Rekvirent WHERE RekvirentID = @p0", id))
        Assert.Equal(5, CInt(Scalar("SELECT Priskode FROM Rekvirent WHERE RekvirentID = @p0", id)))
        Assert.Equal(2, CInt(Scalar("SELECT SatsType FROM Rekvirent WHERE RekvirentID = @p0", id)))
        ' voucher sorting is always saved as 0; the voucher and settlement flags (disabled on the form) keep their values
        Assert.Equal(0, CInt(Scalar("SELECT BilagSortering FROM Rekvirent WHERE RekvirentID = @p0", id)))
        Assert.True(CBool(Scalar("SELECT FakturaBilag FROM Rekvirent WHERE RekvirentID = @p0", id)))
        Assert.False(CBool(Scalar("SELECT AfregningLaast FROM Rekvirent WHERE RekvirentID = @p0", id)))
    End Sub

    <Fact>
    Public Sub An_account_needs_an_ID_and_a_km_or_hourly_code_needs_a_rate()
        Dim f = Vis()
        Dim n = CInt(Scalar("SELECT COUNT(*) FROM Rekvirent"))
        ' OK answers the error message box, and Udfyld then cancels the dialog because it is still
        ' open.
        Using answer As New DialogAnswerer(Udfyld("", "Uden ID", 1, 0), DialogResult.OK)
            f.ButtonOpret.PerformClick()
            ' Seen holds the texts of the messages shown; joining them lets one Contains search
            ' all of them.
            Assert.Contains("Rekvirent ID skal udfyldes.", String.Join("|", answer.Seen))
        End Using
        ' Price code 4 with no rate chosen is the case the form rejects with the rate message.
        Using answer As New DialogAnswerer(Udfyld("UDENSATS", "Uden sats", 4, 0), DialogResult.OK)
            f.ButtonOpret.PerformClick()
            Assert.Contains("Prissats skal angives.", String.Join("|", answer.Seen))
        End Using
        f.Close()
        ' An unchanged count shows that neither rejected account reached the table.
        Assert.Equal(n, CInt(Scalar("SELECT COUNT(*) FROM Rekvirent")))
    End Sub

    ''' <summary>One trip of account 1 in March 2026 with one passenger, priced every way the vouchers read.</summary>
    Private Sub TurIMarts()
        ' The theory calls this once per data row on the same database, so the customer, trip and
        ' passenger are inserted only the first time.
        If CInt(Scalar("SELECT COUNT(*) FROM KorePlan WHERE RekvirentIdent = 1 AND AfgangSted = 'Solbakken'")) > 0 Then Return
        ' The customer number and name are texts the passenger voucher is expected to contain.
        Dim kunde = CLng(Scalar("INSERT INTO Kunder (KundeNummer, KundeNavn, RekvirentIdent, Opdeling) VALUES ('K77', 'Karen Hansen', 1, 1); SELECT SCOPE_IDENTITY()"))
        ' These numbers surface in the expected texts: distance 12.5 as 12,50, price code 5, rate
        ' 2, Pris 250 as 250,00, flex 100 and user payment 25, and BeregnetTid 1.5 as 1,50.
        Dim tur = CLng(Scalar("INSERT INTO KorePlan (Dato, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Status, Pris, PrisKode, FakturaSats, RekvirentIdent, Vogn, Chauffor, Vagt, chDistance, chPris, chPrisType, chFlex, chFlexBrugerBetaling, BeregnetTid) " &
                              "VALUES (@p0, '08:00', '08:40', 'Solbakken', 'Sygehuset', 0, 250, 5, 2, 1, 1, 1, 1, 12.5, 50, 1, 100, 25, 1.5); SELECT SCOPE_IDENTITY()", #3/10/2026#))
        ' The passenger's own Pris of 125 is the 125,00 on the passenger-price voucher.
        Scalar("INSERT INTO KorePlanPassager (KoreTurIdent, Dato, RekvirentIdent, KundeIdent, AntalPassagerer, Status, AfgangTid, AnkomstTid, Afgangsted, AnkomstSted, Pris) " &
               "VALUES (@p0, @p1, 1, @p2, 1, 0, '08:00', '08:40', 'Solbakken', 'Sygehuset', 125)", tur, #3/10/2026#, kunde)
    End Sub

    Private Shared Function Alle(c As Control) As IEnumerable(Of Control)
        ' Flattens the control tree depth-first, each control before its children, so controls
        ' nested in the dialog's panels are found.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Alle(x)))
    End Function

    ''' <summary>Answers the save dialog: types the file name over the proposed one and presses Save.</summary>
    Private Shared Function Gem(fil As String) As Action(Of Form)
        Return Sub(d)
                   ' The file-name box is recognised by the proposed name it starts with. First
                   ' throws if no box matches, which fails the test.
                   Alle(d).OfType(Of ComboBox)().First(Function(c) c.Text.StartsWith("Periodeopg")).Text = fil
                   Alle(d).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
               End Sub
    End Function

    <Theory>
    <InlineData("ButtonPassagerPris", "K77 | Karen Hansen | Solbakken | Sygehuset | 125,00")>
    <InlineData("ButtonKmPris", "12,50 | 5 | 2 | Timesats~| 3750")>
    <InlineData("ButtonKontant", "Solbakken | Sygehuset |  | 250,00")>
    <InlineData("ButtonFlex", "Sygehuset |  | 100,00 | 25,00")>
    <InlineData("ButtonTimePris", "Sygehuset |  | 1,50 | ~| 450")>
    <InlineData("ButtonListePDF", "Karen Hansen |  | Vogn 1 | Jens Jensen | 12,50 | 250,00")>
    <InlineData("ButtonListeExcel", "Karen Hansen |  | Vogn 1 | Jens Jensen | 12,50 | 250,00")>
    Public Sub Each_period_document_of_an_account_is_saved(knap As String, indhold As String)
        TurIMarts()
        ' Files go to the data directory; only the Excel button writes .xls, and the six others
        ' write .pdf.
        Dim fil = Path.Combine(db.DataDir, knap & If(knap.EndsWith("Excel"), ".xls", ".pdf"))
        Dim f = Vis()
        Vaelg(f, 1)
        ' The period spans the month that holds the seeded trip.
        f.DateTimePickerStart.Value = #3/1/2026#
        f.DateTimePickerSlut.Value = #3/31/2026#
        Using New DialogAnswerer(Gem(fil))
            CType(f.Controls(knap), Button).PerformClick()
        End Using
        f.Close()
        ' The raw bytes are decoded as UTF-8, so each expected text must be stored literally in
        ' the file for Contains to find it.
        Dim tekst = Text.Encoding.UTF8.GetString(File.ReadAllBytes(fil))
        Assert.Contains("Plejehjemmet Solbakken", tekst)
        ' Each expected text is split on ~ into fragments that are checked separately. For
        ' ButtonKmPris, "12,50 | 5 | 2 | Timesats~| 3750" gives "12,50 | 5 | 2 | Timesats" and "|
        ' 3750".
        For Each del In indhold.Split("~"c)
            ' Tabs become " | " so that tab-separated cells read like the fragments.
            Assert.Contains(del, tekst.Replace(vbTab, " | "))
        Next
    End Sub

    <Fact>
    Public Sub The_vouchers_of_an_account_without_its_optional_fields_are_saved()
        ' Only name, address and price code are set. The other account columns take the table's
        ' defaults, which the five vouchers must cope with.
        Dim id = CLng(Scalar("INSERT INTO Rekvirent (RekvirentNavn, RekvirentAdresse1, Priskode) VALUES ('KORT', 'Kun navn', 1); SELECT SCOPE_IDENTITY()"))
        Dim f = Vis()
        Vaelg(f, id)
        ' Only the five PDF vouchers are saved, and the date pickers keep the dates the form opens
        ' with.
        For Each knap In {"ButtonPassagerPris", "ButtonKmPris", "ButtonKontant", "ButtonFlex", "ButtonTimePris"}
            Dim fil = Path.Combine(db.DataDir, "kort-" & knap & ".pdf")
            Using New DialogAnswerer(Gem(fil))
                CType(f.Controls(knap), Button).PerformClick()
            End Using
            Assert.Contains("Kun navn", File.ReadAllText(fil))
        Next
        f.Close()
    End Sub
End Class
