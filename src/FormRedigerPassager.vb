''' <summary>
''' Edits one passenger row of the KorePlanPassager table, or creates one, and writes it to the
''' database on save. The caller sets PassagerID and Dato before the form loads. Load fills the
''' customer and requester lookups, then either builds a new default row or loads the stored one,
''' adding a dated copy when the stored row has no date. Picking a customer fills the place, note,
''' baggage and requester fields, and the requester decides whether the price field shows. Save
''' writes the bound values, optionally adds a reversed return row, updates the table and then sets
''' the requester on the trips.
''' </summary>
Public Class FormRedigerPassager
    ''' <summary>
    ''' Zero makes Load create a new row; any other value is the key that the table adapter loads.
    ''' </summary>
    Public PassagerID As Long
    ''' <summary>
    ''' The date given to a new or locked row; it also filters the customer list and sets a new
    ''' row's weekday.
    ''' </summary>
    Public Dato As Date
    Dim Rekvirent As dsRekvirent.RekvirentRow
    Dim Pass As PlannerPassagerer.KorePlanPassagerRow
    ''' <summary>
    ''' Set only when the loaded row has no date; this copy is the row the form then edits and
    ''' saves.
    ''' </summary>
    Dim LockedPass As PlannerPassagerer.KorePlanPassagerRow
    Dim Kunde As PlannerPassagerer.KunderRow

    Private Sub FormRedigerPassager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All three adapters get the configured connection before any Fill or Update runs.
        Me.KorePlanPassagerTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.KunderTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.RekvirentTableAdapter.Connection.ConnectionString = calvaNex.rdSettings.Settings.rdConnStr
        Me.RekvirentTableAdapter.Fill(Me.DsRekvirent.Rekvirent)
        Me.KunderTableAdapter.Fill(Me.PlannerPassagerer1.Kunder, Me.Dato)
        If PassagerID = 0 Then      'Opret ny
            Me.Text = "Opret ny passagér"
            Pass = Me.PlannerPassagerer.KorePlanPassager.NewKorePlanPassagerRow
            Pass.KoreTurIdent = 0
            Pass.KorselIdent = 0
            Pass.SetMasterPassagerIdentNull()
            Pass.Dato = Me.Dato
            ' Weekday with vbSunday counts Sunday as 1, so a Monday gives AutoType 2 and a
            ' Saturday gives 7.
            Pass.AutoType = Weekday(Me.Dato, vbSunday)
            Pass.SetAutoDatoNull()
            Pass.KoreUger = 1
            Pass.RekvirentIdent = 0
            Pass.KundeIdent = 0
            Pass.SetAntalPassagererNull()
            Pass.Status = 0
            Pass.SetAfgangTidNull()
            Pass.SetAnkomstStedNull()
            Pass.SetAfgangstedNull()
            Pass.SetAnkomstStedNull()
            Pass.SetBemærkningNull()
            Pass.Distance = 0
            Pass.Pris = 0
            Pass.Gruppe = 0
            Pass.SetBagageNull()
            Pass.SetKundeNummerNull()
            Pass.SetKundeNavnNull()

            ' The row must be in the table for the bindings to show it and for Update to insert
            ' it.
            Me.PlannerPassagerer.KorePlanPassager.AddKorePlanPassagerRow(Pass)
            RadioButtonKunde.Checked = True
        Else    'Rediger
            Me.Text = "Redigér passager"
            Me.KorePlanPassagerTableAdapter.Fill(Me.PlannerPassagerer.KorePlanPassager, Me.PassagerID)
            ' Pass is taken as the first row that the Fill by PassagerID returned.
            Pass = Me.PlannerPassagerer.KorePlanPassager.Rows(0)
            CheckBoxReturkorsel.Enabled = False
            GroupBox1.Enabled = False
            If IsDBNull(Me.PlannerPassagerer.KorePlanPassager.Rows(0).Item("Dato")) Then
                'Erstat den oprindelige passager med en ny og lås den ved at sætte dato
                LockedPass = Me.PlannerPassagerer.KorePlanPassager.NewKorePlanPassagerRow()
                ' copyPassager gets Me.Dato, so the copy carries the form's date while the loaded
                ' row keeps its null date.
                Passager.copyPassager(Me.Pass, LockedPass, Me.Dato)
                Me.PlannerPassagerer.KorePlanPassager.AddKorePlanPassagerRow(LockedPass)
                ' Moves the bound controls to the row whose PassagerID is -1, so edits land there
                ' rather than on the loaded row.
                KorePlanPassagerBindingSource.Position = KorePlanPassagerBindingSource.Find("PassagerID", -1)
            End If
            ' A missing or non-positive customer id means the row counts passengers instead, so
            ' count mode is selected.
            If Pass.IsKundeIdentNull OrElse Pass.KundeIdent <= 0 Then
                RadioButtonAntalPassagerer.Checked = True
            Else
                RadioButtonKunde.Checked = True
            End If
        End If
    End Sub

    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        ' Cancel closes without Update, so rows added in Load exist only in this form's dataset.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' With no requester chosen, nothing is written and focus returns to the combo.
        If Me.RekvirentIdentComboBox.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive rekvirent", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.RekvirentIdentComboBox.Focus()
        Else
            ' Validate and EndEdit push the last typed values into Pass first, so the return copy
            ' and the Update below see them. Under Mono neither pushes what the customer pick
            ' filled into fields that never had focus, so their bindings write it.
            For Each c As Control In {AfgangstedTextBox, AnkomstStedTextBox, BemærkningTextBox, BagageTextBox, RekvirentIdentComboBox}
                c.DataBindings(0).WriteValue()
            Next
            Me.Validate()
            Me.KorePlanPassagerBindingSource.EndEdit()
            If CheckBoxReturkorsel.Checked Then
                Dim ReturPAss As PlannerPassagerer.KorePlanPassagerRow = Me.PlannerPassagerer.KorePlanPassager.NewKorePlanPassagerRow()
                ' The return row starts as a copy of Pass dated with Me.Dato, and its places and
                ' times are then changed below.
                Passager.copyPassager(Me.Pass, ReturPAss, Me.Dato)
                Me.PlannerPassagerer.KorePlanPassager.AddKorePlanPassagerRow(ReturPAss)
                'VAlidates for null in Afgangsted and Ankomstsned
                ReturPAss.SetAfgangTidNull()
                If Me.Pass.IsAnkomstStedNull Then
                    ReturPAss.SetAfgangstedNull()
                Else
                    ReturPAss.Afgangsted = Me.Pass.AnkomstSted
                End If
                If Me.Pass.IsAfgangstedNull Then
                    ReturPAss.SetAnkomstStedNull()
                Else
                    ReturPAss.AnkomstSted = Me.Pass.Afgangsted
                End If
                ReturPAss.SetAnkomstTidNull()
            End If
            ' One Update sends every added or changed row, including the locked copy and the
            ' return row, before the requester loop reads them.
            KorePlanPassagerTableAdapter.Update(PlannerPassagerer.KorePlanPassager)
            'Sat rekvirent på turene
            For Each r As PlannerPassagerer.KorePlanPassagerRow In PlannerPassagerer.KorePlanPassager
                ' Only rows with a KorselIdent, a requester and a date pass their RekvirentIdent
                ' and KoreTurIdent on, so an undated row is skipped.
                If Not r.IsKorselIdentNull AndAlso Not r.IsRekvirentIdentNull AndAlso Not r.IsDatoNull Then
                    KorePlanPassagerTableAdapter.setRekvirentPaaTur(r.RekvirentIdent, r.KoreTurIdent)
                End If
            Next
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub ComboBox1_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectionChangeCommitted
        ' The picked id is looked up in the customer list filled for Dato; if no customer matches,
        ' the Else branch clears the fields.
        Me.Kunde = Me.PlannerPassagerer1.Kunder.FindByKundeID(Me.ComboBox1.SelectedValue)
        If Not Me.Kunde Is Nothing Then
            ' Only the controls change here; the row gets these values when Save writes the
            ' bindings.
            If Me.Kunde.IsAfhAdresseNull Then
                AfgangstedTextBox.Text = String.Empty
            Else
                AfgangstedTextBox.Text = Me.Kunde.AfhAdresse
            End If
            If Me.Kunde.IsAflAdresseNull() Then
                AnkomstStedTextBox.Text = String.Empty
            Else
                AnkomstStedTextBox.Text = Me.Kunde.AflAdresse
            End If
            If Me.Kunde.IsBemarkningNull() Then
                BemærkningTextBox.Text = String.Empty
            Else
                BemærkningTextBox.Text = Me.Kunde.Bemarkning
            End If
            If Me.Kunde.IsBagageNull Then
                BagageTextBox.Text = String.Empty
            Else
                BagageTextBox.Text = Me.Kunde.Bagage
            End If
            If Not Me.Kunde.IsRekvirentIdentNull Then
                Me.RekvirentIdentComboBox.SelectedValue = Me.Kunde.RekvirentIdent
            Else
                Me.RekvirentIdentComboBox.SelectedValue = 0
            End If
        Else
            Me.AfgangstedTextBox.Text = String.Empty
            Me.AnkomstStedTextBox.Text = String.Empty
            Me.BemærkningTextBox.Text = String.Empty
            Me.BagageTextBox.Text = String.Empty
            Me.RekvirentIdentComboBox.SelectedValue = 0
        End If
    End Sub

    Private Sub RadioButtonKunde_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonKunde.CheckedChanged
        If RadioButtonKunde.Checked Then
            ' Customer mode clears the passenger count on the table's first row, which is Pass for
            ' a new passenger.
            If Me.PlannerPassagerer.KorePlanPassager.Rows.Count > 0 Then Me.PlannerPassagerer.KorePlanPassager.Rows(0).Item("AntalPassagerer") = DBNull.Value
            AntalPassagererTextBox.Text = String.Empty
            AntalPassagererTextBox.Enabled = False
            ComboBox1.Enabled = True
            ComboBox1.Focus()
        Else
            ' Count mode sets kundeident to 0 on the first row, which matches the rule Load uses
            ' to choose count mode.
            If Me.PlannerPassagerer.KorePlanPassager.Rows.Count > 0 Then Me.PlannerPassagerer.KorePlanPassager.Rows(0).Item("kundeident") = 0
            ComboBox1.Enabled = False
            AntalPassagererTextBox.Enabled = True
            AntalPassagererTextBox.Focus()
        End If
    End Sub

    Private Sub RekvirentIdentComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RekvirentIdentComboBox.SelectedValueChanged
        ' Runs on every change of the requester combo, including changes made by the customer
        ' pick.
        Me.Rekvirent = Me.DsRekvirent.Rekvirent.FindByRekvirentID(Me.RekvirentIdentComboBox.SelectedValue)
        ' The price field shows only when the chosen requester has PrisKodeID 0; any other code,
        ' or no matching requester, hides it.
        If Me.Rekvirent IsNot Nothing AndAlso Me.Rekvirent.PrisKodeID = 0 Then
            Me.LabelPris.Visible = True
            Me.TextBoxPris.Visible = True
        Else
            Me.LabelPris.Visible = False
            Me.TextBoxPris.Visible = False
            ' Hiding the field also resets its text, so a price typed earlier is not kept.
            Me.TextBoxPris.Text = "0,00"
        End If
    End Sub
End Class
