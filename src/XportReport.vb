' Renders customer period statements from embedded RDLC reports with the ReportViewer LocalReport
' engine and saves them where the user chooses. Each public method follows the same path: it
' points a table adapter at the configured connection string and fills module-level tables. It
' then builds a LocalReport with one data source and a set of string parameters, renders it to a
' byte array in memory, asks for a file name and writes the bytes. The pricing exports also read
' the firm's own record into the shared Firma field before building parameters, while the two list
' exports read only the trip table. Except in the first method, errors during the save step are
' caught and shown to the user, and the report object is disposed in a Finally block.
Imports System.IO
Imports Microsoft.Reporting.WinForms

''' <summary>
''' The fields below are module members, so they are shared. Every call works on the same table and
''' adapter instances, and each method fills the tables it needs before building its report.
''' </summary>
Module XportReport
    ''' <summary>
    ''' Each pricing export sets this from the first row of tblFirma just before building its firm
    ''' parameters. The two list exports never read it.
    ''' </summary>
    Dim Firma As dsReportData.FirmaRow
    Dim tblPassagerPris As New dsReportData.PassagerPrisDataTable
    Dim taPassagerPris As New dsReportDataTableAdapters.PassagerPrisTableAdapter
    ''' <summary>
    ''' Builds the passenger-price statement for one requester and period from data it queries
    ''' itself, while the other pricing exports get their rows from the caller. This method has no
    ''' Try block, so a failure while showing the dialog or writing the file reaches the caller
    ''' instead of a message box.
    ''' </summary>
    Public Sub XportPassagerPrisRapport(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date)

        ' Get firm Data
        taFirma.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFirma.Fill(tblFirma)
        ' Rows(0) assumes the firm table holds at least one row. With none, the indexer throws
        ' before any report is built.
        Firma = tblFirma.Rows(0)

        ' Get the data
        taPassagerPris.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ' This query takes its arguments as start, end, then requester ID. The TurPassBilag and
        ' PeriodeTureBilag queries take the requester ID first, so the order follows each
        ' adapter's own Fill signature.
        taPassagerPris.Fill(tblPassagerPris, Start, Slut, Rekv.RekvirentID)

        Dim BilagR As LocalReport = New LocalReport()
        ' A VB embedded resource name is the project's root namespace followed by the file name,
        ' so renaming the rdlc means changing this string as well.
        BilagR.ReportEmbeddedResource = "calvaNex.BilagKundeNr.rdlc"
        BilagR.DataSources.Add(New ReportDataSource("BilagPeriodePassager", tblPassagerPris)) ' Name of DataSet must match name in rdlc
        ' DisplayName keeps the raw requester name with no character replacement; only the
        ' suggested file name further down has characters replaced.
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")

        ' Dates go to the report as text, with a two-digit day and month and a four-digit year
        ' separated by literal hyphens. The display name and file name use the same pattern.
        Dim parmStartDato As ReportParameter = New ReportParameter("parmStartDato", Start.ToString("dd-MM-yyyy"))
        Dim parmSlutDato As ReportParameter = New ReportParameter("parmSlutDato", Slut.ToString("dd-MM-yyyy"))
        Dim parmRekvNavn As ReportParameter = New ReportParameter("parmRekvNavn", Rekv.RekvirentAdresse1)
        Dim parmRekvAdr1 As ReportParameter = New ReportParameter("parmRekvAdr1", Rekv.RekvirentAdresse2)
        Dim parmRekvAdr2 As ReportParameter = New ReportParameter("parmRekvAdr2", Rekv.RekvirentAdresse3)
        ' Postcode and city are joined with one space, so a postcode 1234 and a city Town give
        ' "1234 Town".
        Dim parmRekvAdr3 As ReportParameter = New ReportParameter("parmRekvAdr3", Rekv.RekvirentPostNr & " " & Rekv.ByNavn)
        Dim parmFirmaNavn As ReportParameter = New ReportParameter("parmFirmaNavn", Firma.FirmaNavn)
        Dim parmFirmaAdr As ReportParameter = New ReportParameter("parmFirmaAdr", Firma.FirmaAdresse & " " & Firma.PostBy)
        ' Boolean.ToString yields the text "True", so the report receives a string here, not a
        ' Boolean object.
        Dim parmShowPris As ReportParameter = New ReportParameter("showPris", True.ToString)
        ' Every name in this array has to exist as a parameter in the rdlc, because LocalReport
        ' rejects a parameter name that the report does not declare.
        BilagR.SetParameters(New ReportParameter() {parmStartDato, parmSlutDato, parmRekvNavn, parmRekvAdr1, parmRekvAdr2, parmRekvAdr3, parmFirmaNavn, parmFirmaAdr, parmShowPris})

        Dim bytes As Byte()
        ' Rendering happens fully in memory before the save dialog appears. A cancelled dialog
        ' therefore still pays the whole rendering cost, and a rendering error is raised before
        ' the user is asked for a file.
        bytes = BilagR.Render("PDF")

        Dim sf As SaveFileDialog = New SaveFileDialog()
        sf.Filter = "PDF |*.pdf"
        sf.Title = "Gem opgørelse som"
        ' Slashes and backslashes in the requester name would otherwise be read as folder
        ' separators, so a name "A/S" becomes "A-S" in the proposed file name. The date range uses
        ' the same dd-MM-yyyy pattern, so its hyphens are valid in a file name.
        sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

        ' Any result other than OK, such as Cancel, skips writing, and the rendered bytes are
        ' simply discarded.
        If sf.ShowDialog() = DialogResult.OK Then
            ' FileMode.Create makes a new file or truncates an existing one, so choosing an
            ' existing name replaces its contents. If another program holds the file open, the
            ' FileStream constructor throws an IOException.
            Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                sstrm.Write(bytes, 0, bytes.Length)
                sstrm.Close()
            End Using
        End If

        ' These two steps run only when nothing above threw.
        bytes = Nothing
        BilagR.Dispose()

    End Sub
    Dim tblKmPris As New dsReportData.KmPrisBilagViewDataTable
    Dim taKmPris As New dsReportDataTableAdapters.KmPrisBilagViewTableAdapter
    ''' <summary>
    ''' The km, cash, flex and TimePris exports each fill this table, passing the requester ID
    ''' first, then start and end.
    ''' </summary>
    Dim tblKunder As New dsReportData.TurPassBilagDataTable
    Dim taKunder As New dsReportDataTableAdapters.TurPassBilagTableAdapter
    ''' <summary>
    ''' The firm table and adapter are shared by all five pricing exports. Each call sets the
    ''' adapter's connection string from the current settings before filling.
    ''' </summary>
    Dim tblFirma As New dsReportData.FirmaDataTable
    Dim taFirma As New dsReportDataTableAdapters.FirmaTableAdapter

    ''' <summary>
    ''' Builds the km-price statement from rows the caller has already loaded into repData; this
    ''' method fetches only the firm record and the requester's TurPassBilag rows itself. It is the
    ''' only export that also passes the showPassengers setting to its report.
    ''' </summary>
    Public Sub XporterKmPrisRapport(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date, ByVal repData As dsReportData.KmPrisBilagViewDataTable)

        ' Get firm Data
        taFirma.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFirma.Fill(tblFirma)
        Firma = tblFirma.Rows(0)

        ' Get billing data
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(tblKunder, Rekv.RekvirentID, Start, Slut)

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.KmPrisBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        ' Inside the With block the leading dot refers to BilagR, and the parameter variables
        ' declared here are scoped to the block.
        With BilagR
            .DataSources.Add(New ReportDataSource("KmPrisBilagView", repData)) ' Name of DataSet must match name in rdlc

            Dim parmStartDato As ReportParameter = New ReportParameter("parmStartDato", Start.ToString("dd-MM-yyyy"))
            Dim parmSlutDato As ReportParameter = New ReportParameter("parmSlutDato", Slut.ToString("dd-MM-yyyy"))
            Dim parmRekvNavn As ReportParameter = New ReportParameter("parmRekvNavn", Rekv.RekvirentAdresse1)
            Dim parmRekvAdr1 As ReportParameter = New ReportParameter("parmRekvAdr1", Rekv.RekvirentAdresse2)
            Dim parmRekvAdr2 As ReportParameter = New ReportParameter("parmRekvAdr2", Rekv.RekvirentAdresse3)
            Dim parmRekvAdr3 As ReportParameter = New ReportParameter("parmRekvAdr3", Rekv.RekvirentPostNr & " " & Rekv.ByNavn)
            Dim parmFirmaNavn As ReportParameter = New ReportParameter("parmFirmaNavn", Firma.FirmaNavn)
            Dim parmFirmaAdr As ReportParameter = New ReportParameter("parmFirmaAdr", Firma.FirmaAdresse & " " & Firma.PostBy)
            Dim parmShowPris As ReportParameter = New ReportParameter("showPris", True.ToString)
            ' The user setting is passed as its Boolean text, "True" or "False", so the report
            ' sees the setting in force at export time.
            Dim parmShowPassengers As ReportParameter = New ReportParameter("showPassengers", My.Settings.ShowPassengers.ToString)
            ' This sends ten parameters, against nine in the passenger-price export, so the extra
            ' showPassengers entry must be declared in KmPrisBilag.rdlc.
            .SetParameters(New ReportParameter() {parmStartDato, parmSlutDato, parmRekvNavn, parmRekvAdr1, parmRekvAdr2, parmRekvAdr3, parmFirmaNavn, parmFirmaAdr, parmShowPris, parmShowPassengers})
        End With

        Dim bytes As Byte()
        ' Render is placed before the Try, so a rendering error is not handled by the catches
        ' below and reaches the caller.
        bytes = BilagR.Render("PDF")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            sf.Filter = "PDF |*.pdf"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            ' Only this branch handles IOException, for example when the chosen file is open in
            ' another program. It must stay above the general Exception catch, which would
            ' otherwise take it first.
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' Any other failure in the dialog or the write is shown with the method name as a
            ' prefix, so the message tells which export failed.
            MessageBox.Show("XporterKmPrisRapport: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Finally disposes the report whether the save succeeded, was cancelled or hit a
            ' caught exception.
            BilagR.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the km export, with a different rdlc, data source name and caller table type.
    ''' Instead of the showPris and showPassengers flags it passes the requester's SagsBehandler and
    ''' EANNummer values.
    ''' </summary>
    Public Sub XporterKontantPrisRapport(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date, ByVal repData As dsReportData.KontantPrisBilagViewDataTable)

        ' Get firm Data
        taFirma.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFirma.Fill(tblFirma)
        Firma = tblFirma.Rows(0)

        ' Get billing data
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(tblKunder, Rekv.RekvirentID, Start, Slut)

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.KontantTureBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        With BilagR
            .DataSources.Add(New ReportDataSource("KontantPrisBilag", repData)) ' Name of DataSet must match name in rdlc

            Dim parmStartDato As ReportParameter = New ReportParameter("parmStartDato", Start.ToString("dd-MM-yyyy"))
            Dim parmSlutDato As ReportParameter = New ReportParameter("parmSlutDato", Slut.ToString("dd-MM-yyyy"))
            Dim parmRekvNavn As ReportParameter = New ReportParameter("parmRekvNavn", Rekv.RekvirentAdresse1)
            Dim parmRekvAdr1 As ReportParameter = New ReportParameter("parmRekvAdr1", Rekv.RekvirentAdresse2)
            Dim parmRekvAdr2 As ReportParameter = New ReportParameter("parmRekvAdr2", Rekv.RekvirentAdresse3)
            Dim parmRekvAdr3 As ReportParameter = New ReportParameter("parmRekvAdr3", Rekv.RekvirentPostNr & " " & Rekv.ByNavn)
            Dim parmFirmaNavn As ReportParameter = New ReportParameter("parmFirmaNavn", Firma.FirmaNavn)
            Dim parmFirmaAdr As ReportParameter = New ReportParameter("parmFirmaAdr", Firma.FirmaAdresse & " " & Firma.PostBy)
            ' The dataset reads a DBNull in this column, as in the address columns, as an empty string.
            Dim parmRekvSagsbeh As ReportParameter = New ReportParameter("parmRekvSagsbeh", Rekv.SagsBehandler)
            Dim parmRekvEAN As ReportParameter = New ReportParameter("parmRekvEAN", Rekv.EANNummer)
            ' These ten names, including parmRekvSagsbeh and parmRekvEAN, must match the
            ' parameters declared in KontantTureBilag.rdlc; showPris is not sent to this report.
            .SetParameters(New ReportParameter() {parmStartDato, parmSlutDato, parmRekvNavn, parmRekvAdr1, parmRekvAdr2, parmRekvAdr3, parmFirmaNavn, parmFirmaAdr, parmRekvSagsbeh, parmRekvEAN})
        End With

        Dim bytes As Byte()
        ' As in the km export, a rendering failure occurs outside the Try and is not shown in a
        ' message box.
        bytes = BilagR.Render("PDF")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            sf.Filter = "PDF |*.pdf"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("XporterKontantPrisRapport: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            BilagR.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' FlexPrisBilag variant of the same flow. Its parameter set equals the cash export's, and only
    ''' the embedded rdlc, the data source name and the caller's table type differ.
    ''' </summary>
    Public Sub XporterFlexPrisRapport(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date, ByVal repData As dsReportData.FlexPrisBilagViewDataTable)

        ' Get firm Data
        taFirma.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFirma.Fill(tblFirma)
        Firma = tblFirma.Rows(0)

        ' Get billing data
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(tblKunder, Rekv.RekvirentID, Start, Slut)

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.FlexTureBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        With BilagR
            .DataSources.Add(New ReportDataSource("FlexPrisBilag", repData)) ' Name of DataSet must match name in rdlc

            Dim parmStartDato As ReportParameter = New ReportParameter("parmStartDato", Start.ToString("dd-MM-yyyy"))
            Dim parmSlutDato As ReportParameter = New ReportParameter("parmSlutDato", Slut.ToString("dd-MM-yyyy"))
            Dim parmRekvNavn As ReportParameter = New ReportParameter("parmRekvNavn", Rekv.RekvirentAdresse1)
            Dim parmRekvAdr1 As ReportParameter = New ReportParameter("parmRekvAdr1", Rekv.RekvirentAdresse2)
            Dim parmRekvAdr2 As ReportParameter = New ReportParameter("parmRekvAdr2", Rekv.RekvirentAdresse3)
            Dim parmRekvAdr3 As ReportParameter = New ReportParameter("parmRekvAdr3", Rekv.RekvirentPostNr & " " & Rekv.ByNavn)
            Dim parmFirmaNavn As ReportParameter = New ReportParameter("parmFirmaNavn", Firma.FirmaNavn)
            Dim parmFirmaAdr As ReportParameter = New ReportParameter("parmFirmaAdr", Firma.FirmaAdresse & " " & Firma.PostBy)
            Dim parmRekvSagsbeh As ReportParameter = New ReportParameter("parmRekvSagsbeh", Rekv.SagsBehandler)
            Dim parmRekvEAN As ReportParameter = New ReportParameter("parmRekvEAN", Rekv.EANNummer)
            ' FlexTureBilag.rdlc has to declare the same ten parameter names as the cash report,
            ' because the array is identical.
            .SetParameters(New ReportParameter() {parmStartDato, parmSlutDato, parmRekvNavn, parmRekvAdr1, parmRekvAdr2, parmRekvAdr3, parmFirmaNavn, parmFirmaAdr, parmRekvSagsbeh, parmRekvEAN})
        End With

        Dim bytes As Byte()
        bytes = BilagR.Render("PDF")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            sf.Filter = "PDF |*.pdf"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("XporterFlexPrisRapport: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            BilagR.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' TimePrisBilag variant of the same flow, sending the same ten parameters as the cash and flex
    ''' exports to TimePrisBilag.rdlc.
    ''' </summary>
    Public Sub XporterTimePrisRapport(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date, ByVal repData As dsReportData.TimePrisBilagViewDataTable)

        ' Get firm Data
        taFirma.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taFirma.Fill(tblFirma)
        Firma = tblFirma.Rows(0)

        ' Get billing data
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(tblKunder, Rekv.RekvirentID, Start, Slut)

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.TimePrisBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        With BilagR
            ' The data source name TimePrisBilag differs from the table type name
            ' TimePrisBilagView; only the name given here has to match the rdlc.
            .DataSources.Add(New ReportDataSource("TimePrisBilag", repData)) ' Name of DataSet must match name in rdlc

            Dim parmStartDato As ReportParameter = New ReportParameter("parmStartDato", Start.ToString("dd-MM-yyyy"))
            Dim parmSlutDato As ReportParameter = New ReportParameter("parmSlutDato", Slut.ToString("dd-MM-yyyy"))
            Dim parmRekvNavn As ReportParameter = New ReportParameter("parmRekvNavn", Rekv.RekvirentAdresse1)
            Dim parmRekvAdr1 As ReportParameter = New ReportParameter("parmRekvAdr1", Rekv.RekvirentAdresse2)
            Dim parmRekvAdr2 As ReportParameter = New ReportParameter("parmRekvAdr2", Rekv.RekvirentAdresse3)
            Dim parmRekvAdr3 As ReportParameter = New ReportParameter("parmRekvAdr3", Rekv.RekvirentPostNr & " " & Rekv.ByNavn)
            Dim parmFirmaNavn As ReportParameter = New ReportParameter("parmFirmaNavn", Firma.FirmaNavn)
            Dim parmFirmaAdr As ReportParameter = New ReportParameter("parmFirmaAdr", Firma.FirmaAdresse & " " & Firma.PostBy)
            Dim parmRekvSagsbeh As ReportParameter = New ReportParameter("parmRekvSagsbeh", Rekv.SagsBehandler)
            Dim parmRekvEAN As ReportParameter = New ReportParameter("parmRekvEAN", Rekv.EANNummer)
            .SetParameters(New ReportParameter() {parmStartDato, parmSlutDato, parmRekvNavn, parmRekvAdr1, parmRekvAdr2, parmRekvAdr3, parmFirmaNavn, parmFirmaAdr, parmRekvSagsbeh, parmRekvEAN})
        End With

        Dim bytes As Byte()
        bytes = BilagR.Render("PDF")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            sf.Filter = "PDF |*.pdf"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("XporterTimePrisRapport: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            BilagR.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Both list exports below share these two fields: each fills D for the given requester and
    ''' period and binds it as PeriodeTureBilag.
    ''' </summary>
    Dim D As New dsRekvirentTurePeriode.PeriodeTureBilagDataTable
    Dim taD As New dsRekvirentTurePeriodeTableAdapters.PeriodeTureBilagTableAdapter

    ''' <summary>
    ''' Renders the PeriodeTureBilag report to PDF with no firm lookup and no SetParameters call, so
    ''' every parameter the rdlc declares must be able to render with its default.
    ''' </summary>
    Public Sub XporterListeMedPassagerer(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date)

        taD.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.PeriodeTureBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        ' Here the table is filled after the report object is created. The order does not matter,
        ' because the bound table is read only when Render processes the report.
        taD.Fill(D, Rekv.RekvirentID, Start, Slut)
        BilagR.DataSources.Add(New ReportDataSource("PeriodeTureBilag", D)) ' Name of DataSet must match name in rdlc

        Dim bytes As Byte()
        ' A rendering failure here is likewise outside the Try and reaches the caller.
        bytes = BilagR.Render("PDF")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            sf.Filter = "PDF |*.pdf"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".pdf"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("XporterListeMedPassagerer: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            BilagR.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Same query and rdlc as the PDF list, rendered with the Excel renderer instead. Only the
    ''' format name, dialog filter, file extension and error prefix differ.
    ''' </summary>
    Public Sub XporterListeMedPassagererExcel(ByVal Rekv As dsRekvirent.RekvirentRow, ByVal Start As Date, ByVal Slut As Date)

        taD.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Dim BilagR As LocalReport = New LocalReport()
        BilagR.ReportEmbeddedResource = "calvaNex.PeriodeTureBilag.rdlc"
        BilagR.DisplayName = "Periodeopgørelse " & Rekv.RekvirentNavn & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy")
        taD.Fill(D, Rekv.RekvirentID, Start, Slut)
        BilagR.DataSources.Add(New ReportDataSource("PeriodeTureBilag", D)) ' Name of DataSet must match name in rdlc

        Dim bytes As Byte()
        ' LocalReport's "Excel" format produces the older binary workbook, which is why the dialog
        ' filter and the suggested name both use .xls.
        bytes = BilagR.Render("Excel")
        Try
            Dim sf As SaveFileDialog = New SaveFileDialog()
            ' The filter and the extension in the suggested file name must agree, or the dialog
            ' would offer a name that does not match the listed file type.
            sf.Filter = "Excel |*.xls"
            sf.Title = "Gem opgørelse som"
            sf.FileName = "Periodeopgørelse " & Rekv.RekvirentNavn.Replace("/", "-").Replace("\", "-") & " " & Start.ToString("dd-MM-yyyy") & " - " & Slut.ToString("dd-MM-yyyy") & ".xls"

            If sf.ShowDialog() = DialogResult.OK Then
                Using sstrm As Stream = New FileStream(sf.FileName, FileMode.Create)
                    sstrm.Write(bytes, 0, bytes.Length)
                    sstrm.Close()
                End Using
            End If

            bytes = Nothing
        Catch ioex As IOException
            MessageBox.Show("Kan ikke overskrive dokumentet - det er åbent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("XporterListeMedPassagererExcel: " & ex.Message, My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Finally
            ' Disposing here also covers a cancelled dialog, where no file is written.
            BilagR.Dispose()
        End Try
    End Sub
End Module
