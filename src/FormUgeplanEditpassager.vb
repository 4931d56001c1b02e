''' <summary>
''' A dialog that creates or edits one passenger row in the weekly plan and can add a mirrored
''' return trip. Load points every adapter at the configured connection, fills the lookup tables,
''' and then either builds a new row with starting values (passagerID 0) or loads the existing row.
''' The bound controls edit that row, while the customer and requester handlers prefill the address
''' fields and show or hide the price. On save, the date pickers are copied into the row, a return
''' row is added if asked for, the table is written back, the fare is recalculated for a tour that
''' is already assigned, and UgePlan.editPassagerUgeplan runs from today to the end date.
''' </summary>
Public Class FormUgeplanEditpassager

    ''' <summary>
    ''' Read in Load, so it must be set before the form is shown: zero creates a new row, and any
    ''' other value is the ID whose row is fetched for editing.
    ''' </summary>
    Public passagerID As Long = 0
    ''' <summary>
    ''' Copied into a new row only; ignored when an existing row is edited.
    ''' </summary>
    Public AutoType As Integer
    Public editMode As String = "EDT"
    Private passager As dsUgePlan.KorePlanPassagerEditRow
    ''' <summary>
    ''' Set only on save when the return-trip box is checked; danReturKorsel fills it from passager.
    ''' </summary>
    Private retur As dsUgePlan.KorePlanPassagerEditRow
    Private Rekvirent As dsRekvirent.RekvirentRow
    Private TureTilGenberegn As New dsUgePlan.TureTilGenberegnDataTable
    Private Tur As dsUgePlan.TureTilGenberegnRow
    Private Kunde As PlannerPassagerer.KunderRow
    ''' <summary>
    ''' End date handed to editPassagerUgeplan; Date.MaxValue stands for a plan with no end date.
    ''' </summary>
    Private SlutDato As Date

    ''' <summary>
    ''' Fills retur, which must already be a fresh row, from passager: nulls stay null and Status
    ''' falls back to 0. Departure and arrival places are swapped, and the passenger, trip, date and
    ''' time identifiers are left null so the return is stored as its own row.
    ''' </summary>
    Private Sub danReturKorsel()

        retur.KoreTurIdent = passager.KoreTurIdent
        retur.SetKorselIdentNull()
        retur.SetMasterPassagerIdentNull()
        If passager.IsMasterStartDatoNull Then
            retur.SetMasterStartDatoNull()
        Else
            retur.MasterStartDato = passager.MasterStartDato
        End If
        If passager.IsMasterSlutDatoNull Then
            retur.SetMasterSlutDatoNull()
        Else
            retur.MasterSlutDato = passager.MasterSlutDato
        End If
        retur.SetDatoNull()
        If passager.IsKoreUgerNull Then
            retur.SetKoreUgerNull()
        Else
            retur.KoreUger = passager.KoreUger
        End If
        If passager.IsAutoTypeNull Then
            retur.SetAutoTypeNull()
        Else
            retur.AutoType = passager.AutoType
        End If
        If passager.IsAutoDatoNull Then
            retur.SetAutoDatoNull()
        Else
            retur.SetAutoDatoNull()
        End If
        If passager.IsRekvirentIdentNull Then
            retur.SetRekvirentIdentNull()
        Else
            retur.RekvirentIdent = passager.RekvirentIdent
        End If
        If passager.IsKundeIdentNull Then
            retur.SetKundeIdentNull()
        Else
            retur.KundeIdent = passager.KundeIdent
        End If
        If passager.IsAntalPassagererNull Then
            retur.SetAntalPassagererNull()
        Else
            retur.AntalPassagerer = passager.AntalPassagerer
        End If
        If passager.IsStatusNull Then
            retur.Status = 0
        Else
            retur.Status = passager.Status
        End If
        retur.SetAfgangTidNull()
        retur.SetAnkomstStedNull()
        ' Swap: the outbound departure place becomes the return's arrival place, and the outbound
        ' arrival becomes its departure.
        If passager.IsAfgangstedNull Then
            retur.SetAnkomstStedNull()
        Else
            retur.AnkomstSted = passager.Afgangsted
        End If
        If passager.IsAnkomstStedNull Then
            retur.SetAfgangstedNull()
        Else
            retur.Afgangsted = passager.AnkomstSted
        End If
        If passager.IsBemærkningNull Then
            retur.SetBemærkningNull()
        Else
            retur.Bemærkning = passager.Bemærkning
        End If
        If passager.IsDistanceNull Then
            retur.SetDistanceNull()
        Else
            retur.Distance = passager.Distance
        End If
        If passager.IsPrisNull Then
            retur.SetPrisNull()
        Else
            retur.Pris = passager.Pris
        End If
        If passager.IsGruppeNull Then
            retur.SetGruppeNull()
        Else
            retur.Gruppe = passager.Gruppe
        End If
        If passager.IsBagageNull Then
            retur.SetBagageNull()
        Else
            retur.Bagage = passager.Bagage
        End If
        If passager.IsKundeNummerNull Then
            retur.SetKundeNummerNull()
        Else
            retur.KundeNummer = passager.KundeNummer
        End If
        If passager.IsKundeNavnNull Then
            retur.SetKundeNavnNull()
        Else
            retur.KundeNavn = passager.KundeNavn
        End If

    End Sub

    Private Sub FormUgeplanEditpassagerager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every adapter gets the same configured connection string before any Fill or Update runs.
        KunderTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KoreUgerTekstTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        KorePlanPassagerEditTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        LaastePassagererTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ' FindByKundeID and FindByRekvirentID in the handlers below search only these in-memory
        ' lookup tables, so they must be filled here first.
        KunderTableAdapter.Fill(PlannerPassagerer.Kunder, Today)
        KoreUgerTekstTableAdapter.Fill(DsKoreUgerTekst.KoreUgerTekst)
        RekvirentTableAdapter.Fill(DsRekvirent.Rekvirent)

        If passagerID = 0 Then
            Me.Text = "Opret ny passager"
            ' A new row uses 0 for tour, requester and customer, meaning none chosen yet. Adding
            ' it to the table lets the bound controls edit it, and the return-trip box is offered
            ' only for new rows.
            passager = DsUgePlan.KorePlanPassagerEdit.NewKorePlanPassagerEditRow
            passager.KoreTurIdent = 0
            passager.KorselIdent = 0
            passager.SetMasterPassagerIdentNull()
            passager.MasterStartDato = Today.ToString("dd-MM-yyyy")
            passager.SetMasterSlutDatoNull()
            passager.SetDatoNull()
            passager.AutoType = AutoType
            passager.SetAutoDatoNull()
            passager.KoreUger = 1
            passager.RekvirentIdent = 0
            passager.KundeIdent = 0
            passager.SetAntalPassagererNull()
            passager.Status = 0
            passager.SetAfgangTidNull()
            passager.SetAnkomstStedNull()
            passager.SetAfgangstedNull()
            passager.SetAnkomstStedNull()
            passager.SetBemærkningNull()
            passager.Distance = 0
            passager.Pris = 0
            passager.Gruppe = 0
            passager.SetBagageNull()
            passager.SetKundeNummerNull()
            passager.SetKundeNavnNull()
            DsUgePlan.KorePlanPassagerEdit.AddKorePlanPassagerEditRow(passager)
            CheckBoxReturKorsel.Visible = True
        Else
            Me.Text = "Redigér passager ugeplan"
            ' Edit mode takes the first row the adapter returns for passagerID, so at least one
            ' row must exist.
            KorePlanPassagerEditTableAdapter.Fill(DsUgePlan.KorePlanPassagerEdit, passagerID)
            passager = DsUgePlan.KorePlanPassagerEdit.Rows(0)
            CheckBoxReturKorsel.Visible = False
            GroupBox1.Enabled = False
        End If
        ' The picker's checkbox stands for null: unchecked means no date, and the save handler
        ' turns it back into a null field.
        If passager.IsMasterStartDatoNull Then
            MasterStartDato.Checked = False
        Else
            MasterStartDato.Checked = True
            MasterStartDato.Value = passager.MasterStartDato
        End If
        If passager.IsMasterSlutDatoNull Then
            MasterSlutDato.Checked = False
        Else
            MasterSlutDato.Checked = True
            MasterSlutDato.Value = passager.MasterSlutDato
        End If
        ' Price is editable only for a requester whose PrisKodeID is 0. For example, a requester
        ' with PrisKodeID 3 hides the price field and sets Pris to 0. If no requester matches, the
        ' designer's visibility is kept.
        Rekvirent = DsRekvirent.Rekvirent.FindByRekvirentID(passager.RekvirentIdent)
        If Rekvirent IsNot Nothing Then
            If Rekvirent.PrisKodeID = 0 Then
                PrisLabel2.Visible = True
                PrisTextBox.Visible = True
            Else
                PrisLabel2.Visible = False
                PrisTextBox.Visible = False
                passager.Pris = 0
            End If
        End If
    End Sub

    Private Sub RadioButtonKunde_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonKunde.CheckedChanged
        ' Guards against CheckedChanged firing before Load has set passager.
        If passager IsNot Nothing Then
            ' Customer mode clears and disables the passenger count. Leaving it sets the customer
            ' to 0 and clears every field the customer pick fills, including the requester, so
            ' nothing from the previous customer stays on the row.
            If RadioButtonKunde.Checked Then
                passager.SetAntalPassagererNull()
                AntalPassagererTextBox.Text = String.Empty
                AntalPassagererTextBox.Enabled = False
                ComboBoxKunde.Enabled = True
                ComboBoxKunde.Focus()
            Else
                passager.KundeIdent = 0
                ComboBoxKunde.SelectedValue = 0
                ComboBoxKunde.Enabled = False
                AntalPassagererTextBox.Enabled = True
                AntalPassagererTextBox.Focus()
                AfgangstedTextBox.Text = String.Empty
                AnkomstStedTextBox.Text = String.Empty
                BemærkningTextBox.Text = String.Empty
                BagageTextBox.Text = String.Empty
                ComboBoxRekvirent.SelectedValue = 0
            End If
        End If
    End Sub

    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' A requester is required; a null selection stops the save before the row is changed.
        If ComboBoxRekvirent.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal angive rekvirent", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            ComboBoxRekvirent.Focus()
            Exit Sub
        End If
        Cursor = Cursors.WaitCursor
        ' Under Mono a field that the customer pick filled but that never had focus does not
        ' reach the row by itself, so its binding writes it before the return row is built.
        For Each c As Control In {AfgangstedTextBox, AnkomstStedTextBox, BemærkningTextBox, BagageTextBox, ComboBoxRekvirent}
            c.DataBindings(0).WriteValue()
        Next
        ' The dates are copied by hand because an unchecked picker must become a null field;
        ' checked dates are written as dd-MM-yyyy.
        If MasterStartDato.Checked Then
            passager.MasterStartDato = MasterStartDato.Value.ToString("dd-MM-yyyy")
        Else
            passager.SetMasterStartDatoNull()
        End If
        If MasterSlutDato.Checked Then
            passager.MasterSlutDato = MasterSlutDato.Value.ToString("dd-MM-yyyy")
        Else
            passager.SetMasterSlutDatoNull()
        End If

        ' The return row is built after the bindings and dates are written, so it copies the final
        ' values of passager.
        If CheckBoxReturKorsel.Checked Then
            retur = DsUgePlan.KorePlanPassagerEdit.NewKorePlanPassagerEditRow
            danReturKorsel()
            DsUgePlan.KorePlanPassagerEdit.AddKorePlanPassagerEditRow(retur)
        End If

        ' EndEdit commits pending bound edits to the current row, and Update then writes both the
        ' outbound and any return row in one call.
        KorePlanPassagerEditBindingSource.EndEdit()
        KorePlanPassagerEditTableAdapter.Update(DsUgePlan.KorePlanPassagerEdit)
        ' Only a trip already on a tour (KoreTurIdent > 0) gets its fare recalculated; a new row
        ' starts at 0 and skips this.
        If passager.KoreTurIdent > 0 Then
            Locking.recalcFare(passager.KoreTurIdent)
        End If

        If Not passager.IsMasterSlutDatoNull Then
            SlutDato = passager.MasterSlutDato
        Else
            SlutDato = Date.MaxValue
        End If

        ' The plan is updated for this passenger from today through SlutDato.
        UgePlan.editPassagerUgeplan(passager.PassagerID, Today.ToString("dd-MM-yyyy"), SlutDato)

        Cursor = Cursors.Default
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub


    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        ' Nothing is written on cancel, and the caller sees DialogResult.Cancel.
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub


    ''' <summary>
    ''' SelectionChangeCommitted fires only when the user picks a value, not when SelectedValue is
    ''' set in code, so the prefill runs only on a real customer choice.
    ''' </summary>
    Private Sub ComboBoxKunde_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxKunde.SelectionChangeCommitted
        Kunde = PlannerPassagerer.Kunder.FindByKundeID(ComboBoxKunde.SelectedValue)
        ' A null customer field becomes empty text, and the requester comes from the customer or
        ' is reset to 0. Setting ComboBoxRekvirent here also triggers its price-visibility
        ' handler.
        If Kunde IsNot Nothing Then
            If Kunde.IsAfhAdresseNull Then
                AfgangstedTextBox.Text = String.Empty
            Else
                AfgangstedTextBox.Text = Kunde.AfhAdresse
            End If
            If Kunde.IsAflAdresseNull Then
                AnkomstStedTextBox.Text = String.Empty
            Else
                AnkomstStedTextBox.Text = Kunde.AflAdresse
            End If
            If Kunde.IsBemarkningNull Then
                BemærkningTextBox.Text = String.Empty
            Else
                BemærkningTextBox.Text = Kunde.Bemarkning
            End If
            If Kunde.IsBagageNull Then
                BagageTextBox.Text = String.Empty
            Else
                BagageTextBox.Text = Kunde.Bagage
            End If
            If Not Kunde.IsRekvirentIdentNull Then
                ComboBoxRekvirent.SelectedValue = Kunde.RekvirentIdent
            Else
                ComboBoxRekvirent.SelectedValue = 0
            End If
        Else
            ' An unmatched customer value clears every prefilled field.
            AfgangstedTextBox.Text = String.Empty
            AnkomstStedTextBox.Text = String.Empty
            BemærkningTextBox.Text = String.Empty
            BagageTextBox.Text = String.Empty
            ComboBoxRekvirent.SelectedValue = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs on every value change, including those set in code by the customer handlers, so
    ''' choosing a customer also updates price visibility.
    ''' </summary>
    Private Sub ComboBoxRekvirent_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRekvirent.SelectedValueChanged
        Rekvirent = DsRekvirent.Rekvirent.FindByRekvirentID(ComboBoxRekvirent.SelectedValue)
        If Rekvirent IsNot Nothing Then
            If Rekvirent.PrisKodeID = 0 Then
                PrisLabel2.Visible = True
                PrisTextBox.Visible = True
            Else
                ' A non-zero PrisKodeID hides the price field, and its text is set to "0,00" in
                ' the comma-decimal format so the hidden field holds zero.
                PrisLabel2.Visible = False
                PrisTextBox.Visible = False
                PrisTextBox.Text = "0,00"
            End If
        Else
            ' Unlike Load, a value with no matching requester, such as 0, also hides the price
            ' field and zeroes it.
            PrisLabel2.Visible = False
            PrisTextBox.Visible = False
            PrisTextBox.Text = "0,00"
        End If
    End Sub
End Class
