''' <summary>
''' A dialog that creates weekly recurring trip rows for one customer, given by KundeID, which the
''' caller must set before the form loads. Load fills the lookup tables, finds the customer and
''' builds a template row, Passager, from that customer's defaults. Save checks that a requester and
''' at least one weekday are chosen. For each checked weekday it calls opretTure, which copies the
''' template into tblPass, adding a reversed return row when requested. It then writes all rows with
''' one taPass.Update and passes the first row's PassagerID to formKundeKort.
''' </summary>
Public Class FormPassagerNyUgeplan
    ' The customer to which to add an order.
    ' Comes from instantiator of this dialog box.
    Public KundeID As Long

    ''' <summary>
    ''' Template row built in Load, which opretTure copies field by field. It stays Nothing until
    ''' Load gets past the customer lookup, which is why the radio button handler checks for Nothing
    ''' first.
    ''' </summary>
    Private Passager As dsPassager.PassagerEditRow
    Private OpretPass As Boolean = False

    ''' <summary>
    ''' Holds only the rows this dialog creates, in the order they were added, so taPass.Update
    ''' writes exactly these and row 0 is the first one created.
    ''' </summary>
    Private tblPass As New dsPassager.PassagerEditDataTable
    Private taPass As New calvaNex.dsPassagerTableAdapters.PassagerEditTableAdapter

    ''' <summary>
    ''' The row opretTure is currently filling; it is reassigned when a return row is built.
    ''' </summary>
    Private Ny As dsPassager.PassagerEditRow

    ''' <summary>
    ''' Returns True at the first checked weekday box, so saving is refused unless it would write at
    ''' least one row.
    ''' </summary>
    Private Function UgedagValgt() As Boolean
        If cbU1.Checked Then Return True
        If cbU2.Checked Then Return True
        If cbU3.Checked Then Return True
        If cbU4.Checked Then Return True
        If cbU5.Checked Then Return True
        If cbU6.Checked Then Return True
        If cbU7.Checked Then Return True
        Return False
    End Function
    ''' <summary>
    ''' Adds one outbound row for weekday Dag (1 to 7, stored in AutoType) and, when retur is True,
    ''' a return row as well. Example: Monday and Wednesday checked with return gives four rows in
    ''' this order: out 1, return 1, out 3, return 3.
    ''' </summary>
    Private Sub opretTure(ByVal Dag As Integer, ByVal retur As Boolean)
        Me.Ny = tblPass.NewPassagerEditRow

        Me.Ny.KoreTurIdent = Me.Passager.KoreTurIdent
        Me.Ny.KorselIdent = Me.Passager.KorselIdent

        Me.Ny.SetMasterPassagerIdentNull()
        ' Each date picker's checkbox decides whether a date is stored; an unchecked picker leaves
        ' the column null.
        If Me.StartDato.Checked Then
            Me.Ny.MasterStartDato = StartDato.Value.ToString("dd-MM-yyyy")
        Else
            Me.Ny.SetMasterStartDatoNull()
        End If

        If Me.SlutDato.Checked Then
            Me.Ny.MasterSlutDato = Me.SlutDato.Value.ToString("dd-MM-yyyy")

        Else
            Me.Ny.SetMasterSlutDatoNull()
        End If

        ' The week pattern, identifiers, distance, price and group are copied unchanged. Status is
        ' forced to 0 and the passenger count is cleared on every generated row.
        Me.Ny.KoreUger = Me.Passager.KoreUger

        If Me.Passager.IsRekvirentIdentNull Then
            Me.Ny.SetRekvirentIdentNull()
        Else
            Me.Ny.RekvirentIdent = Me.Passager.RekvirentIdent
        End If

        Me.Ny.KundeIdent = Me.Passager.KundeIdent

        Me.Ny.SetAntalPassagererNull()
        Me.Ny.Status = 0

        If Me.Passager.IsAfgangTidNull Then
            Me.Ny.SetAfgangTidNull()
        Else
            Me.Ny.AfgangTid = Me.Passager.AfgangTid
        End If

        If Me.Passager.IsAnkomstTidNull Then
            Me.Ny.SetAnkomstStedNull()
        Else
            Me.Ny.AnkomstTid = Me.Passager.AnkomstTid
        End If


        If Me.Passager.IsAfgangstedNull Then
            Me.Ny.SetAfgangstedNull()
        Else
            Me.Ny.Afgangsted = Me.Passager.Afgangsted
        End If

        If Me.Passager.IsAnkomstStedNull Then
            Me.Ny.SetAnkomstStedNull()
        Else
            Me.Ny.AnkomstSted = Me.Passager.AnkomstSted
        End If

        If Me.Passager.IsBemærkningNull Then
            Me.Ny.SetBemærkningNull()
        Else
            Me.Ny.Bemærkning = Me.Passager.Bemærkning
        End If

        Me.Ny.Distance = Me.Passager.Distance
        Me.Ny.Pris = Me.Passager.Pris
        Me.Ny.Gruppe = Me.Passager.Gruppe

        If Me.Passager.IsBagageNull Then
            Me.Ny.SetBagageNull()
        Else
            Me.Ny.Bagage = Me.Passager.Bagage
        End If

        Me.Ny.SetKundeNavnNull()
        Me.Ny.SetKundeNavnNull()

        ' AutoType holds the weekday number; AutoDato is left null.
        Me.Ny.AutoType = Dag
        Me.Ny.SetAutoDatoNull()

        ' The row is only added to the table here; nothing reaches the database until
        ' ButtonGem_Click calls Update.
        Me.tblPass.AddPassagerEditRow(Ny)

        ' The return row swaps the endpoints, and its departure time is left null rather than
        ' copied.
        If retur Then
            Me.Ny = Me.tblPass.NewPassagerEditRow

            Me.Ny.KoreTurIdent = Me.Passager.KoreTurIdent
            Me.Ny.KorselIdent = Me.Passager.KorselIdent

            Me.Ny.SetMasterPassagerIdentNull()
            If Me.StartDato.Checked Then
                Me.Ny.MasterStartDato = StartDato.Value.ToString("dd-MM-yyyy")
            Else
                Me.Ny.SetMasterStartDatoNull()
            End If

            If Me.SlutDato.Checked Then
                Me.Ny.MasterSlutDato = Me.SlutDato.Value.ToString("dd-MM-yyyy")

            Else
                Me.Ny.SetMasterSlutDatoNull()
            End If

            Me.Ny.KoreUger = Me.Passager.KoreUger

            If Me.Passager.IsRekvirentIdentNull Then
                Me.Ny.SetRekvirentIdentNull()
            Else
                Me.Ny.RekvirentIdent = Me.Passager.RekvirentIdent
            End If

            Me.Ny.KundeIdent = Me.Passager.KundeIdent

            Me.Ny.SetAntalPassagererNull()
            Me.Ny.Status = 0

            Me.Ny.SetAfgangTidNull()
            Me.Ny.SetAnkomstStedNull()

            ' The template's departure place becomes the return's arrival place, and the
            ' template's arrival place becomes the return's departure place, so a trip from A to B
            ' returns from B to A.
            If Me.Passager.IsAfgangstedNull Then
                Me.Ny.SetAnkomstStedNull()
            Else
                Me.Ny.AnkomstSted = Me.Passager.Afgangsted
            End If


            If Me.Passager.IsAnkomstStedNull Then
                Me.Ny.SetAfgangstedNull()
            Else
                Me.Ny.Afgangsted = Me.Passager.AnkomstSted
            End If

            If Me.Passager.IsBemærkningNull Then
                Me.Ny.SetBemærkningNull()
            Else
                Me.Ny.Bemærkning = Me.Passager.Bemærkning
            End If

            Me.Ny.Distance = Me.Passager.Distance
            Me.Ny.Pris = Me.Passager.Pris
            Me.Ny.Gruppe = Me.Passager.Gruppe

            If Me.Passager.IsBagageNull Then
                Me.Ny.SetBagageNull()
            Else
                Me.Ny.Bagage = Me.Passager.Bagage
            End If

            Me.Ny.SetKundeNavnNull()
            Me.Ny.SetKundeNavnNull()

            Me.Ny.AutoType = Dag
            Me.Ny.SetAutoDatoNull()

            Me.tblPass.AddPassagerEditRow(Ny)

        End If
    End Sub
    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGem.Click
        ' Nothing is written unless a requester is selected; focus goes back to the combo box.
        If Me.ComboBoxRekvirent.SelectedValue Is Nothing Then
            MessageBox.Show("Du skal vælge rekvirent.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.ComboBoxRekvirent.Focus()
            Exit Sub
        End If

        If Not UgedagValgt() Then
            MessageBox.Show("Du skal vælge mindst én ugedag.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Days are processed in order 1 to 7, and the return checkbox applies to every checked day
        ' alike.
        If cbU1.Checked Then opretTure(1, Me.cbReturKorsel.Checked)
        If cbU2.Checked Then opretTure(2, Me.cbReturKorsel.Checked)
        If cbU3.Checked Then opretTure(3, Me.cbReturKorsel.Checked)
        If cbU4.Checked Then opretTure(4, Me.cbReturKorsel.Checked)
        If cbU5.Checked Then opretTure(5, Me.cbReturKorsel.Checked)
        If cbU6.Checked Then opretTure(6, Me.cbReturKorsel.Checked)
        If cbU7.Checked Then opretTure(7, Me.cbReturKorsel.Checked)

        ' One Update inserts every added row. If it throws, the remaining lines are skipped, so
        ' the dialog does not close with OK.
        Me.taPass.Update(tblPass)

        ' Row 0 of tblPass is the first row written; Update has given it its PassagerID.
        formKundeKort.currPassagerID = CLng(Me.tblPass.Rows(0).Item("PassagerID"))

        ' OK tells the caller that rows were saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub

    ''' <summary>
    ''' Cancel closes without writing; the rows in tblPass are discarded with the form.
    ''' </summary>
    Private Sub ButtonFortryd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFortryd.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub FormPassagerEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every adapter gets the same connection string before any Fill runs, so these assignments
        ' must stay ahead of the Fill calls.
        Me.PassagerEditTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.taPass.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Me.UgedagTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KunderTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.KoreUgerTekstTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Me.RekvirentTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ' Kunder must be filled for the FindByKundeID lookup below. Rekvirent must be filled for
        ' the combo box handler to find PrisKodeID.
        Me.RekvirentTableAdapter.Fill(Me.DsRekvirent.Rekvirent)
        Me.KoreUgerTekstTableAdapter.Fill(Me.DsKoreUgerTekst.KoreUgerTekst)
        Me.UgedagTableAdapter.Fill(Me.LoUgedage.Ugedag)
        Me.KunderTableAdapter.Fill(Me.DsKunde.Kunder)

        Dim k As dsKunde.KunderRow = Me.DsKunde.Kunder.FindByKundeID(Me.KundeID)
        ' An unknown KundeID cancels and closes before the template exists, so Passager remains
        ' Nothing.
        If k Is Nothing Then
            MessageBox.Show("Kunde ikke fundet.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Exit Sub
        Else
            ' The customer is fixed by the caller, so the customer group is disabled.
            Me.GroupBoxKunde.Enabled = False
        End If

        Text = "Opret ny ugetur"

        ' The template defaults are a start date of yesterday, no end date and KoreUger 1. Its
        ' requester, pickup and drop-off addresses and baggage come from the customer record, and
        ' distance, price and group are 0.
        Me.Passager = Me.DsPassager.PassagerEdit.NewPassagerEditRow
        Me.Passager.KoreTurIdent = 0
        Me.Passager.KorselIdent = 0

        Me.Passager.SetMasterPassagerIdentNull()
        Me.Passager.MasterStartDato = Today.AddDays(-1)
        Me.Passager.SetMasterSlutDatoNull()

        Me.Passager.KoreUger = 1

        If k.IsRekvirentIdentNull Then
            Me.Passager.SetRekvirentIdentNull()
        Else
            Me.Passager.RekvirentIdent = k.RekvirentIdent
        End If

        Me.Passager.KundeIdent = Me.KundeID

        Me.Passager.SetAntalPassagererNull()
        Me.Passager.Status = 0

        Me.Passager.SetAfgangTidNull()
        Me.Passager.SetAnkomstStedNull()

        If k.IsAfhAdresseNull Then
            Me.Passager.SetAfgangstedNull()
        Else
            Me.Passager.Afgangsted = k.AfhAdresse
        End If


        If k.IsAflAdresseNull Then
            Me.Passager.SetAnkomstStedNull()
        Else
            Me.Passager.AnkomstSted = k.AflAdresse
        End If

        Me.Passager.SetBemærkningNull()
        Me.Passager.Distance = 0
        Me.Passager.Pris = 0
        Me.Passager.Gruppe = 0

        If k.IsBagageNull Then
            Me.Passager.SetBagageNull()
        Else
            Me.Passager.Bagage = k.Bagage
        End If

        Me.Passager.SetKundeNavnNull()
        Me.Passager.SetKundeNavnNull()

        Me.Passager.SetAutoDatoNull()

        ' The template goes into DsPassager.PassagerEdit, not tblPass, so taPass.Update never
        ' saves it; only the copies made by opretTure are saved.
        DsPassager.PassagerEdit.AddPassagerEditRow(Me.Passager)
    End Sub

    ''' <summary>
    ''' Choosing customer mode clears the passenger count and enables the customer box. Leaving it
    ''' sets KundeIdent to 0, empties the address, note and baggage text boxes and sets the
    ''' requester to 0.
    ''' </summary>
    Private Sub RadioButtonKunde_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButtonKunde.CheckedChanged
        If Me.Passager Is Nothing Then Exit Sub
        If RadioButtonKunde.Checked Then
            Me.Passager.SetAntalPassagererNull()
            Me.AntalPassagererTextBox.Text = String.Empty
            Me.AntalPassagererTextBox.Enabled = False
            Me.ComboBoxKunde.Enabled = True
            Me.ComboBoxKunde.Focus()
        Else
            Me.Passager.KundeIdent = 0
            Me.ComboBoxKunde.Enabled = False

            Me.AntalPassagererTextBox.Enabled = True
            Me.AntalPassagererTextBox.Focus()
            Me.AfgangstedTextBox.Text = String.Empty
            Me.AnkomstStedTextBox.Text = String.Empty
            Me.BemærkningTextBox.Text = String.Empty
            Me.BagageTextBox.Text = String.Empty

            ' This assignment can raise SelectedValueChanged, which runs
            ' ComboBoxRekvirent_SelectionChangeCommitted and updates the price fields.
            Me.ComboBoxRekvirent.SelectedValue = 0

        End If
    End Sub

    ''' <summary>
    ''' The requester most recently looked up by the combo box handler, or Nothing if none matched.
    ''' </summary>
    Private Rekvirent As dsRekvirent.RekvirentRow

    ''' <summary>
    ''' Handles both events, so it also runs on programmatic changes. A Nothing selection becomes 0
    ''' through CInt. The price box is shown only for a found requester whose PrisKodeID is 0;
    ''' otherwise it is hidden and reset to "0,00".
    ''' </summary>
    Private Sub ComboBoxRekvirent_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxRekvirent.SelectionChangeCommitted, _
        ComboBoxRekvirent.SelectedValueChanged
        Rekvirent = Me.DsRekvirent.Rekvirent.FindByRekvirentID(CInt(Me.ComboBoxRekvirent.SelectedValue))
        If Not Rekvirent Is Nothing AndAlso Rekvirent.PrisKodeID = 0 Then
            LabelPris.Visible = True
            TextBoxPris.Visible = True
        Else
            LabelPris.Visible = False
            TextBoxPris.Visible = False
            TextBoxPris.Text = "0,00"
        End If

    End Sub
End Class
