Option Compare Text
Option Explicit On

Imports System.Globalization
Imports calvaNex.dsUgePlan.TreeAabneTureDataTable
Imports calvaNex.dsUgePlan.TreeAabneVogneDataTable
Imports calvaNex.dsUgePlan
Imports calvaNex.dsUgeplanRediger.EditPassagerDataTable
Imports calvaNex.dsUgeplanRediger.KorePlanDataTable
Imports calvaNex.dsUgeplanRediger

Module UgePlan

    ''' <summary>
    ''' These module-level tables remember which V and T nodes were expanded. BuildUgePlan clears
    ''' and refills them on every call.
    ''' </summary>
    Dim AabneVogne As New TreeAabneVogneDataTable
    Dim AabenVogn As TreeAabneVogneRow
   
    Dim AabneTure As New TreeAabneTureDataTable
    Dim AabenTur As TreeAabneTureRow

    ' til editering af en plan
    Dim tblEditPass As New EditPassagerDataTable
    Dim tblOriginal As New EditPassagerDataTable
    Dim tblPlanPass As New EditPassagerDataTable
    Dim taEditPass As New calvaNex.dsUgeplanRedigerTableAdapters.EditPassagerTableAdapter

    Dim tblEditTur As New dsUgeplanRediger.KorePlanDataTable
    Dim taEditTur As New calvaNex.dsUgeplanRedigerTableAdapters.KorePlanTableAdapter


    ''' <summary>
    ''' P and O are shared by both public functions, P as the loop row and O as the master row, so
    ''' those functions must not run at the same time.
    ''' </summary>
    Dim P As EditPassagerRow
    Dim O As EditPassagerRow

    Dim i As Integer

    ''' <summary>
    ''' Walks the whole subtree depth first. Each child's descendants are visited whether or not
    ''' that child is expanded, so an expanded node under a collapsed parent is still recorded.
    ''' </summary>
    Private Sub getStatus(ByVal tNode As TreeNode)
        ' besøger alle noder i et træ efter rekursivt princip
        For Each c As TreeNode In tNode.Nodes
            If c.IsExpanded Then
                ' The first character of the name picks the table and the rest becomes the id, so
                ' a node named "T42" records KoreTurID 42. Option Compare Text lets a lowercase v
                ' or t match as well.
                Select Case Mid(c.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = Mid(c.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(c.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                        ' shouldn't happen :-)
                End Select
            End If
            getStatus(c)
        Next
    End Sub

    Public Sub BuildUgePlan(tvKorePlan As TreeView, tvPassagerer As TreeView, tvGrupper As TreeView)
        ' ugeplan main entry point når form vises
        AabneVogne.Clear()
        AabneTure.Clear()
        ' først husk hvilke noder der er åbne
        For Each node As TreeNode In tvKorePlan.Nodes
            If node.IsExpanded Then
                Select Case Mid(node.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = Mid(node.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(node.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                        ' shouldn't happen :-)
                End Select
            End If
            getStatus(node)
        Next
        ' nulstil indholdet og vis det igen
        tvKorePlan.Nodes.Clear()
        tvKorePlan.BeginUpdate()
        tvPassagerer.Nodes.Clear()
        tvPassagerer.BeginUpdate()
        tvGrupper.Nodes.Clear()
        tvGrupper.BeginUpdate()

    End Sub
    Public Function sletPassagerUgeplan(PassagerID As Long, Dato As Date) As Integer

        ' slet ALLE planlagte passagerer på denne masterid
        taEditPass.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ' frigoerFraMaster runs before Fill, so the rows are loaded only after it has run for this
        ' passenger and date.
        taEditPass.frigoerFraMaster(PassagerID, Dato)
        taEditPass.Fill(tblEditPass, PassagerID, Dato)
        ' Each loaded row is deleted one at a time. Its trip fare is recalculated only when
        ' KoreTurIdent is above zero.
        For Each P In tblEditPass.Rows
            taEditPass.sletPassager(P.PassagerID)
            If P.KoreTurIdent > 0 Then
                recalcFare(P.KoreTurIdent)
            End If
        Next
        ' og nu masteren
        taEditPass.FillMaster(tblEditPass, PassagerID)
        ' tblEditPass is reused for the master row. When FillMaster finds no row, P becomes
        ' Nothing and the master delete and recalculation are skipped.
        If tblEditPass.Rows.Count > 0 Then P = CType(tblEditPass.Rows(0), EditPassagerRow) Else P = Nothing
        If P IsNot Nothing Then
            sletPassagerUgeplan = taEditPass.sletPassager(P.PassagerID)
            If P.KoreTurIdent > 0 Then
                recalcFare(P.KoreTurIdent)
            End If

        End If
        P = Nothing
        ' The method returns 1 whenever it finishes, whatever count sletPassager gave.
        Return 1


    End Function

    Public Function editPassagerUgeplan(MasterPassagerID As Long, DagsDato As Date, SlutDato As Date) As Integer


        ' nulstil tabeller
        taEditPass.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taEditTur.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        ' først hent master for at kende kredsen
        taEditPass.FillMaster(tblOriginal, MasterPassagerID)
        ' The master must exist, because Rows(0) throws when FillMaster loads no row, and that
        ' happens before anything is deleted.
        O = CType(tblOriginal.Rows(0), EditPassagerRow)

        ' slet alle kommende passagerer
        If SlutDato < Date.MaxValue Then

            i = taEditPass.sletPlanlagte(O.PassagerID, SlutDato)

        End If

        ' hent passagerer fra i morgen OG frem
        taEditPass.Fill(tblEditPass, MasterPassagerID, DagsDato.AddDays(1))
        ' tjek alle passagerer i masteren mod kreds
        Dim week As Integer
        For Each P In tblEditPass.Rows
            ' Odd week numbers give 3 and even ones give 2, so week 7 gives 7 Mod 2 + 2 = 3 and
            ' week 8 gives 2. KoreUger 1 matches every date; any other value keeps only the dates
            ' with that result.
            week = (DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(CDate(P.Dato), CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2
            If O.KoreUger = 1 OrElse O.KoreUger = week Then
                ' behold planlagt passager og opdater attributter dersom de er ændret
                P.KoreUger = O.KoreUger
                ' Matching rows take the master's attributes. A null in the master is copied as a
                ' null rather than leaving the row's old value.
                If Not O.IsAfgangTidNull Then
                    P.AfgangTid = O.AfgangTid
                Else
                    P.SetAfgangTidNull()
                End If
                If Not O.IsAfgangstedNull Then
                    P.Afgangsted = O.Afgangsted
                Else
                    P.SetAfgangstedNull()
                End If
                If Not O.IsAnkomstTidNull Then
                    P.AnkomstTid = O.AnkomstTid
                Else
                    P.SetAnkomstTidNull()
                End If
                If Not O.IsAnkomstStedNull Then
                    P.AnkomstSted = O.AnkomstSted
                Else
                    P.SetAnkomstStedNull()
                End If
                If Not O.IsBemærkningNull Then
                    P.Bemærkning = O.Bemærkning
                Else
                    P.SetBemærkningNull()
                End If
                If Not O.IsbagageNull Then
                    P.bagage = O.bagage
                Else
                    P.SetbagageNull()
                End If

                If Not O.IsAfgangstedNull Then
                    P.Afgangsted = O.Afgangsted
                Else
                    P.SetAfgangstedNull()
                End If

                If Not O.IsAfgangstedNull Then
                    P.Afgangsted = O.Afgangsted
                Else
                    P.SetAfgangstedNull()
                End If


            Else
                ' frigør ikke planlagt passager
                taEditPass.sletPassager(P.PassagerID)
                If P.KoreTurIdent > 0 Then
                    recalcFare(P.KoreTurIdent)
                End If
            End If
        Next
        ' opdater passagerer 
        taEditPass.Update(tblEditPass)

        ' den er nu ikke aktuel længere!
        For Each P In tblEditPass.Rows
            If P.KoreTurIdent > 0 Then
                recalcFare(P.KoreTurIdent)
            End If
        Next

        ' hent ture fra i morgen OG frem til slutdato
        Dim TilDato As Date
        ' The trip range ends at SlutDato but no later than five years from today, so
        ' Date.MaxValue is capped at Today.AddYears(5).
        If SlutDato < Today.AddYears(5) Then
            TilDato = SlutDato
        Else
            TilDato = Today.AddYears(5)
        End If
        taEditTur.Fill(tblEditTur, O.KoreTurIdent, DagsDato.AddDays(1), TilDato, MasterPassagerID)
        TilDato = Date.MinValue
        For Each Tur As dsUgeplanRediger.KorePlanRow In tblEditTur
            ' tjek om denne tur ligger indenfor kredsens gyldighed
            week = (DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(CDate(Tur.Dato), CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2
            If O.KoreUger = 1 OrElse O.KoreUger = week Then
                ' For each trip in a matching week, the result of LockPassenger for the master and
                ' that trip's date is passed to Passenger2Fare with the trip, and then the trip's
                ' fare is recalculated.
                Passenger2Fare(LockPassenger(MasterPassagerID, Tur.Dato), Tur.KoreTurID)
                recalcFare(Tur.KoreTurID)

            End If
        Next
        week = 0

        Return 0

    End Function


End Module
