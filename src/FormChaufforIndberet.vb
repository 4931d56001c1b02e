''' <summary>
''' Dialog in which a driver reports a driven trip: times, places, km, cash, flex, hours and
''' cancellation for the trip, and status and price for its passengers. Returns OK after saving.
''' </summary>
Public Class FormChaufforIndberet
    Public VognType As Integer
    ''' <summary>
    ''' Set by the caller before the dialog opens. Load may swap it for the ID of the day's locked
    ''' copy, and every later fill and save then uses that ID.
    ''' </summary>
    Public KoreturID As Long
    ''' <summary>
    ''' Must be set before saving: its FastTimeSats, or 0 when null, is passed to Indberet.
    ''' </summary>
    Public currChauffor As dsChauffor.ChaufforRow
    Public Vogn As Integer
    Public Chauffor As Integer
    ''' <summary>
    ''' Used only to lock a week-plan trip to this day in Load.
    ''' </summary>
    Public Dato As Date
    Private Tur As dsKoreTurEdit.KoreTurRow

    Private Sub FormChaufforIndberet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        KoreTurTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KoreTurRekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        PassagerTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        KoreTurTableAdapter.Fill(DsKoreTurEdit.KoreTur, KoreturID)
        ' Assumes the Fill finds the trip; an unknown ID makes Rows(0) throw.
        Tur = DsKoreTurEdit.KoreTur.Rows(0)
        ' A trip of the week plan is reported on its locked copy for the day.
        If Tur.IsDatoNull Then
            KoreturID = LockFare(KoreturID, Dato)
            ' Refilled so that Tur, and the passengers loaded below, belong to the locked day copy
            ' rather than the plan row.
            KoreTurTableAdapter.Fill(DsKoreTurEdit.KoreTur, KoreturID)
            Tur = DsKoreTurEdit.KoreTur.Rows(0)
        End If
        PassagerTableAdapter.Fill(DsKoreTurEdit.Passager, KoreturID)
        If Not Tur.IsRekvirentIdentNull Then
            KoreTurRekvirentTableAdapter.Fill(DsKoreTurEdit.KoreTurRekvirent, Tur.RekvirentIdent)
            If Not Tur.KoreTurRekvirentRow Is Nothing Then LabelRekvirent.Text = Tur.KoreTurRekvirentRow.RekvirentNavn
        End If
        ' A null status counts as not cancelled.
        CheckBoxAflyst.Checked = Not Tur.IsStatusNull AndAlso Tur.Status
        ' A null from any of these getters shows as 0.00.
        TextBoxKm.Text = KoreTurTableAdapter.getKm(KoreturID).GetValueOrDefault.ToString("0.00")
        TextBoxKontant.Text = KoreTurTableAdapter.getKontant(KoreturID).GetValueOrDefault.ToString("0.00")
        TextBoxFlex.Text = KoreTurTableAdapter.getFlex(KoreturID).GetValueOrDefault.ToString("0.00")
        TextBoxTimer.Text = KoreTurTableAdapter.getTimer(KoreturID).GetValueOrDefault.ToString("0.00")
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        For Each tb As TextBox In New TextBox() {TextBoxKm, TextBoxKontant, TextBoxFlex, TextBoxTimer}
            ' An empty box counts as zero.
            If tb.Text = String.Empty Then tb.Text = "0,00"
            If Not IsNumeric(tb.Text) Then
                MessageBox.Show("Angiv beløb og timer som tal - evt. 0.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
                tb.Focus()
                Exit Sub
            End If
        Next
        ' Pushes pending bound edits into the rows before the status, driver and car are set and
        ' both Updates write them.
        KoreTurBindingSource.EndEdit()
        PassagerBindingSource.EndEdit()
        Tur.Status = CheckBoxAflyst.Checked
        Tur.Chauffor = Chauffor
        Tur.Vogn = Vogn
        KoreTurTableAdapter.Update(DsKoreTurEdit.KoreTur)
        PassagerTableAdapter.Update(DsKoreTurEdit.Passager)
        ' Runs after both Updates. The CDec conversions rely on the IsNumeric check above.
        KoreTurTableAdapter.Indberet(If(currChauffor.IsFastTimeSatsNull, 0, currChauffor.FastTimeSats), CDec(TextBoxKm.Text), CDec(TextBoxKontant.Text), CDec(TextBoxFlex.Text), CDec(TextBoxTimer.Text), KoreturID)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
