' Loads one day's shifts, trips and passengers from the database into module-level data tables and
' renders them as three TreeViews: vehicles with their trips and passengers, passengers with no
' trip, and trips with no shift. buildDagsplanTrees first records which vehicle and trip nodes are
' expanded, then calls loadDagsPlan to refill the tables, clears and rebuilds the trees, and
' re-expands the recorded nodes. newFareNode and newPassNode turn single trip and passenger rows
' into fixed-width text nodes, looking up requester and customer data in tables that loadDagsPlan
' must have filled first. Node names are a one-letter kind prefix (V, T, P, N) followed by the ID,
' and the expansion capture parses them back.
Option Compare Text

Module DagsPlan2021
    ''' <summary>
    ''' Trips for the loaded date, shared with the rest of the program; loadDagsPlan refills it and
    ''' buildDagsplanTrees filters it by shift with DataViews.
    ''' </summary>
    Public DagsplanKøreture As New dsDagsPlan2021.DagsPlanKoreTureDataTable
    Public taDagsPlanKøreture As New dsDagsPlan2021TableAdapters.DagsPlanKoreTureTableAdapter

    Public DagsplanPassager As New dsDagsPlan2021.DagsPlanPassagererDataTable
    Public taDagsplanPassager As New dsDagsPlan2021TableAdapters.DagsPlanPassagererTableAdapter

    ''' <summary>
    ''' Shifts for the loaded date; each row becomes one top-level vehicle node in the plan tree.
    ''' </summary>
    Dim tblDagsPlanVagter As New dsDagsPlan2021.DagsplanVagterDataTable
    Dim taDagsPlanVagter As New dsDagsPlan2021TableAdapters.DagsplanVagterTableAdapter

    Dim tblKunde As New dsDagsPlan2021.KunderDataTable
    Dim taKunde As New dsDagsPlan2021TableAdapters.KunderTableAdapter

    Dim tblRekvirent As New dsDagsPlan2021.RekvirentDataTable
    Dim taRekvirent As New dsDagsPlan2021TableAdapters.RekvirentTableAdapter

    ''' <summary>
    ''' Scratch tables of IDs whose nodes were expanded before a rebuild, so the same vehicles and
    ''' trips can be re-expanded afterwards.
    ''' </summary>
    Dim AabenVogn As dsDagsplan.TreeAabneVogneRow
    Dim AabneVogne As New dsDagsplan.TreeAabneVogneDataTable

    Dim AabenTur As dsDagsplan.TreeAabneTureRow
    Dim AabneTure As New dsDagsplan.TreeAabneTureDataTable

    Dim AabenGroup As dsDagsplan.TreeAabneTureRow
    Dim AabneGroups As New dsDagsplan.TreeAabneTureDataTable

    Dim Vagt As dsDagsPlan2021.DagsplanVagterRow
    Dim Kunde As dsDagsPlan2021.KunderRow
    Dim Rekvirent As dsDagsPlan2021.RekvirentRow

    ''' <summary>
    ''' True when trips with a non-null Dato (closed trips, marked "*") are drawn in the plan tree.
    ''' </summary>
    Dim VisLukkedeTure As Boolean = False

    ''' <summary>
    ''' Count of passengers with status 1 on the trip being built, used to choose the trip icon.
    ''' </summary>
    Dim Aflysninger As Integer = 0

    Dim TelefonIDok As String = String.Empty

    ''' <summary>
    ''' Collects the names of trips left out of the trees, one per line; entries with a "*" prefix
    ''' are closed trips that were hidden.
    ''' </summary>
    Private TomKorsel As String

    ''' <summary>
    ''' Running counts of trip and passenger nodes added during one buildDagsplanTrees call.
    ''' </summary>
    Private OprTure As Integer = 0
    Private OprPass As Integer = 0

    ''' <summary>
    ''' Points every table adapter at the configured connection string before filling, so each call
    ''' reads from the current database setting.
    ''' </summary>
    Public Sub loadDagsPlan(ByVal Dato As Date)
        taDagsPlanVagter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taDagsPlanKøreture.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taDagsplanPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunde.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taRekvirent.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        taDagsPlanVagter.Fill(tblDagsPlanVagter, Dato)
        taKunde.Fill(tblKunde)
        taRekvirent.Fill(tblRekvirent)

        Dim DagTxt As String = ""

        Dim DagsStopwatch As Stopwatch = Stopwatch.StartNew

        ' Fills trips using the weekday (1 = Sunday to 7 = Saturday), a week-parity value and the
        ' date itself; week 14 gives (14 Mod 2) + 2 = 2 and week 15 gives 3, so alternate weeks
        ' select different recurring trips.
        taDagsPlanKøreture.Fill(DagsplanKøreture, Microsoft.VisualBasic.Weekday(Dato, FirstDayOfWeek.Sunday), (System.Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Dato, System.Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2, Dato)
        DagsStopwatch.Stop()
        DagTxt &= "Load " & DagsplanKøreture.Count.ToString & " køreture = " & DagsStopwatch.ElapsedMilliseconds.ToString & vbCrLf

        DagsStopwatch = Stopwatch.StartNew
        ' Passengers are filled with the same three parameters as trips, so both tables describe
        ' the same day.
        taDagsplanPassager.Fill(DagsplanPassager, Microsoft.VisualBasic.Weekday(Dato, FirstDayOfWeek.Sunday), (System.Globalization.DateTimeFormatInfo.CurrentInfo.Calendar.GetWeekOfYear(Dato, System.Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Sunday) Mod 2) + 2, Dato)
        DagsStopwatch.Stop()
        DagTxt &= "Load " & DagsplanPassager.Count.ToString & " passagerer = " & DagsStopwatch.ElapsedMilliseconds.ToString & vbCrLf


        DagsStopwatch = Stopwatch.StartNew

        DagsStopwatch.Stop()

        DagTxt &= "Build Trees = " & DagsStopwatch.ElapsedMilliseconds.ToString & vbCrLf

        DagsStopwatch = Nothing
        DagTxt = Nothing
    End Sub

    ''' <summary>
    ''' Walks every descendant of the node recursively and stores the ID after the first character
    ''' of each expanded node whose name starts with V or T; nodes with other prefixes are skipped
    ''' but their children are still visited.
    ''' </summary>
    Private Sub getStatus(ByVal tNode As TreeNode)
        For Each node As TreeNode In tNode.Nodes
            If node.IsExpanded Then
                Select Case Mid(node.Name, 1, 1)
                    Case Is = "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = Mid(node.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case Is = "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(node.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                End Select
            End If
            getStatus(node)
        Next
    End Sub

''' <summary>
''' Builds a trip node whose text is a row of fixed-width columns: a 38-character status field,
''' requester code, departure time and place, arrival place and time.
''' </summary>
Private Function newFareNode(ByVal rwTur As DataRowView) As TreeNode
    Dim TxtDato As String = String.Empty
    Dim TxtSamkørsel As String = String.Empty

    Dim newTreeNode As New TreeNode

    newTreeNode.ForeColor = Color.Blue

    newTreeNode.Name = "T" & CInt(rwTur("KoreturID")).ToString

    ' A non-null Dato marks a closed trip with a leading "*"; the padding then fills the field
    ' with underscores to 38 characters.
    If IsDBNull(rwTur("Dato")) Then
        TxtDato = " "
    Else
        TxtDato = "*"
    End If
    TxtDato = TxtDato.PadRight(38, "_")

    If Not IsDBNull(rwTur("KoreturSlutTid")) Then
        ' The Mid statement overwrites characters from position 3 without changing the length, so
        ' "*" plus "Slut :14:05" stays 38 characters wide; an end time wins over a start time.
        Mid(TxtDato, 3) = "Slut :" & CDate(rwTur("KoreturSlutTid")).ToString("HH:mm")
        newTreeNode.ForeColor = Color.Gray
    ElseIf Not IsDBNull(rwTur("KoreturStartTid")) Then
        Mid(TxtDato, 3) = "Start:" & CDate(rwTur("KoreturStartTid")).ToString("HH:mm")
        newTreeNode.BackColor = Color.Azure
    End If
    ' A missing requester or a null samkørsel code leaves the three-character code column blank.
    Rekvirent = tblRekvirent.FindByRekvirentID(CInt(rwTur("RekvirentIdent")))
    If Rekvirent IsNot Nothing AndAlso Not Rekvirent.IsSamkorselKodeNull Then
        TxtSamkørsel = Rekvirent.SamkorselKode
    Else
        TxtSamkørsel = ""
    End If

    ' Place names are cut to 28 characters and padded to 30, so long names cannot shift the
    ' columns after them.
    newTreeNode.Text = TxtDato & " " &
                    TxtSamkørsel.PadRight(3, " ") & " " &
                    rwTur("AfgangTid").ToString.PadRight(7) &
                    Mid(rwTur("AfgangSted").ToString, 1, 28).PadRight(30) &
                    Mid(rwTur("AnkomstSted").ToString, 1, 28).PadRight(30) &
                    rwTur("AnkomstTid").ToString.PadRight(7)

    TxtSamkørsel = Nothing
    TxtDato = Nothing

    Return newTreeNode
End Function

''' <summary>
''' Builds a passenger node whose icon follows its status (1 red, 2 orange, 3 yellow, anything else
''' plain) and whose text uses the same columns as a trip node, except for a 35-character first
''' field.
''' </summary>
Private Function newPassNode(ByVal rwPass As DataRowView) As TreeNode
    Dim TxtDato As String = String.Empty
    Dim TxtSamkørsel As String = String.Empty

    Dim newTreeNode As New TreeNode

    newTreeNode.ForeColor = Color.Green

    Select Case CInt(rwPass("status"))
        Case Is = 1
            newTreeNode.ImageKey = "PasRoed"
            newTreeNode.SelectedImageKey = "PasRoed"
        Case Is = 2
            newTreeNode.ImageKey = "PasOrange"
            newTreeNode.SelectedImageKey = "PasOrange"
        Case Is = 3
            newTreeNode.ImageKey = "PasGul"
            newTreeNode.SelectedImageKey = "PasGul"
        Case Else
            newTreeNode.ImageKey = "Pas"
            newTreeNode.SelectedImageKey = "Pas"
    End Select

    newTreeNode.Name = "P" & CInt(rwPass("PassagerID")).ToString

    ' With no customer (null or 0) the first field shows the passenger count, e.g. "3
    ' passagerer."; otherwise it shows the customer name, or nothing if that customer is not
    ' found.
    If IsDBNull(rwPass("KundeIdent")) OrElse CLng(rwPass("KundeIdent")) = 0 Then
        TxtDato = rwPass("AntalPassagerer").ToString & " " & "passagerer."
    Else
        Kunde = tblKunde.FindByKundeID(CLng(rwPass("KundeIdent")))
        If Kunde IsNot Nothing AndAlso Not Kunde.IsKundeNavnNull Then
            TxtDato = Kunde.KundeNavn
        Else
            TxtDato = String.Empty
        End If
    End If

    If Not IsDBNull(rwPass("Bagage")) Then
        TxtDato &= " (" & rwPass("Bagage").ToString & ")"
    End If

    ' The "*" or space prefix is added after the baggage text, so it always sits in front of the
    ' name or count.
    If IsDBNull(rwPass("Dato")) Then
        TxtDato = " " & TxtDato
    Else
        TxtDato = "*" & TxtDato
    End If

    Rekvirent = tblRekvirent.FindByRekvirentID(CInt(rwPass("RekvirentIdent")))
    If Rekvirent IsNot Nothing AndAlso Not Rekvirent.IsSamkorselKodeNull Then
        TxtSamkørsel = Rekvirent.SamkorselKode
    Else
        TxtSamkørsel = String.Empty
    End If

    newTreeNode.Text = Mid(TxtDato, 1, 35).PadRight(35) & " " &
                    TxtSamkørsel.PadRight(3) & " " &
                    rwPass("AfgangTid").ToString.PadRight(7) &
                    Mid(rwPass("AfgangSted").ToString, 1, 28).PadRight(30) &
                    Mid(rwPass("AnkomstSted").ToString, 1, 28).PadRight(30) &
                    rwPass("AnkomstTid").ToString.PadRight(7)
    TxtSamkørsel = Nothing
    TxtDato = Nothing

    Return newTreeNode
End Function

    ''' <summary>
    ''' Rebuilds all three trees for the date; SelectedNode is compared with shift, trip and
    ''' passenger IDs alike, and the last node that matches becomes the selection.
    ''' </summary>
    Public Sub buildDagsplanTrees(ByVal Dato As Date,
ByRef planTree As TreeView, ByRef unplanTree As TreeView, ByRef unplanTureTree As TreeView,
    Optional ByVal SelectedNode As Long = 0)
        Dim newTreeNode As New TreeNode
        Dim TxtDato As String = String.Empty
        Dim TxtSamkørsel As String = String.Empty

        TomKorsel = String.Empty

        ' The module-level counters are zeroed here so that each rebuild starts its counts fresh.
        OprTure = 0
        OprPass = 0

        ' Skal lukkede ture vises
        VisLukkedeTure = DateDiff(DateInterval.Day, Dato, Today, FirstDayOfWeek.Sunday) < 2 OrElse My.Settings.viewLåsteTurePlannerBagud

        ' Træ udvidelse i turplanner
        AabneVogne.Clear()
        AabneTure.Clear()

        ' Top-level nodes are checked here and getStatus covers their descendants; this must run
        ' before the trees are cleared below, or the expansion state would be lost.
        For Each node As TreeNode In planTree.Nodes
            If node.IsExpanded Then
                Select Case Mid(node.Name, 1, 1)
                    Case Is = "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = Mid(node.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case Is = "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(node.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                End Select
            End If
            getStatus(node)
        Next

        ' Only top-level expanded trip nodes of the unassigned-trips tree are recorded; their
        ' children are not walked.
        AabneGroups.Clear()
        For Each node As TreeNode In unplanTureTree.Nodes
            If node.IsExpanded Then
                Select Case Mid(node.Name, 1, 1)
                    Case Is = "T"
                        AabenGroup = AabneGroups.NewTreeAabneTureRow
                        AabenGroup.KoreTurID = Mid(node.Name, 2)
                        AabneGroups.AddTreeAabneTureRow(AabenGroup)
                    Case Else
                End Select
            End If
        Next
        ' Tables are refreshed after the expansion state is captured and before any nodes are
        ' built, because the node builders read the customer and requester tables filled here.
        loadDagsPlan(Dato)

        ' Drawing is suspended on all three trees until EndUpdate at the end, so the many
        ' additions do not cause repeated repaints.
        planTree.BeginUpdate()
        planTree.Nodes.Clear()
        unplanTree.BeginUpdate()
        unplanTree.Nodes.Clear()
        unplanTureTree.BeginUpdate()
        unplanTureTree.Nodes.Clear()

        ' The module-level Vagt field serves as the loop variable, so after the loop it holds the
        ' last shift row.
        For Each Vagt In tblDagsPlanVagter.Rows
            Dim VognNode As New TreeNode

            VognNode.Name = "V" & Vagt.VagtID.ToString
            VognNode.NodeFont = New Font(New Font(planTree.Font, FontStyle.Bold), FontStyle.Underline)
            VognNode.ImageIndex = 0
            VognNode.SelectedImageIndex = 0

            If Vagt.IsChaufforNavnNull Then
                TxtSamkørsel = ""
            Else
                TxtSamkørsel = Vagt.ChaufforNavn
            End If
            ' The vehicle name is cut to 50 and padded to 88 characters, followed by the phone ID
            ' and at most 26 characters of the driver name.
            VognNode.Text = Mid(Vagt.Vogn, 1, 50).PadRight(88) & " - " & Vagt.TelefonID & Mid(TxtSamkørsel, 1, 26).PadRight(28)
            planTree.Nodes.Add(VognNode)

            If Vagt.VagtID = SelectedNode Then planTree.SelectedNode = VognNode

            ' Selects this shift's trips in departure-then-arrival order.
            Dim rvTure As New DataView(DagsplanKøreture, "Vagt = '" & Vagt.VagtID.ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows) With {.Sort = "AfgangTid, AnkomstTid"}
            For Each rwTur As DataRowView In rvTure
                ' VisLukkedeTure was set above: true when the date is at most one day before today
                ' (DateDiff below 2) or the setting to show past locked trips is on; otherwise
                ' only trips with a null Dato are drawn.
                If VisLukkedeTure OrElse IsDBNull(rwTur("Dato")) Then
                    Dim rvPass As New DataView(DagsplanPassager, "KoreturIdent = '" & CLng(rwTur("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                    ' A cancelled trip passes this test even with no passengers, but the
                    ' node-count check below then drops it into TomKorsel.
                    If rvPass.Count > 0 OrElse (Not IsDBNull(rwTur("Status")) AndAlso CInt(rwTur("Status")) = Globals.enumKorselStatus.Aflyst) Then
                        newTreeNode = newFareNode(rwTur)

                        If CLng(rwTur("KoreturID")) = SelectedNode Then planTree.SelectedNode = newTreeNode

                        Aflysninger = 0

                        For Each rwPass As DataRowView In rvPass
                            If CInt(rwPass("status")) = 1 Then Aflysninger += 1

                            Dim newNode As TreeNode = newPassNode(rwPass)
                            ' Passengers under a finished (gray) trip are grayed as well.
                            If newTreeNode.ForeColor = Color.Gray Then newNode.ForeColor = Color.Gray

                            newTreeNode.Nodes.Add(newNode)
                            OprPass += 1
                            ' Selecting a passenger expands its trip so that the selected node is
                            ' visible.
                            If CInt(rwPass("PassagerID")) = SelectedNode Then
                                newTreeNode.Expand()
                                planTree.SelectedNode = newNode
                            End If
                        Next
                        If newTreeNode.Nodes.Count > 0 Then
                            VognNode.Nodes.Add(newTreeNode)
                            OprTure += 1

                            ' Icon choice from cancellations: 0 of 3 passengers gives "Tur", 3 of
                            ' 3 gives "TurRoed", and 1 of 3 gives "TurHalvRoed".
                            If Aflysninger = 0 Then
                                newTreeNode.ImageKey = "Tur"
                                newTreeNode.SelectedImageKey = "Tur"
                            ElseIf Aflysninger = newTreeNode.Nodes.Count Then
                                newTreeNode.ImageKey = "TurRoed"
                                newTreeNode.SelectedImageKey = "TurRoed"
                            Else
                                newTreeNode.ImageKey = "TurHalvRoed"
                                newTreeNode.SelectedImageKey = "TurHalvRoed"
                            End If
                        Else
                            ' Trips without passenger nodes are not added; their node name, such
                            ' as "T123", is logged instead.
                            TomKorsel &= newTreeNode.Name & vbCrLf
                            newTreeNode = Nothing
                        End If
                        rvPass.Dispose()
                        ' Re-expands the trip if its ID was recorded as expanded before the
                        ' rebuild.
                        If newTreeNode IsNot Nothing AndAlso AabneTure.FindByKoreTurID(CLng(rwTur("KoreturID"))) IsNot Nothing Then newTreeNode.Expand()
                    End If
                Else
                    TomKorsel &= "*" & rwTur("KoreturID").ToString & vbCrLf
                End If
            Next
            rvTure.Dispose()
            ' Re-expands the vehicle after its trips are attached, if it was expanded before the
            ' rebuild.
            If AabneVogne.FindByVognID(Vagt.VagtID) IsNot Nothing Then VognNode.Expand()
        Next

        ' Passengers with KoreturIdent 0 have no trip and are listed flat in the unplanned tree.
        Dim rvPassU As New DataView(DagsplanPassager, "KoreturIdent = 0", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
        Dim newNodeU As TreeNode
        For Each rwPass As DataRowView In rvPassU
            newNodeU = newPassNode(rwPass)
            unplanTree.Nodes.Add(newNodeU)
            OprPass += 1

            If CInt(rwPass("PassagerID")) = SelectedNode Then
                unplanTree.SelectedNode = newNodeU
            End If
        Next
        rvPassU.Dispose()

        ' A fixed "Ny gruppe" node named "N" is always the first node of the unassigned-trips
        ' tree.
        Dim newNodeTU As New TreeNode
        newNodeTU.Name = "N"
        newNodeTU.Text = "Ny gruppe"
        newNodeTU.NodeFont = New Font(New Font(unplanTureTree.Font, FontStyle.Bold), FontStyle.Underline)
        newNodeTU.ImageKey = "Tur"
        newNodeTU.SelectedImageKey = "Tur"
        unplanTureTree.Nodes.Add(newNodeTU)

        ' Trips with Vagt 0 have no shift; unlike the plan tree, closed trips are not filtered out
        ' here and there is no cancellation test.
        Dim rvTure2 As New DataView(DagsplanKøreture, "Vagt = 0", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
        For Each rwTur As DataRowView In rvTure2

            Dim rvPass As New DataView(DagsplanPassager, "KoreturIdent = '" & CLng(rwTur("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            newTreeNode = newFareNode(rwTur)

            Aflysninger = 0

            For Each rwPass As DataRowView In rvPass
                If CInt(rwPass("status")) = 1 Then Aflysninger += 1
                Dim newNode As TreeNode = newPassNode(rwPass)

                newTreeNode.Nodes.Add(newNode)
                OprPass += 1
                If CInt(rwPass("PassagerID")) = SelectedNode Then
                    ' The passenger was just added to newTreeNode, so Parent is that trip node and
                    ' expanding it reveals the selection.
                    newNode.Parent.Expand()
                    unplanTureTree.SelectedNode = newNode
                End If
            Next
            If newTreeNode.Nodes.Count > 0 Then
                unplanTureTree.Nodes.Add(newTreeNode)
                OprTure += 1
                If Aflysninger = 0 Then
                    newTreeNode.ImageKey = "Tur"
                    newTreeNode.SelectedImageKey = "Tur"
                ElseIf Aflysninger = newTreeNode.Nodes.Count Then
                    newTreeNode.ImageKey = "TurRoed"
                    newTreeNode.SelectedImageKey = "TurRoed"
                Else
                    newTreeNode.ImageKey = "TurHalvRoed"
                    newTreeNode.SelectedImageKey = "TurHalvRoed"
                End If
            Else
                TomKorsel &= newTreeNode.Name & vbCrLf
                newTreeNode = Nothing
            End If
            ' Here the trip itself can also be the selection, and it is expanded when chosen.
            If newTreeNode IsNot Nothing AndAlso CLng(rwTur("KoreTurID")) = SelectedNode Then
                newTreeNode.Expand()
                unplanTureTree.SelectedNode = newTreeNode
            End If
            rvPass.Dispose()
        Next

        rvTure2.Dispose()

        ' Ending the updates repaints each tree once with its full contents.
        planTree.EndUpdate()
        unplanTree.EndUpdate()
        unplanTureTree.EndUpdate()

    End Sub

End Module
