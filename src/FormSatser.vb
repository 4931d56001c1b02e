''' <summary>
''' Maintains rate types and their dated rates through a typed dataset, saving each change to the
''' database at once through the table adapters. The radio buttons filter which rate-type group is
''' shown, and selecting a type reloads the rates table with that type's rates only. Rates form a
''' chain of periods: the open-ended rate has a null Til, and each earlier rate ends the day before
''' the next one starts. The new, edit and delete handlers find the neighbouring rate, store it in
''' the shared prevSats field, adjust its Til after the user confirms, and reset the field before
''' returning.
''' </summary>
Public Class FormSatser
    ''' <summary>
    ''' Holds the neighbouring rate only while a rate handler runs; each of the three rate handlers
    ''' sets it back to Nothing at its end, so no value carries over to the next click.
    ''' </summary>
    Dim prevSats As dsSatser.SatserRow = Nothing
    Dim redigerSats As dsSatser.SatserRow = Nothing

    Private Sub FilterSatsGruppe()
        If rbFakturering.Checked Then
            SatsTyperBindingSource.Filter = "SatsTypeGruppe  = 'F'"
        ElseIf rbAfregning.Checked Then
            SatsTyperBindingSource.Filter = "SatsTypeGruppe  = 'C'"
        ElseIf rbProvision.Checked Then
            SatsTyperBindingSource.Filter = "SatsTypeGruppe  = 'P'"
        End If
    End Sub

    Private Sub FormSatser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both adapters need the connection string before any Fill or Update, so it is set before
        ' the first Fill.
        SatsTyperTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        SatserTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        SatsTyperTableAdapter.Fill(DsSatser.SatsTyper)
        ' Applies the group filter once the types are loaded, so the grid first shows only the
        ' group whose radio button is checked.
        FilterSatsGruppe()

    End Sub

    Private Sub ButtonLuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLuk.Click
        Me.Close()
    End Sub


    Private Sub SatsTyperDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SatsTyperDataGridView.SelectionChanged
        If SatsTyperDataGridView.SelectedRows.Count > 0 Then
            ' Replaces the rates table with the selected type's rates, so the loops in the rate
            ' handlers only ever see one type's chain.
            SatserTableAdapter.Fill(DsSatser.Satser, CInt(SatsTyperDataGridView.SelectedRows(0).Cells("SatsTypeID").Value))
        Else
            DsSatser.Satser.Clear()
        End If
    End Sub

    Private Sub ButtonOpretSatsType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpretSatsType.Click
        Dim nysatstype As String = InputBox("Angiv navn på satstypen...", "Ny satstype")
        ' InputBox returns an empty string on Cancel, so cancelling creates nothing.
        If nysatstype.Length > 0 Then
            Dim nyStype As dsSatser.SatsTyperRow = DsSatser.SatsTyper.NewSatsTyperRow
            ' Keeps at most the first 64 characters; a 70-character name is stored as its first
            ' 64.
            nyStype.Satstype = Mid(nysatstype, 1, 64)
            ' If no radio button is checked, SatsTypeGruppe is left unset on the new row.
            If rbFakturering.Checked Then
                nyStype.SatsTypeGruppe = "F"
            ElseIf rbAfregning.Checked Then
                nyStype.SatsTypeGruppe = "C"
            ElseIf rbProvision.Checked Then
                nyStype.SatsTypeGruppe = "P"
            End If
            DsSatser.SatsTyper.AddSatsTyperRow(nyStype)
            SatsTyperTableAdapter.Update(DsSatser.SatsTyper)
        End If

    End Sub

    Private Sub ButtonRenameSatsType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRenameSatsType.Click
        If SatsTyperDataGridView.SelectedRows.Count > 0 Then
            ' The dialog opens with the current name, and an empty result leaves the row
            ' unchanged.
            Dim txt As String = InputBox("Angiv navn på satstypen...", "Omdøb satstype", SatsTyperDataGridView.SelectedRows(0).Cells("SatsType").Value.ToString())
            If txt.Length > 0 Then
                Dim rSat As dsSatser.SatsTyperRow = DsSatser.SatsTyper.FindBySatsTypeID(CInt(SatsTyperDataGridView.SelectedRows(0).Cells("SatsTypeID").Value))
                rSat.Satstype = Mid(txt, 1, 64)
                SatsTyperTableAdapter.Update(DsSatser.SatsTyper)
            End If
        End If
    End Sub

    Private Sub SatserDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SatserDataGridView.SelectionChanged
        If SatserDataGridView.SelectedRows.Count > 0 Then
            ' Edit and delete are enabled only for a row whose DataGridViewTextBoxColumn5 cell is
            ' null.
            If IsDBNull(SatserDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn5").Value) Then
                ButtonRedigerSats.Enabled = True
                ButtonSletSats.Enabled = True
            Else
                ButtonRedigerSats.Enabled = False
                ButtonSletSats.Enabled = False
            End If
        Else
            ButtonRedigerSats.Enabled = False
            ButtonSletSats.Enabled = False
        End If
    End Sub

    Private Sub ButtonNySats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNySats.Click
        If SatsTyperDataGridView.SelectedRows.Count = 0 Then
            Exit Sub
        End If
        ' Finds the open-ended rate, the one with a null Til; if several exist, the last one in
        ' table order is used.
        For irow As Integer = 0 To DsSatser.Satser.Rows.Count - 1  ' find prevSats
            If IsDBNull(DsSatser.Satser.Rows(irow).Item("Til")) Then
                prevSats = CType(DsSatser.Satser.Rows(irow), dsSatser.SatserRow)
            End If
        Next

        Dim nySats As dsSatser.SatserRow = DsSatser.Satser.NewSatserRow
        nySats.SatsType = CInt(SatsTyperDataGridView.SelectedRows(0).Cells("SatsTypeID").Value)
        ' A new rate defaults to starting today, open-ended, at zero.
        nySats.Fra = Today
        nySats.SetTilNull()
        nySats.Sats = 0

        Dim frmNySats As New FormRedigerSats
        frmNySats.Sats = nySats
        frmNySats.Text = "Ny sats ..."

        If Not prevSats Is Nothing Then
            ' The new rate must start after the previous one starts. If the previous rate starts 1
            ' March, minDato is 2 March; a new start of 10 March then closes the previous rate on
            ' 9 March.
            frmNySats.minDato = prevSats.Fra.AddDays(1)
        Else
            frmNySats.minDato = DateTime.MinValue
        End If

        If frmNySats.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not prevSats Is Nothing Then
                ' The previous rate is closed only after OK, so a cancelled dialog leaves the
                ' chain untouched.
                prevSats.Til = nySats.Fra.AddDays(-1)
            End If
            DsSatser.Satser.AddSatserRow(nySats)
            SatserTableAdapter.Update(DsSatser.Satser)
            ' The grid is repositioned only after Update has saved the row, and it is found again
            ' by its SatsID.
            SatserBindingSource.Position = SatserBindingSource.Find("SatsID", nySats.SatsID)
        Else
            ' The cancelled row was never added to the table, so dropping the reference discards
            ' it.
            nySats = Nothing
        End If
        prevSats = Nothing
    End Sub

    Private Sub ButtonRedigerSats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerSats.Click
        redigerSats = DsSatser.Satser.FindBySatsID(CInt(SatserDataGridView.SelectedRows(0).Cells("SatsID").Value))
        ' A rate that is alone in the table has no predecessor, so the search is skipped.
        If DsSatser.Satser.Rows.Count > 1 Then
            For Each rSatser As DataGridViewRow In SatserDataGridView.Rows
                If Not IsDBNull(rSatser.Cells("DataGridViewTextBoxColumn5").Value) Then
                    ' The predecessor is the row whose DataGridViewTextBoxColumn5 date is the day
                    ' before this rate's Fra.
                    If CDate(rSatser.Cells("DataGridViewTextBoxColumn5").Value) = redigerSats.Fra.AddDays(-1) Then
                        prevSats = DsSatser.Satser.FindBySatsID(CInt(rSatser.Cells("SatsID").Value))
                    End If

                End If
            Next
        End If

        Dim frmRedigerSats As New FormRedigerSats
        frmRedigerSats.Sats = redigerSats
        frmRedigerSats.Text = "Redigér sats ..."

        If Not prevSats Is Nothing Then
            frmRedigerSats.minDato = prevSats.Fra.AddDays(1)
        Else
            frmRedigerSats.minDato = DateTime.MinValue
        End If

        If frmRedigerSats.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not prevSats Is Nothing Then
                ' The edit may have moved Fra, so the predecessor is re-closed on the day before
                ' the new start.
                prevSats.Til = redigerSats.Fra.AddDays(-1)
            End If
            SatserTableAdapter.Update(DsSatser.Satser)
        End If
        redigerSats = Nothing
        prevSats = Nothing
    End Sub

    Private Sub ButtonSletSats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletSats.Click
        Dim result As System.Windows.Forms.DialogResult = System.Windows.Forms.MessageBox.Show("Vil du slette satsen ?.", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            Dim rSatsSlet As dsSatser.SatserRow = DsSatser.Satser.FindBySatsID(CInt(SatserDataGridView.SelectedRows(0).Cells("SatsID").Value))
            ' When other rates exist, the predecessor is reopened by clearing its Til, so it
            ' becomes the open-ended rate once this one is gone.
            If DsSatser.Satser.Rows.Count > 1 Then
                For Each rSatser As DataGridViewRow In SatserDataGridView.Rows
                    If Not IsDBNull(rSatser.Cells("DataGridViewTextBoxColumn5").Value) Then
                        If CDate(rSatser.Cells("DataGridViewTextBoxColumn5").Value) = rSatsSlet.Fra.AddDays(-1) Then
                            prevSats = DsSatser.Satser.FindBySatsID(CInt(rSatser.Cells("SatsID").Value))
                        End If

                    End If
                Next
                prevSats.SetTilNull()
            End If
            ' Delete only marks the row; the following Update sends the deletion together with the
            ' predecessor's change.
            rSatsSlet.Delete()
            SatserTableAdapter.Update(DsSatser.Satser)
        End If
        prevSats = Nothing
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for both the button being unchecked and the one being checked, so the
    ''' filter is applied twice per switch, and the second call sets the final filter.
    ''' </summary>
    Private Sub SkiftSatsGruppe(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFakturering.CheckedChanged, rbAfregning.CheckedChanged, rbProvision.CheckedChanged
        FilterSatsGruppe()
    End Sub
End Class
