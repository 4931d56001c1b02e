' Manages one customer's transport from the customer card. The handlers cover deleting a customer,
' editing the passenger weekly plan, and a day-by-day calendar of planned trips that can be edited
' or given a status. Selection handlers set Pass and Transport, and the buttons read those fields,
' so a button does nothing until a row is selected. Each status change on a calendar row follows
' the same order: lock the passenger and the fare for that date, apply the status, link the
' passenger to the fare, recalculate the fare, then rebuild the calendar with fillKalender and
' reselect the row. The customer list is narrowed by a row filter that setFilter builds from a
' text box and a check box.
Option Compare Text

Imports System.Globalization

Partial Public Class formKundeKort
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saved before a passenger dialog opens, so that after the plan is refilled the binding
    ''' position can be moved back to that passenger by ID.
    ''' </summary>
    Public Shared currPassagerID As Long
    Public Shared currKundeID As Long

    ''' <summary>
    ''' Deletion is refused while the customer has locked trips. If master plan trips exist, the
    ''' user must confirm that they are deleted too; otherwise a plain confirmation is shown. After
    ''' a deletion the customer list is refilled with the same RekvirentID rule used for both
    ''' branches.
    ''' </summary>
    Private Sub btnSletKunde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSletKunde.Click
        If Not Kunde Is Nothing Then
            Dim miCount As Integer = KunderTableAdapter.antalLaasteTure(Kunde.KundeID)
            If miCount > 0 Then
                MessageBox.Show("Kunden har planlagte ture - kan ikke slettes.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                miCount = KunderTableAdapter.antalMasterTure(CType(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value, Long))
                If miCount > 0 Then
                    If MessageBox.Show("Kunden har ture i Masterplanen." + vbCr + vbLf + "De slettes også." + vbCr + vbLf + "Vil du slette kunden alligevel?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        ' Master plan trips are removed before the customer row, as the warning
                        ' message tells the user.
                        KunderTableAdapter.sletMasterPlan(Kunde.KundeID)
                        KunderTableAdapter.sletKunde(Kunde.KundeID)
                        ' A RekvirentID of 0 loads every customer. Any other value loads only that
                        ' requisitioner's customers as of today.
                        If My.Settings.RekvirentID = 0 Then
                            KunderTableAdapter.Fill(DsKundeKort.Kunder)
                        Else
                            KunderTableAdapter.FillByRekvirent(DsKundeKort.Kunder, My.Settings.RekvirentID, Today)
                        End If
                    End If
                Else
                    If MessageBox.Show("Vil du slette kunden?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        KunderTableAdapter.sletKunde(Kunde.KundeID)
                        If My.Settings.RekvirentID = 0 Then
                            KunderTableAdapter.Fill(DsKundeKort.Kunder)
                        Else
                            KunderTableAdapter.FillByRekvirent(DsKundeKort.Kunder, My.Settings.RekvirentID, Today)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' CellFormatting fires for every cell, so testing only column 0 styles each row once per
    ''' formatting pass. Rows for inactive customers, or with no master trips, are greyed.
    ''' </summary>
    Private Sub KunderDataGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles KunderDataGridView.CellFormatting
        If e.ColumnIndex = 0 Then
            Try
                If CType(KunderDataGridView.Rows(e.RowIndex).Cells("Aktiv1").Value, Boolean) = False OrElse CType(KunderDataGridView.Rows(e.RowIndex).Cells("MasterTure").Value, Integer) <= 0 Then
                    KunderDataGridView.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGray
                    KunderDataGridView.Rows(e.RowIndex).DefaultCellStyle.SelectionBackColor = Color.Gray
                End If
            Catch ex As Exception
                ' CType throws when a cell holds DBNull or a value that cannot be converted, and
                ' such a row is then marked red instead of greyed.
                KunderDataGridView.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Red
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Pass becomes Nothing when nothing is selected, which makes the weekly-plan buttons do
    ''' nothing.
    ''' </summary>
    Private Sub KundeUgePlanDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles KundeUgePlanDataGridView.SelectionChanged
        If KundeUgePlanDataGridView.SelectedRows.Count > 0 Then
            Pass = DsKundeKort.KundeUgePlan.FindByPassagerID(KundeUgePlanDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn19").Value)
        Else
            Pass = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Handles both the button and a double-click on the grid. After OK, the fare is recalculated
    ''' only when the passenger is attached to a trip (KoreTurIdent &gt; 0). Fill replaces the rows,
    ''' so the position is found again by PassagerID rather than kept from before.
    ''' </summary>
    Private Sub ButtonRedigerTransport_Click(sender As Object, e As EventArgs) Handles ButtonRedigerTransport.Click, KundeUgePlanDataGridView.DoubleClick
        If Not Pass Is Nothing Then
            currPassagerID = Pass.PassagerID
            Dim f As New FormUgeplanEditpassager
            f.passagerID = currPassagerID
            f.AutoType = Pass.AutoType
            f.editMode = "EDT"
            If f.ShowDialog() = DialogResult.OK Then
                If Pass.KoreTurIdent > 0 Then
                    Locking.recalcFare(Pass.KoreTurIdent)
                End If
                KundeUgePlanTableAdapter.Fill(DsKundeKort.KundeUgePlan, Kunde.KundeID)
                KundeUgePlanBindingSource.Position = KundeUgePlanBindingSource.Find("PassagerID", currPassagerID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' No ID is assigned here before the refill, so the position moves to whatever passenger ID
    ''' currPassagerID holds at that moment.
    ''' </summary>
    Private Sub ButtonNyTransport_Click(sender As Object, e As EventArgs) Handles ButtonNyTransport.Click
        If Not Kunde Is Nothing Then
            Dim f As New FormPassagerNyUgeplan
            f.KundeID = Kunde.KundeID
            If f.ShowDialog() = DialogResult.OK Then
                KundeUgePlanTableAdapter.Fill(DsKundeKort.KundeUgePlan, Kunde.KundeID)
                KundeUgePlanBindingSource.Position = KundeUgePlanBindingSource.Find("PassagerID", currPassagerID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The plan is deleted with today as the date, and the grid is reloaded only when the call
    ''' reports more than zero affected rows.
    ''' </summary>
    Private Sub ButtonSletTransport_Click(sender As Object, e As EventArgs) Handles ButtonSletTransport.Click
        If Not Pass Is Nothing Then
            currPassagerID = Pass.PassagerID
            If MessageBox.Show("Vil du slette passageren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                If UgePlan.sletPassagerUgeplan(Pass.PassagerID, Today) > 0 Then
                    KundeUgePlanTableAdapter.Fill(DsKundeKort.KundeUgePlan, Kunde.KundeID)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' A customer must be selected. The weekly plan is reloaded after OK because the pricing dialog
    ''' may change what it shows.
    ''' </summary>
    Private Sub ButtonPrisSatning_Click(sender As Object, e As EventArgs) Handles ButtonPrisSatning.Click
        If Kunde Is Nothing Then Exit Sub
        Dim f As New FormKundeKortPrisSatning
        f.KundeID = Kunde.KundeID
        If f.ShowDialog() = DialogResult.OK Then
            KundeUgePlanTableAdapter.Fill(DsKundeKort.KundeUgePlan, Kunde.KundeID)
        End If
    End Sub

    ''' <summary>
    ''' Builds the calendar for KalenderFra through KalenderTil inclusive, filling one day at a
    ''' time. Days before the customer's start date are skipped, and so are days after the end date
    ''' when one is given. Each filled day passes the date, the customer, a week-parity code and the
    ''' weekday number.
    ''' </summary>
    Private Sub fillKalender(KundeIdent As Long)
        Cursor = Cursors.WaitCursor
        KalenderStartDato = KalenderFra.Value
        KalenderSlutDato = KalenderTil.Value

        DsKundeKort.PlanlagtTransport.Clear()
        ' Each Fill must append that day's rows to the earlier days' rows, so the table is cleared
        ' once by hand and automatic clearing is turned off.
        PlanlagtTransportTableAdapter.ClearBeforeFill = False

        Dim vUge As Integer
        Dim vCount As Integer = 0
        ' KalenderStartDato is the loop cursor. After the loop it stands one day past
        ' KalenderSlutDato, not at the range start.
        While DateDiff(DateInterval.Day, KalenderStartDato, KalenderSlutDato) >= 0
            ' StartdatoLabel1 must hold a parsable date, or CDate throws.
            If DateDiff(DateInterval.Day, CDate(StartdatoLabel1.Text), KalenderStartDato) >= 0 Then
                ' The empty Then branch skips days after a non-empty end date. An empty end date
                ' means the plan has no end.
                If SlutdatoLabel1.Text <> String.Empty AndAlso DateDiff(DateInterval.Day, KalenderStartDato, CDate(SlutdatoLabel1.Text)) < 0 Then
                Else
                    ' The week number modulo 2 gives 0 or 1, and adding 2 yields 2 or 3. For
                    ' example, week 7 gives 1, then 3; week 8 gives 0, then 2.
                    vUge = (DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(KalenderStartDato, CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday)) Mod 2
                    vUge += 2
                    ' With Sunday as the first day, Weekday returns 1 for Sunday through 7 for
                    ' Saturday, so a Wednesday passes 4.
                    PlanlagtTransportTableAdapter.Fill(DsKundeKort.PlanlagtTransport, KalenderStartDato, KundeIdent, vUge, Weekday(KalenderStartDato, FirstDayOfWeek.Sunday))
                End If
            End If
            KalenderStartDato = KalenderStartDato.AddDays(1)
        End While
        For Each t As dsKundeKort.PlanlagtTransportRow In DsKundeKort.PlanlagtTransport
            ' Both calls use FirstDayOfWeek.System, so the number and the name refer to the same
            ' day under the system setting.
            t.Ugedag = WeekdayName(Weekday(t.Dato1, FirstDayOfWeek.System), False, FirstDayOfWeek.System)
        Next
        Cursor = Cursors.Default
    End Sub

    Private Sub PlanlagtTransportDataGridView_SelectionChanged(sender As Object, e As EventArgs) Handles PlanlagtTransportDataGridView.SelectionChanged
        If PlanlagtTransportDataGridView.SelectedRows.Count > 0 Then
            ' PlanlagtTransport's key is the date plus the passenger ID, both read from hidden
            ' grid columns.
            Transport = DsKundeKort.PlanlagtTransport.FindByDato1PassagerID(PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn35").Value)
        Else
            Transport = Nothing
        End If
    End Sub
    ''' <summary>
    ''' The row index is saved before the dialog so that the same position can be reselected after
    ''' the calendar is rebuilt. This assumes the rebuilt grid still has a row at that index.
    ''' </summary>
    Private Sub ButtonRediger_Click(sender As Object, e As EventArgs) Handles PlanlagtTransportDataGridView.DoubleClick, ButtonRediger.Click
        If Not Transport Is Nothing Then
            Dim f As New FormRedigerPassager
            f.PassagerID = Transport.PassagerID
            f.Dato = Transport.Dato1

            Dim vRecord As Integer = PlanlagtTransportDataGridView.CurrentRow.Index
            If f.ShowDialog() = DialogResult.OK Then
                ' The fare is locked by trip ID and a dd-MM-yyyy date string. The field t then
                ' holds the result for the recalculation and the note.
                t = Locking.LockFare(Transport.KoreTurIdent, Transport.Dato1.ToString("dd-MM-yyyy"))
                Locking.recalcFare(t)
                PushExpoNotes.PushNote(t, 0, Transport.Dato1.ToString("dd-MM-yyyy"), "Ændret tur", "")

                fillKalender(Kunde.KundeID)
                PlanlagtTransportDataGridView.ClearSelection()
                PlanlagtTransportDataGridView.Rows(vRecord).Selected = True
            End If
            vRecord = 0
        End If
    End Sub
    ''' <summary>
    ''' Every selected row is processed. Inside the loop, t is the grid row, so Me.t is needed to
    ''' reach the form's field. The calendar is rebuilt for the customer selected in the customer
    ''' grid.
    ''' </summary>
    Private Sub ButtonKoert_Click(sender As Object, e As EventArgs) Handles ButtonKoert.Click
        If PlanlagtTransportDataGridView.SelectedRows.Count = 0 Then Exit Sub
        If MessageBox.Show("Skal de markerede ture køres alligevel ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' This is the index of the first entry in SelectedRows, and that row is the one
            ' reselected afterwards.
            Dim vRecord As Integer = PlanlagtTransportDataGridView.SelectedRows(0).Index
            For Each t As DataGridViewRow In PlanlagtTransportDataGridView.SelectedRows
                p = Locking.LockPassenger(t.Cells("DataGridViewTextBoxColumn35").Value, t.Cells("DataGridViewTextBoxColumn37").Value)
                Me.t = Locking.LockFare(t.Cells("DataGridViewTextBoxColumn36").Value, t.Cells("DataGridViewTextBoxColumn37").Value)

                ' Column 35 holds the passenger ID, column 36 the trip ID and column 37 the date,
                ' and all three locking calls are keyed on the same date.
                Passager.koertPassager(p, t.Cells("DataGridViewTextBoxColumn37").Value)
                Locking.Passenger2Fare(p, Me.t)
                Locking.recalcFare(Me.t)
                PushExpoNotes.PushNote(Me.t, 0, t.Cells("DataGridViewTextBoxColumn37").Value, "Annulleret aflysning", "")
            Next
            fillKalender(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
            PlanlagtTransportDataGridView.ClearSelection()
            PlanlagtTransportDataGridView.Rows(vRecord).Selected = True
            vRecord = 0
        End If
    End Sub

    ''' <summary>
    ''' Follows the same lock, status, link, recalculate and note sequence as ButtonKoert_Click,
    ''' with a cancellation status and its own note text.
    ''' </summary>
    Private Sub ButtonAflyst_Click(sender As Object, e As EventArgs) Handles ButtonAflyst.Click
        If PlanlagtTransportDataGridView.SelectedRows.Count = 0 Then Exit Sub
        If MessageBox.Show("Vil du aflyse de markerede ture ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Dim vRecord As Integer = PlanlagtTransportDataGridView.SelectedRows(0).Index
            For Each t As DataGridViewRow In PlanlagtTransportDataGridView.SelectedRows
                p = Locking.LockPassenger(t.Cells("DataGridViewTextBoxColumn35").Value, t.Cells("DataGridViewTextBoxColumn37").Value)
                Me.t = Locking.LockFare(t.Cells("DataGridViewTextBoxColumn36").Value, t.Cells("DataGridViewTextBoxColumn37").Value)

                Passager.aflysPassager(p, t.Cells("DataGridViewTextBoxColumn37").Value)
                Locking.Passenger2Fare(p, Me.t)
                Locking.recalcFare(Me.t)
                PushExpoNotes.PushNote(Me.t, 0, t.Cells("DataGridViewTextBoxColumn37").Value, "Aflyst passagér", "")
            Next
            fillKalender(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
            PlanlagtTransportDataGridView.ClearSelection()
            PlanlagtTransportDataGridView.Rows(vRecord).Selected = True
            vRecord = 0
        End If
    End Sub

    ''' <summary>
    ''' Only the first selected row is processed even when several rows are selected, and no note is
    ''' pushed.
    ''' </summary>
    Private Sub ButtonUdeblevet_Click(sender As Object, e As EventArgs) Handles ButtonUdeblevet.Click
        If PlanlagtTransportDataGridView.SelectedRows.Count > 0 Then
            If MessageBox.Show("Er passagereren udeblevet ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim vRecord As Integer = PlanlagtTransportDataGridView.SelectedRows(0).Index
                Me.p = Locking.LockPassenger(PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn35").Value, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)
                t = Locking.LockFare(PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn36").Value, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)

                Passager.udeblivPassager(p, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)
                Locking.Passenger2Fare(Me.p, t)
                Locking.recalcFare(t)
                fillKalender(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
                PlanlagtTransportDataGridView.ClearSelection()
                PlanlagtTransportDataGridView.Rows(vRecord).Selected = True
                vRecord = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same single-row sequence as ButtonUdeblevet_Click, with the futile-run status.
    ''' </summary>
    Private Sub ButtonForgaeves_Click(sender As Object, e As EventArgs) Handles ButtonForgaeves.Click
        If PlanlagtTransportDataGridView.SelectedRows.Count > 0 Then
            If MessageBox.Show("Er der kørt forgæves efter passagereren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim vRecord As Integer = PlanlagtTransportDataGridView.SelectedRows(0).Index
                Me.p = Locking.LockPassenger(PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn35").Value, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)
                Me.t = Locking.LockFare(PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn36").Value, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)

                Passager.forgaevesPassager(p, PlanlagtTransportDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn37").Value)
                Locking.Passenger2Fare(Me.p, Me.t)
                Locking.recalcFare(Me.t)
                fillKalender(KunderDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn16").Value)
                PlanlagtTransportDataGridView.ClearSelection()
                PlanlagtTransportDataGridView.Rows(vRecord).Selected = True
                vRecord = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' The calendar is built only on request and only when a customer is selected.
    ''' </summary>
    Private Sub ButtonIndlaesKalender_Click(sender As Object, e As EventArgs) Handles ButtonIndlaesKalender.Click
        If Not Kunde Is Nothing Then
            fillKalender(Kunde.KundeID)
        End If
    End Sub

    ''' <summary>
    ''' Every clause ends in " AND ", which is five characters, so the final five are cut off. If no
    ''' clause was added, the filter is cleared. For example, the text "Ol" with the box checked
    ''' gives KundeNavn LIKE '*Ol*'.
    ''' </summary>
    Private Sub setFilter()
        Filter = String.Empty
        ' Single quotes are doubled first so the value cannot end the string literal. EscapeLike
        ' then makes wildcard and bracket characters match literally.
        If TextBoxKundeFilter.Text.Length > 0 Then Filter &= "KundeNavn LIKE '*" & EscapeLike(TextBoxKundeFilter.Text.Replace("'", "''")) & "*' AND "
        If Not CheckBox1.Checked Then
            ' With the box unchecked, only active customers that have master or calendar trips are
            ' shown.
            Filter &= "Aktiv1 = True AND (MasterTure > 0 OR KalenderTure > 0) AND "
        End If

        If Filter.Length > 5 Then
            BindingSource1.Filter = Filter.Substring(0, Filter.Length - 5)
        Else
            BindingSource1.Filter = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Wraps *, %, [ and ] in brackets so a DataColumn LIKE expression treats them as literal
    ''' characters. For example, "a*b" becomes "a[*]b" and "[" becomes "[[]".
    ''' </summary>
    Private Function EscapeLike(value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In value
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Typing and toggling the check box both rebuild the whole filter, so the two conditions
    ''' always stay combined.
    ''' </summary>
    Private Sub TextBoxKundeFilter_TextChanged(sender As Object, e As EventArgs) Handles TextBoxKundeFilter.TextChanged, CheckBox1.CheckedChanged
        setFilter()
    End Sub
End Class
