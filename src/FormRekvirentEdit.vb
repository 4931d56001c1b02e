' Creates or edits one Rekvirent record in a dialog, and the caller sets RekvirentID before
' showing it. Load points every table adapter at the configured connection string and fills the
' lookup tables. It then either adds a new row with defaults (when RekvirentID is 0) or loads the
' existing row. The price-code combo drives setPrisKode, which locks or unlocks the rate-type
' combo and the sorting group. Saving checks the fields, writes the row back, passes its ID to
' formRekvirent.huskRekvirent and closes with OK.
Option Compare Text

Public Class FormRekvirentEdit

    Public RekvirentID As Long
    Dim Rekvirent As dsRekvirent.RekvirentEditRow

    ''' <summary>
    ''' Only price codes 4 and 5 leave the rate-type combo selectable. Every other code resets it to
    ''' 0 and disables it. Any code except 0 also forces the "no sorting" radio button and disables
    ''' GroupBox1.
    ''' </summary>
    Private Sub setPrisKode()
        Select Case CInt(PriskodeComboBox.SelectedValue)
            Case 0
                SatsTypeComboBox.SelectedValue = 0
                SatsTypeComboBox.Enabled = False
            Case 4, 5
                SatsTypeComboBox.Enabled = True
                RadioButtonSortIngen.Checked = True
                GroupBox1.Enabled = False
            Case 1, 6
                SatsTypeComboBox.SelectedValue = 0
                SatsTypeComboBox.Enabled = False
                RadioButtonSortIngen.Checked = True
                GroupBox1.Enabled = False
            Case Else
                SatsTypeComboBox.SelectedValue = 0
                SatsTypeComboBox.Enabled = False
                RadioButtonSortIngen.Checked = True
                GroupBox1.Enabled = False
        End Select

    End Sub

    Private Sub FormRekvirentEdit_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.SatsTyperTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.PrisKodeTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.PostNrTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.RekvirentEditTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Me.SatsTyperTableAdapter.Fill(Me.DsRekvirent.SatsTyper)
        Me.PrisKodeTableAdapter.Fill(Me.DsRekvirent.PrisKode)
        Me.PostNrTableAdapter.Fill(Me.DsPostNummer.PostNr)

        ' Limits the rate-type combo to the 'F' group.
        SatsTyperBindingSource.Filter = "SatsTypeGruppe = 'F'"

        If RekvirentID = 0 Then
            Me.Text = "Opret rekvirent"

            ' The new row is added to the table so the bound controls edit it and the later Update
            ' inserts it.
            Rekvirent = Me.DsRekvirent.RekvirentEdit.NewRekvirentEditRow

            Rekvirent.BilagSortering = 1
            Rekvirent.Priskode = 0
            Rekvirent.Aktiv = True
            Rekvirent.FakturaBilag = True
            Rekvirent.FeriePlan = False
            Rekvirent.chAfregningType = 0
            Rekvirent.chKorselAfregningNiveau = 0
            Rekvirent.chTimeAfregningType = 0
            Rekvirent.AfregningLaast = False

            Me.DsRekvirent.RekvirentEdit.AddRekvirentEditRow(Rekvirent)
        Else
            Me.Text = "Redigér rekvirent"

            Me.RekvirentEditTableAdapter.Fill(Me.DsRekvirent.RekvirentEdit, RekvirentID)
            ' Rows(0) is taken as the record for the requested ID.
            Rekvirent = Me.DsRekvirent.RekvirentEdit.Rows(0)

        End If

        ' Runs after the row is bound, so the controls' enabled state matches the loaded price
        ' code.
        setPrisKode()
    End Sub

    Private Sub ButtonGem_Click(sender As System.Object, e As System.EventArgs) Handles ButtonGem.Click

        If Rekvirent.IsRekvirentNavnNull OrElse Rekvirent.RekvirentNavn = String.Empty Then
            MessageBox.Show("Rekvirent ID skal udfyldes.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            RekvirentNavnTextBox.Focus()
        ElseIf Rekvirent.IsRekvirentAdresse1Null OrElse Rekvirent.RekvirentAdresse1 = String.Empty Then
            MessageBox.Show("Rekvirentnavn skal udfyldes.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            RekvirentAdresse1TextBox.Focus()
        Else

            ' Mirrors setPrisKode. For codes 4 and 5 a nonzero rate type is required; for example,
            ' code 4 with SatsType 0 stops the save and focuses the combo. Other codes clear
            ' SatsType so no stale value is stored.
            Select Case Rekvirent.Priskode
                Case 0, 1, 6
                    Rekvirent.SatsType = 0
                Case 4, 5
                    If Rekvirent.IsSatsTypeNull OrElse Rekvirent.SatsType = 0 Then
                        MessageBox.Show("Prissats skal angives.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                        SatsTypeComboBox.Focus()
                        Exit Sub
                    End If
                Case Else
                    Rekvirent.SatsType = 0
            End Select
            ' Every save stores 0 here, replacing the new-row default of 1.
            Rekvirent.BilagSortering = 0

            ' Pushes any pending control edit into the row before Update writes it.
            Me.RekvirentEditBindingSource.EndEdit()

            Me.RekvirentEditTableAdapter.Update(Me.DsRekvirent.RekvirentEdit)

            formRekvirent.huskRekvirent = Rekvirent.RekvirentID

            Me.DialogResult = Windows.Forms.DialogResult.OK

            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires on the user's choice, not on programmatic changes made during
    ''' load.
    ''' </summary>
    Private Sub PriskodeComboBox_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles PriskodeComboBox.SelectionChangeCommitted
        setPrisKode()
    End Sub
End Class
