' Customer edit dialog that creates a new customer row or edits an existing one, depending on
' KundeID. Load points every table adapter at the shared connection string, fills the lookup
' tables, then copies the row's nullable fields into the checkbox and date pickers. Saving
' validates the row, copies the picker dates back, and writes the row. When an end date is set,
' saving also deletes the customer's later passenger entries. It then passes the ID back to
' formKundeKort and closes with OK. KundeID must be set before the form loads.
Option Strict Off
Option Explicit On

Public Class FormKundeKortEdit

    ''' <summary>
    ''' Zero means create a new customer; any other value is loaded by Fill in Load.
    ''' </summary>
    Public KundeID As Long
    Private Kunde As dsKundeKortEdit.KunderRow
    Private taClearPassager As New dsKundeKortEditTableAdapters.ClearPassagerTableAdapter
    Private tblClearPassager As New dsKundeKortEdit.ClearPassagerDataTable

    Private Sub FormKundeKortEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connection strings must be set before any Fill below, which opens the connections.
        RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KommunerTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        PostNrTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KunderTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KundeTypeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taClearPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        KundeTypeTableAdapter.Fill(DsKundeKortEdit.KundeType)
        RekvirentTableAdapter.Fill(DsKundeKortEdit.Rekvirent)
        KommunerTableAdapter.Fill(DsKundeKortEdit.Kommuner)
        PostNrTableAdapter.Fill(DsKundeKortEdit.PostNr)

        If KundeID = 0 Then
            Me.Text = "Opret ny kunde"
            Kunde = DsKundeKortEdit.Kunder.NewKunderRow

            ' Default start is yesterday: opened on the 10th, StartDato becomes the 9th.
            Kunde.StartDato = Today.AddDays(-1)
            Kunde.Opdeling = 0
            Kunde.KommuneNr = String.Empty

            ' Adding the new row to the table lets the later Update insert it.
            DsKundeKortEdit.Kunder.AddKunderRow(Kunde)
        Else
            Me.Text = "Redigér kunde"

            KunderTableAdapter.Fill(DsKundeKortEdit.Kunder, KundeID)
            ' Assumes the Fill by KundeID returned a row; an empty result throws here.
            Kunde = DsKundeKortEdit.Kunder.Rows.Item(0)
        End If

        If Kunde.IsKommuneNrNull Then
            CheckBoxKommune.Checked = False
            KommuneNrComboBox.Enabled = False
        Else
            CheckBoxKommune.Checked = True
        End If

        ' A null start date leaves the picker at its default value.
        If Not Kunde.IsStartDatoNull Then StartDatoDateTimePicker.Value = Kunde.StartDato
        If Not Kunde.IsSlutDatoNull Then
            SlutDatoDateTimePicker.Value = Kunde.SlutDato
            SlutDatoDateTimePicker.Checked = True
        End If

        If Kunde.IsFodselsDagNull Then
            FodselsDagDateTimePicker.Checked = False 'Filler ikke ud med dags dato
        Else
            FodselsDagDateTimePicker.Value = Kunde.FodselsDag
            FodselsDagDateTimePicker.Checked = True
        End If

        ' The postal-town label is shown only when a postal code is stored.
        LabelPostBy.Visible = Not Kunde.IsKundePostNrNull

    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        If String.IsNullOrEmpty(Kunde.KundeNavn) Then
            MessageBox.Show("Kundenavn skal angives", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            KundeNavnTextBox.Focus()
        ElseIf Kunde.IsRekvirentIdentNull OrElse Kunde.RekvirentIdent = 0 Then
            MessageBox.Show("Rekvirent skal angives", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            RekvirentIdentComboBox.Focus()
        Else

            If FodselsDagDateTimePicker.Checked Then
                ' Taking .Date drops the time of day.
                Kunde.FodselsDag = FodselsDagDateTimePicker.Value.Date
            Else
                Kunde.SetFodselsDagNull()
            End If
            Kunde.StartDato = StartDatoDateTimePicker.Value.Date

            If SlutDatoDateTimePicker.Checked Then
                Kunde.SlutDato = SlutDatoDateTimePicker.Value.Date
            Else
                Kunde.SetSlutDatoNull()
            End If

            ' EndEdit pushes pending bound control edits into the row; without it the last change
            ' could be missing from the Update.
            KunderBindingSource.EndEdit()
            KunderTableAdapter.Update(DsKundeKortEdit.Kunder)

            If SlutDatoDateTimePicker.Checked Then
                ' Deletes this customer's passenger entries after the end date. These deletes go
                ' straight to the database, separately from the Update of the customer row above.
                taClearPassager.Fill(tblClearPassager, Kunde.KundeID, Kunde.SlutDato)
                For Each r As dsKundeKortEdit.ClearPassagerRow In tblClearPassager.Rows
                    taClearPassager.removePassager(r.PassagerID)
                    ' recalcFare runs only when removeKoretur returns 0; a nonzero result skips
                    ' it.
                    If taClearPassager.removeKoretur(r.KoreTurIdent) = 0 Then
                        Locking.recalcFare(r.KoreTurIdent)
                    End If
                Next
            End If

            ' Hands the saved customer's ID back to formKundeKort.
            formKundeKort.currKundeID = Kunde.KundeID ' currKundeID fra formKundeKort
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub CheckBoxKommune_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxKommune.CheckedChanged
        If CheckBoxKommune.Checked Then
            KommuneNrComboBox.Enabled = True
        Else
            ' Unchecking clears KommuneNr in the row at once; checking again does not restore the
            ' old value.
            Kunde.SetKommuneNrNull()
            KommuneNrComboBox.Enabled = False
        End If
    End Sub

    Private Sub KundePostNrComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KundePostNrComboBox.SelectedIndexChanged
        ' Kunde is Nothing until Load assigns it, so the label is hidden in that case.
        If Kunde IsNot Nothing Then
            LabelPostBy.Visible = Not Kunde.IsKundePostNrNull
        Else
            LabelPostBy.Visible = False
        End If
    End Sub
End Class
