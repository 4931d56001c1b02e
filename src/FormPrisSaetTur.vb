' Edits the pricing of one trip row in a dialog. The caller sets KoreTurID, and Load then fills
' the lookup tables and the trip, builds a route summary and enables fields according to the price
' code. Gem checks the entries and writes them back through UpdateKoretur before closing with OK,
' while Fortryd closes with Cancel and writes nothing. The price-code switch exists twice, in Load
' and in the price-code combo's SelectionChangeCommitted handler, so a change to one usually needs
' the same change in the other. Option Compare Text makes the string comparisons here, such as the
' checks for empty text, case-insensitive.
Option Compare Text

Public Class FormPrisSaetTur

  ''' <summary>
  ''' Must be set by the caller before the form is shown: Load fills KoreTur with it, and Gem passes
  ''' it as the last argument of UpdateKoretur so the same row is updated.
  ''' </summary>
  Public KoreTurID As Long
  Private ChaufforPrisKode As Int32
  Private ChaufforSats As Int32

  ''' <summary>
  ''' The trip row loaded in Load; it is read there for the route label and the Vogn check and is
  ''' not used by the save.
  ''' </summary>
  Dim Tur As dsPrisSaetTur.KoreTurRow

  Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
    ' Cancel lets a ShowDialog caller tell that no update was made.
    Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

  ''' <summary>
  ''' Checks run in a fixed order and stop at the first failure, showing a message and focusing the
  ''' offending control. Empty numeric boxes are first filled with zero text, so the user may leave
  ''' them blank. UpdateKoretur is called only once every check has passed.
  ''' </summary>
  Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click

    If RekvirentIdentComboBox.SelectedValue Is Nothing = True Then
      MessageBox.Show("Angiv rekvirent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      RekvirentIdentComboBox.Focus()
      Exit Sub
    End If

    If PrisKodeComboBox.SelectedValue Is Nothing = True Then
      MessageBox.Show("Angiv priskode.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      PrisKodeComboBox.Focus()
      Exit Sub
    End If

    ' The rate is only required while its combo is enabled, which the price-code switch does for
    ' codes 4 and 5. A value of 0 is the ID of the blank row Load adds to Satser, so it counts as
    ' no rate chosen.
    If FakturaSatsComboBox.Enabled = True Then
      If FakturaSatsComboBox.SelectedValue Is Nothing = True OrElse CType(FakturaSatsComboBox.SelectedValue, Integer) = 0 Then
        MessageBox.Show("Angiv fakturasats.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        FakturaSatsComboBox.Focus()
        Exit Sub
      End If
    End If

    If TextBoxKm.Text = "" Then
      TextBoxKm.Text = "0,00"
    End If
    If Not IsNumeric(TextBoxKm.Text) Then
      MessageBox.Show("Angiv Km. som tal - evt. 0.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      TextBoxKm.Focus()
      Exit Sub
    End If

    If TextBoxKontant.Text = "" Then
      TextBoxKontant.Text = "0.00"
    End If
    If Not IsNumeric(TextBoxKontant.Text) Then
      MessageBox.Show("Angiv kontantbeløb som tal - evt. 0.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      TextBoxKontant.Focus()
      Exit Sub
    End If
    ' A cash amount above zero needs a cash type other than 0, the ID of the blank PrisType row.
    ' For example, Kontant 150 with the blank type is rejected. With zero or negative cash the
    ' type is forced back to 0, so a type is never saved without an amount.
    If CDec(TextBoxKontant.Text) > 0 Then
      If CType(ComboBoxPrisType.SelectedValue, Integer) = 0 Then
        MessageBox.Show("Angiv kontanttype", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        TextBoxKontant.Focus()
        Exit Sub
      End If
    Else
      ComboBoxPrisType.SelectedValue = 0
    End If

    If TextBoxFlex.Text = "" Then
      TextBoxFlex.Text = "0.00"
    End If
    If TextBoxFlexBruger.Text = "" Then
      TextBoxFlexBruger.Text = "0.00"
    End If
    If Not IsNumeric(TextBoxFlex.Text) Then
      MessageBox.Show("Angiv Flexbeløb som tal - evt. 0", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      TextBoxFlex.Focus()
      Exit Sub
    End If
    If Not IsNumeric(TextBoxFlexBruger.Text) Then
      MessageBox.Show("Angiv Flex Brugerbeløb som tal - evt. 0", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      TextBoxFlexBruger.Focus()
      Exit Sub
    End If

    ' Flex needs a matching user amount. For example, Flex 200 with FlexBruger 0 is rejected. When
    ' Flex is not above zero, any user amount typed is discarded and replaced with zero text.
    If CDec(TextBoxFlex.Text) > 0 Then
      If Not CDec(TextBoxFlexBruger.Text) > 0 Then
        MessageBox.Show("Angiv Flex Brugerbeløb som tal.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        TextBoxFlexBruger.Focus()
        Exit Sub
      End If
    Else
      TextBoxFlexBruger.Text = "0,00"
    End If

    If TextBoxTimer.Text = "" Then
      TextBoxTimer.Text = "0.00"
    End If
    If Not IsNumeric(TextBoxTimer.Text) Then
      MessageBox.Show("Angiv Timer som tal - evt. 0", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      TextBoxTimer.Focus()
      Exit Sub
    End If

    If PrisTextBox.Text = "" Then
      PrisTextBox.Text = "0,00"
    End If
    If Not IsNumeric(PrisTextBox.Text) Then
      MessageBox.Show("Angiv pris som tal - evt. 0", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
      PrisTextBox.Focus()
      Exit Sub
    End If

    ' The IsNumeric checks above keep the Decimal conversions of the text boxes from failing. The
    ' vehicle and driver combos are not checked, and an unset SelectedValue converts to 0 under
    ' CType.
    KoreTurTableAdapter.UpdateKoretur(CType(PrisTextBox.Text, Decimal), CType(PrisKodeComboBox.SelectedValue, Short), CType(FakturaSatsComboBox.SelectedValue, Integer), CType(RekvirentIdentComboBox.SelectedValue, Integer), CType(ComboBoxVogne.SelectedValue, Integer), CType(TextBoxKm.Text, Decimal), CType(TextBoxKontant.Text, Decimal), CType(ComboBoxPrisType.SelectedValue, Integer), CType(TextBoxFlex.Text, Decimal), CType(TextBoxFlexBruger.Text, Decimal), CType(TextBoxTimer.Text, Decimal), CType(ComboBoxChauffører.SelectedValue, Integer), KoreTurID)

    ' OK tells the caller that the row has been written.
    Me.DialogResult = Windows.Forms.DialogResult.OK
    Me.Close()

  End Sub

  ''' <summary>
  ''' Each adapter's connection string is set from rdSettings before its first Fill. The lookup
  ''' tables are loaded before the trip, and the control state is decided last from the price code.
  ''' </summary>
  Private Sub FormPrisSaetTur_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    PrisKodeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    KoreTurTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

    PrisKodeTableAdapter.Fill(DsPrisSaetTur.PrisKode)
    RekvirentTableAdapter.Fill(DsPrisSaetTur.Rekvirent)

    ' The PrisType and Satser blocks add a row with ID 0 and empty text, then turn ClearBeforeFill
    ' off so the Fill appends the database rows after it instead of clearing it. ID 0 is the value
    ' the save checks treat as nothing chosen.
    Dim NyPrisTypeRække As dsPrisSaetTur.PrisTypeRow
    NyPrisTypeRække = DsPrisSaetTur.PrisType.NewPrisTypeRow
    PrisTypeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    NyPrisTypeRække.chPrisTypeID = 0
    NyPrisTypeRække.chPrisType = String.Empty
    DsPrisSaetTur.PrisType.AddPrisTypeRow(NyPrisTypeRække)
    PrisTypeTableAdapter.ClearBeforeFill = False
    PrisTypeTableAdapter.Fill(DsPrisSaetTur.PrisType)

    Dim NySatsRække As dsPrisSaetTur.SatserRow
    NySatsRække = DsPrisSaetTur.Satser.NewSatserRow
    SatserTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    NySatsRække.SatsTypeID = 0
    NySatsRække.Satstype = ""
    DsPrisSaetTur.Satser.AddSatserRow(NySatsRække)
    SatserTableAdapter.ClearBeforeFill = False
    SatserTableAdapter.Fill(DsPrisSaetTur.Satser)


    Dim Nyrække As dsPrisSaetTur.VogneRow
    Nyrække = DsPrisSaetTur.Vogne.NewVogneRow
    VogneTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    Nyrække.VognID = 0
    Nyrække.Vogn = ""
    DsPrisSaetTur.Vogne.AddVogneRow(Nyrække)
    VogneTableAdapter.ClearBeforeFill = False
    VogneTableAdapter.Fill(DsPrisSaetTur1.Vogne)

    Dim NyChaufforRække As dsPrisSaetTur.ChaufforRow
    NyChaufforRække = DsPrisSaetTur.Chauffor.NewChaufforRow
    ChaufforTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    NyChaufforRække.ChaufforID = 0
    NyChaufforRække.ChaufforNavn = ""
    DsPrisSaetTur.Chauffor.AddChaufforRow(NyChaufforRække)
    ChaufforTableAdapter.ClearBeforeFill = False
    ChaufforTableAdapter.Fill(DsPrisSaetTur1.Chauffor)


    ' Only the first row for KoreTurID is used, and an empty result raises an exception here,
    ' before the form appears.
    KoreTurTableAdapter.Fill(DsPrisSaetTur.KoreTur, KoreTurID)
    Tur = DsPrisSaetTur.KoreTur.Rows.Item(0)

    ' Builds the route summary. For example, departure 08:15 from A and arrival at B at 09:00 give
    ' "08:15  A - B 09:00". Each null part is replaced by an asterisk placeholder so the layout
    ' stays the same.
    TurLabel.Text = String.Empty
    If Tur.IsAfgangTidNull = False Then
      TurLabel.Text += Tur.AfgangTid & "  "
    Else
      TurLabel.Text += "**:**  "
    End If
    If Tur.IsAfgangStedNull = False Then
      TurLabel.Text += Tur.AfgangSted & " - "
    Else
      TurLabel.Text += "*****                  - "
    End If
    If Tur.IsAnkomstStedNull = False Then
      TurLabel.Text += Tur.AnkomstSted & " "
    Else
      TurLabel.Text += "*****                   "
    End If
    If Tur.IsAnkomstTidNull = False Then
      TurLabel.Text += Tur.AnkomstTid
    Else
      TurLabel.Text += "**:**"
    End If

    ' When the trip's Vogn is 0, the vehicle combo is preset from getVogn for this trip instead.
    If Tur.Vogn = 0 Then
      ComboBoxVogne.SelectedValue = CType(KoreTurTableAdapter.getVogn(KoreTurID), Integer)
    End If

    ' Sets which fields may be edited for the price code shown after the fills.
    ' SelectionChangeCommitted does not fire for programmatic changes, so Load repeats the switch.
    ' Unlike the handler, this copy keeps the price text, so the stored price stays visible. Codes
    ' 2, 3 and 7 disable Gem. Codes outside 1 to 7 leave the controls as designed.
    Select Case CType(PrisKodeComboBox.SelectedValue, Integer)
      Case 7 'Flexbil
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 1 'OC vognmand
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Enabled = True
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Enabled = True
        ComboBoxPrisType.Enabled = True
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      ' Codes 2 and 3 leave the rate combo and the price box untouched, only zeroing and locking
      ' the other fields.
      Case 2 'Merrutebil
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 3 'Merrutebil
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      ' Codes 4 and 5 enable the rate combo, so Gem then demands a nonzero rate, and they lock the
      ' price box. Code 5 additionally opens Timer.
      Case 4 'Fast km, fast pris
        FakturaSatsComboBox.Enabled = True
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 5 'fast pris - timebetaling
        FakturaSatsComboBox.Enabled = True
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Enabled = True
      ' Code 6 opens both Flex boxes and keeps their text, so Gem's Flex rule applies to what is
      ' shown.
      Case 6 'fast pris - Flexafgift
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Enabled = True
        TextBoxFlexBruger.Enabled = True
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
    End Select

  End Sub

  ''' <summary>
  ''' Runs only when the user commits a new price code, with the same switch as Load. Every case
  ''' except 2 and 3 also resets the price box to zero, so changing the code discards a typed price.
  ''' </summary>
  Private Sub PrisKodeComboBox_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrisKodeComboBox.SelectionChangeCommitted
    Select Case CType(PrisKodeComboBox.SelectedValue, Integer)
      Case 7 'Flexbil
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Text = "0,00"
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      ' Code 1 is the only case that enables the cash amount and cash type, so Gem's cash-type
      ' rule can only fail here. In the other cases both are zeroed.
      Case 1 'OC vognmand
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Text = "0,00"
        PrisTextBox.Enabled = True
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Enabled = True
        ComboBoxPrisType.Enabled = True
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 2 'Merrutebil
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 3 'Merrutebil
        ButtonGem.Enabled = False
        TextBoxKm.Text = "0,00"
        TextBoxKm.Enabled = False
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      Case 4 'Fast km, fast pris
        FakturaSatsComboBox.Enabled = True
        PrisTextBox.Text = "0,00"
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
      ' Timer is opened without clearing it, so hours already shown are kept when switching to
      ' code 5.
      Case 5 'fast pris - timebetaling
        FakturaSatsComboBox.Enabled = True
        PrisTextBox.Text = "0,00"
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Text = "0,00"
        TextBoxFlex.Enabled = False
        TextBoxFlexBruger.Text = "0,00"
        TextBoxFlexBruger.Enabled = False
        TextBoxTimer.Enabled = True
      Case 6 'fast pris - Flexafgift
        FakturaSatsComboBox.SelectedValue = 0
        FakturaSatsComboBox.Enabled = False
        PrisTextBox.Text = "0,00"
        PrisTextBox.Enabled = False
        ButtonGem.Enabled = True
        TextBoxKm.Enabled = True
        TextBoxKontant.Text = "0,00"
        TextBoxKontant.Enabled = False
        ComboBoxPrisType.SelectedValue = 0
        ComboBoxPrisType.Enabled = False
        TextBoxFlex.Enabled = True
        TextBoxFlexBruger.Enabled = True
        TextBoxTimer.Text = "0,00"
        TextBoxTimer.Enabled = False
    End Select
  End Sub


End Class
