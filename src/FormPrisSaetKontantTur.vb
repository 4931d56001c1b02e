' Loads one trip row by the caller-set KoreTurID and lets the user set a cash price on it, but
' only when the trip has a requester whose price code is 1; otherwise the dialog closes as Cancel.
' On save, a master trip with a Dato gets its value from Locking.LockFare, which is used to reload
' a row before pricing. The table adapter then writes the change back.
Imports calvaNex.rdSettings

Public Class FormPrisSaetKontantTur
    Public KoreTurID As Long
    Public Dato As Date
    Private Tur As dsPrisSaetKontantTur.KorePlanRow
    Private p As Long

    Private Sub FormPrisSaetKontantTur_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KorePlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KorePlanTableAdapter.Fill(DsPrisSaetKontantTur.KorePlan, KoreTurID)

        ' Only the first row returned is used; with no row the dialog closes as Cancel and shows
        ' no message.
        If DsPrisSaetKontantTur.KorePlan.Rows.Count > 0 Then
            Tur = DsPrisSaetKontantTur.KorePlan.Rows(0)
            If (Tur.IsRekvirentIdentNull) Then
                MessageBox.Show("Der er ikke sat rekvirent på turen.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                DialogResult = Windows.Forms.DialogResult.Cancel
                Close()
                Exit Sub
            End If
            Dim Pk As Integer? = KorePlanTableAdapter.getPriskode(Tur.RekvirentIdent)
            ' A null price code becomes 0 through GetValueOrDefault, so only a code of exactly 1
            ' lets the dialog continue.
            If (Pk.GetValueOrDefault <> 1) Then
                MessageBox.Show("Rekvirenten afregnes ikke kontant.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                DialogResult = Windows.Forms.DialogResult.Cancel
                Close()
                Exit Sub
            End If

        Else
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
            Exit Sub
        End If

        PrisTextBox.Text = Tur.Pris.ToString("#0.00")

        If (Tur.IsMasterKoreTurIdentNull) Then
            If Dato = Nothing Then
                Label1.Text = "Mastertur"
            Else
                Label1.Text = "Masterplanlagt " & Dato.ToString("dd-MM-yyyy")
            End If

        Else
            Label1.Text = "Endelig planlagt " & Tur.Dato.ToString("dd-MM-yyyy")
        End If


    End Sub

    Private Sub ButtonGem_Click(sender As Object, e As EventArgs) Handles ButtonGem.Click
        ' OrElse keeps CDec from running on non-numeric text, so "-5" is refused and "0" is
        ' accepted.
        If (Not IsNumeric(PrisTextBox.Text) OrElse CDec(PrisTextBox.Text) < 0) Then
            MessageBox.Show("Beløbet skal være tal større end eller lig med 0.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            PrisTextBox.Focus()
            Exit Sub
        End If
        If (Tur.IsMasterKoreTurIdentNull) Then
            'mastertur
            If Dato = Nothing Then
                Tur.Pris = CDec(PrisTextBox.Text)
            Else
                p = Locking.LockFare(KoreTurID, Dato)
                KorePlanTableAdapter.Fill(DsPrisSaetKontantTur.KorePlan, p)
                If DsPrisSaetKontantTur.KorePlan.Rows.Count > 0 Then
                    Tur = DsPrisSaetKontantTur.KorePlan.Rows(0)
                    Tur.Pris = CDec(PrisTextBox.Text)
                End If
            End If
        Else
            Tur.Pris = CDec(PrisTextBox.Text)
        End If

        ' Validate and EndEdit push pending bound-control edits into the table before Update
        ' writes the changed rows.
        Validate()
        KorePlanBindingSource.EndEdit()
        KorePlanTableAdapter.Update(DsPrisSaetKontantTur.KorePlan)

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub ButtonFortryd_Click(sender As Object, e As EventArgs) Handles ButtonFortryd.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub PrisTextBox_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PrisTextBox.KeyPress
        ' Keystrokes other than digits, backspace (8), comma (44), period (46) and codes 35 and 36
        ' are discarded. Pasted text is not filtered, which is why the save handler re-checks it.
        If Not (IsNumeric(e.KeyChar)) And Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 36 _
            And Asc(e.KeyChar) <> 35 And Asc(e.KeyChar) <> 44 _
            And Asc(e.KeyChar) <> 46 Then
            e.Handled = True
        End If
    End Sub
End Class
