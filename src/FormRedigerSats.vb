''' <summary>
''' Dialog for editing one rate row's start date and amount, which the caller must set in Sats, with
''' the earliest allowed date in minDato, before showing it. On save it checks the date, then that
''' the amount is numeric, writes both back to the row and returns OK. Cancel returns Cancel and
''' leaves the row unchanged.
''' </summary>
Public Class FormRedigerSats

    Public Sats As dsSatser.SatserRow
    Public minDato As Date

    Private Sub FormRedigerSats_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DateTimePickerFra.Value = Sats.Fra
        Me.TextBoxBelob.Text = Sats.Sats.ToString
        Label3.Text = "(Tidligst " + minDato.ToString("dd-MM-yyyy") + ")"
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' A positive day count means minDato is later than the chosen date, e.g. chosen 01-03 and
        ' minDato 05-03 gives 4, so the date is rejected, reset to minDato and the dialog stays
        ' open.
        If DateDiff(DateInterval.Day, Me.DateTimePickerFra.Value, minDato) > 0 Then
            MessageBox.Show("Gældende fra kan tidligst være " + minDato.ToString("dd-MM-yyyy") + ".", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DateTimePickerFra.Value = minDato
        ElseIf IsNumeric(Me.TextBoxBelob.Text) = False Then
            MessageBox.Show("Sats skal være et tal.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The row is changed only after both checks pass.
            Me.Sats.Fra = Me.DateTimePickerFra.Value
            Me.Sats.Sats = CDec(Me.TextBoxBelob.Text)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
