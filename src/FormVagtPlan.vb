' Maintains the vehicle list behind a shift plan and shows it in a grid. On load, every table
' adapter is pointed at its configured database before anything is filled, then refreshVagtplan
' loads either the master plan or one day's plan depending on VagtDato. The create, rename and
' release buttons each write straight to the database through an adapter and then reload the grid
' with refreshVagtplan. VagtDato must be set before the form loads for a day plan to appear.
Option Compare Text
Public Class FormVagtPlan
    Private taVogne As New VagtPlanTableAdapters.VogneTableAdapter
    Private taUsr As New VagtPlanTableAdapters.UserTableAdapter
    Private taVagter As New VagtPlanTableAdapters.VagtTableAdapter
    Private currVogn As Integer = 0

    ''' <summary>
    ''' Left unset, this keeps the Date default of midnight on 1 January of year 1, which
    ''' refreshVagtplan treats as a request for the master plan.
    ''' </summary>
    Public VagtDato As Date

    Private Sub refreshVagtplan()
        Me.Cursor = Cursors.WaitCursor
        ' Any time of day other than midnight on 1 January of year 1 counts as a date, so a value
        ' such as 5 March fills only that day's rows into the same MasterVagtPlan table.
        If VagtDato = #12:00:00 AM# Then
            MasterVagtPlanTableAdapter.FillMasterVagtplan(VagtPlan.MasterVagtPlan)
        Else
            MasterVagtPlanTableAdapter.FillDagsVagtplan(VagtPlan.MasterVagtPlan, VagtDato)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub FormVagtPlan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Connection strings must be assigned before the first Fill below. Users and mobile
        ' vehicles use the login connection, and the remaining adapters use the main one.
        VognTyperTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        MasterVagtPlanTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        MobilVogneTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
        VognTyperTableAdapter.Fill(VagtPlan.VognTyper)
        taVogne.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taUsr.Connection.ConnectionString = rdSettings.Settings.rdLoginConnStr
        taVagter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Call refreshVagtplan()

    End Sub


    Private Sub ButtonGem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonOpretVagt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpretVagt.Click
        ' With Option Compare Text, the check below is passed by any non-empty name, so Cancel or
        ' a blank entry changes nothing.
        Dim nyVagt$ = InputBox("Angiv navn", "Opret ny vogn", "Vogn navn")
        If nyVagt > "" Then
            Dim vgDt As New VagtPlan.VogneDataTable
            Dim vgRw = vgDt.NewVogneRow
            vgRw.Vogn = nyVagt
            vgRw.Aktiv = True
            ' The new vehicle starts active, with type 0 and no scrap date.
            vgRw.VognType = 0 'standart type
            vgRw.SetSkrottetNull()
            vgDt.AddVogneRow(vgRw)
            ' The vehicle row is saved first because the shift row below takes its VognID from it.
            taVogne.Update(vgDt)

            Dim vagtDataTabel As New VagtPlan.VagtDataTable
            Dim vagtDataRow As VagtPlan.VagtRow
            vagtDataRow = vagtDataTabel.NewVagtRow
            ' The shift row gets only the vehicle link, and all its other fields are null.
            vagtDataRow.SetMasterIDNull()
            vagtDataRow.SetVagtDatoNull()
            vagtDataRow.VognID = vgRw.VognID
            vagtDataRow.SetVagtTekstNull()
            vagtDataRow.SetChaufforIDNull()
            vagtDataRow.SetAjourDatoNull()
            vagtDataRow.SetStartTidNull()
            vagtDataTabel.AddVagtRow(vagtDataRow)
            taVagter.Update(vagtDataTabel)
            vagtDataTabel.Dispose()
            taVagter.Dispose()

            vgDt.Dispose()
            Call refreshVagtplan()
        End If

    End Sub

    Private Sub ButtonRedigerVagt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerVagt.Click
        If MasterVagtPlanDataGridView.SelectedRows.Count > 0 Then
            Dim nyVagt$ = InputBox("Angiv navn", "Omdøb vogn", MasterVagtPlanDataGridView.SelectedRows(0).Cells("Vogn").Value.ToString)
            If nyVagt > "" Then
                ' Mid keeps at most the first 50 characters, so a 60-character name is stored cut
                ' down to 50.
                taVogne.renameVogn(Mid(nyVagt, 1, 50), MasterVagtPlanDataGridView.SelectedRows(0).Cells("VognID").Value)
                Call refreshVagtplan()
            End If
        End If
    End Sub

    Private Sub ButtonSletVagt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletVagt.Click

    End Sub

    Private Sub ButtonLuk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLuk.Click
        Me.Close()
    End Sub

    Private Sub loadMobilVogne()


    End Sub

    Private Sub MasterVagtPlanDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MasterVagtPlanDataGridView.SelectionChanged
        If MasterVagtPlanDataGridView.SelectedRows.Count > 0 Then
            Call loadMobilVogne()
        End If
    End Sub

    Private Sub ButtonTilslutMobil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTilslutMobil.Click
        If MasterVagtPlanDataGridView.SelectedRows.Count > 0 Then
            Dim frmMobil As New FormTilslutMobilVogn
            ' The dialog is modal, and the grid is not reloaded after it closes.
            frmMobil.VognID = CInt(MasterVagtPlanDataGridView.SelectedRows(0).Cells("VognID").Value)
            frmMobil.ShowDialog()
        End If
    End Sub

    Private Sub ButtonAfmeldMobil_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAfmeldMobil.Click


    End Sub

    Private Sub ButtonMobilPassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMobilPassword.Click


    End Sub

    Private Sub ButtonFrigorVogn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFrigorVogn.Click
        If MasterVagtPlanDataGridView.SelectedRows.Count > 0 Then
            Dim frigorVognId As Integer = MasterVagtPlanDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value()
            ' Counts the selected vehicle's open trips for today.
            Dim antF As Integer? = MasterVagtPlanTableAdapter.AntalAbneTure(CDate(Today.ToString("dd-MM-yyyy")), frigorVognId)
            ' A null count compares as Nothing, which If treats as false, so a null count shows
            ' the message instead of releasing the vehicle.
            If antF = 0 Then
                ' The driver is notified before the release is written. The grid is then reloaded,
                ' and the selection is moved back by searching the VagtID column for the vehicle
                ' id.
                PushExpoNotes.PushNote(0, frigorVognId, CDate(Today.ToString("dd-MM-yyyy")), "Kontoret har taget din bil.", "")
                MasterVagtPlanTableAdapter.frigorVogn(MasterVagtPlanDataGridView.SelectedRows(0).Cells("DataGridViewTextBoxColumn1").Value())
                Call refreshVagtplan()
                MasterVagtPlanBindingSource.Position = MasterVagtPlanBindingSource.Find("VagtID", frigorVognId)
            Else
                MessageBox.Show("Vognen har igangværende tur, den kan ikke frigøres", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If

    End Sub

End Class
