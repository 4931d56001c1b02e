' Loads trips and their passengers for a chosen date range into a typed dataset, works out each
' trip's price from its price code, and lets the user filter, edit and export the trip list. Load
' points every table adapter at the configured connection, adds a blank entry to each lookup table
' and sets the period to the previous calendar month. refreshPlan refills both tables and reprices
' them whenever the form is activated or either date changes. setFilter narrows the trips' binding
' source, and the export renders that binding source to an Excel file.
Option Compare Text
Imports System.IO
Imports Microsoft.Reporting.WinForms

Public Class FormDagensPriser

  Private Uge As Integer
  Private strFilter As String = String.Empty
  Public Shared Property NyTur As Long = 0

  Private Sub refreshPlan()
    Me.Cursor = Cursors.WaitCursor
    ' Formatting each date as day-month-year and parsing it back with CDate drops the time of day,
    ' so both query bounds are plain dates.
    DagensTureTableAdapter.Fill(DsDagensPriser.dagensTure, CDate(StartDato.Value.ToString("dd-MM-yyyy")), CDate(SlutDato.Value.ToString("dd-MM-yyyy")))
    DagensPassagererTableAdapter.Fill(DsDagensPriser.DagensPassagerer, CDate(StartDato.Value.ToString("dd-MM-yyyy")), CDate(SlutDato.Value.ToString("dd-MM-yyyy")))
    '
    ' Prisberegning
    ' ==============
    Dim rTur As dsDagensPriser.dagensTureRow
    ' Prices are computed in memory on the filled rows, so they are redone on every refill.
    For Each rTur In DsDagensPriser.dagensTure
      ' A trip with no price code, or with -1, falls back to its requester's price code; without a
      ' requester it stays -1.
      If rTur.IsPrisKodeIDNull OrElse rTur.PrisKodeID = -1 Then  ' find priskode fra rekvirent eller passager
        If Not rTur.IsRekvirentIdentNull AndAlso rTur.RekvirentIdent > 0 Then
          rTur.PrisKodeID = DagensTureTableAdapter.getRekvirentPriskode(rTur.RekvirentIdent).Value
        Else
          rTur.PrisKodeID = -1
        End If
      End If
      ' The price code chooses the method; codes -1, 2 and 3 leave Pris as loaded.
      Select Case rTur.PrisKodeID
        Case -1 ' Ingen tur og passagerkunde
          ' Do nothing
        Case 0  ' Akumuler passagerpriser
          ' Code 0 sums the trip's passenger prices through a separate query keyed by KoreTurID.
          rTur.Pris = CDec(DagensTureTableAdapter.getTurPassagerPriser(rTur.KoreTurID))
        Case 1  ' Fast Pris V/Tur
          ' Code 1 keeps a price already entered and only fills in chPris when Pris is null or
          ' zero.
          If rTur.IsPrisNull OrElse rTur.Pris = 0 Then rTur.Pris = rTur.chPris
        Case 2  ' Aftalepris/km
        Case 3  ' Fast pris/time
        Case 4  ' kmSats
          ' For example, SatsTypeBelob 10 with Distance 25 gives a price of 250.
          rTur.Pris = rTur.SatsTypeBelob * rTur.Distance
        Case 5  ' timeSats
          rTur.Pris = rTur.SatsTypeBelob * rTur.BeregnetTid
        Case 6
          rTur.Pris = rTur.chFlex
      End Select
    Next
    Me.Cursor = Cursors.Default
  End Sub

  ''' <summary>
  ''' Activated fires again each time the form regains focus, so returning from another window
  ''' re-reads and reprices the period and reapplies the GPS column setting.
  ''' </summary>
  Private Sub FormDagensPriser_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
    DataGridView1.Columns("KoreturStartGPS").Visible = My.Settings.showGPSdata
    DataGridView1.Columns("KoreturSlutGPS").Visible = My.Settings.showGPSdata
    DataGridView1.Columns("KoreturStartTid").Visible = My.Settings.showGPSdata
    DataGridView1.Columns("KoreturSlutTid").Visible = My.Settings.showGPSdata
    DataGridView1.Columns("gpsDistance").Visible = My.Settings.showGPSdata
    refreshPlan()

  End Sub

  Private Sub FormDagensPriser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    DagensTureTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    DagensPassagererTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    ' Tilføj blank ComBoxes
    '
    ' Vogn
    Dim rVogn As dsDagensPriser.VogneRow
    ' Each lookup gets a row with ID 0 and empty text, which setFilter treats as no filter on that
    ' column.
    rVogn = DsDagensPriser.Vogne.NewVogneRow
    VogneTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    rVogn.VognID = 0
    rVogn.Vogn = ""
    DsDagensPriser.Vogne.AddVogneRow(rVogn)
    ' ClearBeforeFill is turned off so the fill appends to the table and keeps the blank row added
    ' above.
    VogneTableAdapter.ClearBeforeFill = False
    VogneTableAdapter.Fill(DsDagensPriser.Vogne)
    ' PrisKode
    Dim rPriskode As dsDagensPriser.PrisKodeRow
    rPriskode = DsDagensPriser.PrisKode.NewPrisKodeRow
    PrisKodeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    rPriskode.PrisKodeID = 0
    rPriskode.PrisKode = ""
    DsDagensPriser.PrisKode.AddPrisKodeRow(rPriskode)
    PrisKodeTableAdapter.ClearBeforeFill = False
    PrisKodeTableAdapter.Fill(DsDagensPriser.PrisKode)
    ' KontantType
    Dim rKontantType As dsDagensPriser.KontantTypeRow
    rKontantType = DsDagensPriser.KontantType.NewKontantTypeRow
    KontantTypeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
    rKontantType.KontantTypeID = 0
    rKontantType.KontantType = ""
    DsDagensPriser.KontantType.AddKontantTypeRow(rKontantType)
    KontantTypeTableAdapter.ClearBeforeFill = False
    KontantTypeTableAdapter.Fill(DsDagensPriser.KontantType)
    ' Dato
    StartDato.Value = New Date(Today.AddMonths(-1).Year, Today.AddMonths(-1).Month, 1)
    SlutDato.Value = Today.AddDays(-Today.Day)
    ' Under Mono the relation list is dropped when set before the trips' list is filled: set it again.
    DagensPassagererBindingSource.DataMember = "dagensTure_DagensPassagerer"
    DagensPassagererDataGridView.DataSource = Nothing
    DagensPassagererDataGridView.DataSource = DagensPassagererBindingSource

  End Sub

  Private Sub PeriodeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartDato.ValueChanged, SlutDato.ValueChanged
    refreshPlan()
  End Sub

  Private Sub ButtonRedigerTur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerTur.Click, DataGridView1.DoubleClick
    Dim PrisSaetTur As FormPrisSaetTur

    If DataGridView1.SelectedRows.Count > 0 Then
      PrisSaetTur = New FormPrisSaetTur()
      '   Send KoreTurID til det næste form
      PrisSaetTur.KoreTurID = CLng(DataGridView1.SelectedRows(0).Cells("KoreTurIDDataGridViewTextBoxColumn").Value)
      If PrisSaetTur.ShowDialog = Windows.Forms.DialogResult.OK Then  ' returnerer DialogResult.OK hvis det sidste blev lukket pga. opretTur
        ' The ID is read again before refreshPlan, because the refill replaces the rows and resets
        ' the selection; Find then moves back to the same trip.
        Dim curKoreTurID As Long = CLng(DataGridView1.SelectedRows(0).Cells("KoreTurIDDataGridViewTextBoxColumn").Value) '  Få ID for den valgte tur for at finde rækken igen
        refreshPlan()
        DagensTureBindingSource.Position = DagensTureBindingSource.Find("KoreturID", curKoreTurID)
      End If
    End If

  End Sub

  Private Sub ButtonOpretTur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonOpretTur.Click
  End Sub

  Private Sub ButtonRedigerPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DagensPassagererDataGridView.DoubleClick, ButtonRedigerPassager.Click
    Exit Sub

  End Sub

  Private Sub setFilter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPrisKode.SelectionChangeCommitted, ComboBoxKontantType.SelectionChangeCommitted, ComboBoxVogne.SelectionChangeCommitted _
                                                                                   , CheckBoxHideAflyste.CheckedChanged
    ' Each clause ends in " AND ", whose five characters are cut off the final string. For
    ' example, a chosen vehicle A alone gives "Vogn = 'A' AND ", filtered as "Vogn = 'A'".
    strFilter = String.Empty
    ' Single quotes are doubled so that the text stays one literal in the filter expression.
    If CInt(ComboBoxVogne.SelectedValue) > 0 Then strFilter += "Vogn = '" & ComboBoxVogne.Text.Replace("'", "''") & "' AND "
    If CInt(ComboBoxPrisKode.SelectedValue) > 0 Then strFilter += "PrisKode = '" & ComboBoxPrisKode.Text.Replace("'", "''") & "' AND "
    If CInt(ComboBoxKontantType.SelectedValue) > 0 Then strFilter += "KontantPrisType = '" & ComboBoxKontantType.Text.Replace("'", "''") & "' AND "
    ' ISNULL keeps trips with no status, which a plain comparison with NULL would drop.
    If CheckBoxHideAflyste.Checked Then strFilter += "ISNULL(Status, '') <> 'Aflyst' AND "
    If strFilter.Length > 5 Then
      DagensTureBindingSource.Filter = Mid(strFilter, 1, strFilter.Length - 5)
    Else
      DagensTureBindingSource.Filter = String.Empty
    End If
  End Sub

  Private Sub ButtonXportExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXportExcel.Click
    Me.Cursor = Cursors.WaitCursor
    Dim Report As New LocalReport()
    Dim bilagNavn As String = String.Empty
    Dim bilagFilNavn As String = String.Empty
    ' The embedded report reads its Bilag data source from the trips' binding source, so it uses
    ' that source's current filter.
    Report.ReportEmbeddedResource = "calvaNex.BilagReport.rdlc"
    Report.DataSources.Add(New ReportDataSource("Bilag", DagensTureBindingSource))
    Dim bytes As Byte()
    Try
      bytes = Report.Render("Excel")
      Me.Cursor = Cursors.Default
      If ComboBoxVogne.Text <> String.Empty Then bilagNavn += ComboBoxVogne.Text & "-"
      If ComboBoxPrisKode.Text <> String.Empty Then bilagNavn += ComboBoxPrisKode.Text & "-"
      If ComboBoxKontantType.Text <> String.Empty Then bilagNavn += ComboBoxKontantType.Text & "-"
      ' Every part ends with a dash and the last one is removed. For example, "V1-Kontant-"
      ' becomes "Bilag V1-Kontant", and no parts gives just "Bilag".
      If bilagNavn.Length > 1 Then
        bilagNavn = "Bilag " & Mid(bilagNavn, 1, bilagNavn.Length - 1)
      Else
        bilagNavn = "Bilag"
      End If
      ' With a configured folder the file is written without asking, and FileMode.Create
      ' overwrites any file of the same name.
      If My.Settings.BilagPath <> String.Empty Then
        bilagFilNavn = My.Settings.BilagPath & "\" & bilagNavn & " " & StartDato.Value.ToString("dd-MM-yyyy") & " " &
          SlutDato.Value.ToString("dd-MM-yyyy") & ".xls"
      Else
        SaveBilag.Filter = "Excel |*.xls"
        SaveBilag.Title = "Gem bilag som"
        SaveBilag.FileName = bilagNavn & " " & StartDato.Value.ToString("dd-MM-yyyy") & " " &
          SlutDato.Value.ToString("dd-MM-yyyy") & ".xls"
        If SaveBilag.ShowDialog = Windows.Forms.DialogResult.OK Then
          bilagFilNavn = SaveBilag.FileName
        Else
          bilagFilNavn = String.Empty
        End If
      End If
      ' An empty name means the save dialog was cancelled, so nothing is written.
      If bilagFilNavn <> String.Empty Then
        Using stream As Stream = New FileStream(bilagFilNavn, FileMode.Create)
          stream.Write(bytes, 0, bytes.Length)
          stream.Close()
        End Using
      End If
    Catch Ex As Exception
      ' Errors from rendering, the dialog or writing the file are shown in a message box, and the
      ' cleanup below still runs.
      MsgBox(Ex.Message)
    End Try
    bytes = Nothing
    bilagNavn = Nothing
    bilagFilNavn = Nothing
    Report.Dispose()
    Me.Cursor = Cursors.Default
  End Sub

End Class
