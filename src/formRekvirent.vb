''' <summary>
''' Lists every Rekvirent row from DsRekvirent through RekvirentBindingSource and exports reports
''' for the selected row over a period that starts as the current month. Load must run first,
''' because it gives all five table adapters their connection strings before the first Fill. Create
''' and edit both open FormRekvirentEdit as a dialog. When the dialog returns OK, the list is
''' refilled and the row whose ID the dialog left in the shared huskRekvirent becomes current again.
''' Every report button does nothing when no row is selected. The Km, Kontant, Flex and Time buttons
''' first fill a DsReportData view for the row's ID and the period, then pass that table to an
''' export routine. The passenger-price and list exports receive only the row and the dates.
''' </summary>
Public Class formRekvirent

    ' FormRekvirentEdit stores the RekvirentID it saved here, so the list can re-select it.
    Public Shared huskRekvirent As Long

    Private Sub formRekvirent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The click handlers call Fill on these adapters later, so the connection strings must
        ' already be set here.
        Me.RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KmPrisBilagViewTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KontantPrisBilagViewTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.FlexPrisBilagViewTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.TimePrisBilagViewTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Me.RekvirentTableAdapter.Fill(Me.DsRekvirent.Rekvirent)

        ' The period is the current month.
        Me.DateTimePickerStart.Value = New Date(Today.Year, Today.Month, 1)
        ' Adding a month to the 1st and then stepping back a day lands on the month's last day,
        ' whether that is the 28th, 29th, 30th or 31st. In December the step crosses into the next
        ' year and back again.
        Me.DateTimePickerSlut.Value = Me.DateTimePickerStart.Value.AddMonths(1).AddDays(-1)
    End Sub

    ''' <summary>
    ''' Returns Nothing when the binding source has no current item, for example when the table is
    ''' empty. Otherwise it unwraps the DataRowView into the typed row.
    ''' </summary>
    Private Function valgtRekvirent() As dsRekvirent.RekvirentRow
        If Me.RekvirentBindingSource.Current Is Nothing Then
            Return Nothing
        End If
        Return CType(CType(Me.RekvirentBindingSource.Current, DataRowView).Row, dsRekvirent.RekvirentRow)
    End Function

    ''' <summary>
    ''' ButtonOpret passes 0 and ButtonRediger passes the selected row's ID.
    ''' </summary>
    Private Sub redigerRekvirent(ByVal RekvirentID As Long)
        Dim frm As New FormRekvirentEdit
        frm.RekvirentID = RekvirentID
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The list is refilled only on OK, so a cancelled dialog leaves the list and its
            ' position untouched.
            Me.RekvirentTableAdapter.Fill(Me.DsRekvirent.Rekvirent)
            ' Looks up the ID that FormRekvirentEdit stored in huskRekvirent so the saved row is
            ' current after the refill. The dialog must set that field before it returns OK, or an
            ' ID from an earlier save is used.
            Me.RekvirentBindingSource.Position = Me.RekvirentBindingSource.Find("RekvirentID", huskRekvirent)
        End If
    End Sub

    Private Sub ButtonOpret_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpret.Click
        redigerRekvirent(0)
    End Sub

    Private Sub ButtonRediger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRediger.Click
        If valgtRekvirent() IsNot Nothing Then
            redigerRekvirent(valgtRekvirent.RekvirentID)
        End If
    End Sub

    Private Sub ButtonPassagerPris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPassagerPris.Click
        If valgtRekvirent() IsNot Nothing Then
            ' No view table is filled here; the export gets only the row and the period.
            XportPassagerPrisRapport(valgtRekvirent, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
        End If
    End Sub

    Private Sub ButtonKmPris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKmPris.Click
        Dim Rekv As dsRekvirent.RekvirentRow = valgtRekvirent()
        If Rekv IsNot Nothing Then
            ' .Date drops the pickers' time of day, so the fill and the export both use whole
            ' dates. The fill must come before the export, because the export is handed the filled
            ' table.
            Me.KmPrisBilagViewTableAdapter.Fill(Me.DsReportData.KmPrisBilagView, Rekv.RekvirentID, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
            XporterKmPrisRapport(Rekv, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date, Me.DsReportData.KmPrisBilagView)
        End If
    End Sub

    Private Sub ButtonKontant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKontant.Click
        Dim Rekv As dsRekvirent.RekvirentRow = valgtRekvirent()
        If Rekv IsNot Nothing Then
            Me.KontantPrisBilagViewTableAdapter.Fill(Me.DsReportData.KontantPrisBilagView, Rekv.RekvirentID, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
            XporterKontantPrisRapport(Rekv, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date, Me.DsReportData.KontantPrisBilagView)
        End If
    End Sub

    Private Sub ButtonFlex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFlex.Click
        Dim Rekv As dsRekvirent.RekvirentRow = valgtRekvirent()
        If Rekv IsNot Nothing Then
            Me.FlexPrisBilagViewTableAdapter.Fill(Me.DsReportData.FlexPrisBilagView, Rekv.RekvirentID, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
            XporterFlexPrisRapport(Rekv, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date, Me.DsReportData.FlexPrisBilagView)
        End If
    End Sub

    Private Sub ButtonTimePris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTimePris.Click
        Dim Rekv As dsRekvirent.RekvirentRow = valgtRekvirent()
        If Rekv IsNot Nothing Then
            Me.TimePrisBilagViewTableAdapter.Fill(Me.DsReportData.TimePrisBilagView, Rekv.RekvirentID, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
            XporterTimePrisRapport(Rekv, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date, Me.DsReportData.TimePrisBilagView)
        End If
    End Sub

    Private Sub ButtonListePDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListePDF.Click
        If valgtRekvirent() IsNot Nothing Then
            ' This and the Excel button hand the same row and dates to two export routines;
            ' neither fills any table here.
            XporterListeMedPassagerer(valgtRekvirent, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
        End If
    End Sub

    Private Sub ButtonListeExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonListeExcel.Click
        If valgtRekvirent() IsNot Nothing Then
            XporterListeMedPassagererExcel(valgtRekvirent, Me.DateTimePickerStart.Value.Date, Me.DateTimePickerSlut.Value.Date)
        End If
    End Sub
End Class
