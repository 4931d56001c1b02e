' Builds a day's driving plan for a given date, either as three WinForms TreeViews or as rows of a
' report table. buildDagsplanVagter fills one tree with shifts, their trips and each trip's
' passengers, one with passengers that have no trip, and one with trips that have no shift.
' newFareNode and newPassNode format the trip and passenger nodes. They share the module-level
' fields (Filler, PassagerNavn, Kunder), so Kunder must be filled before either is called.
' buildKorePlan walks the same trip and passenger views to append one report row per passenger,
' using its own local tables and adapters rather than the module fields.
Option Compare Text

Module Dagsplan
    ''' <summary>
    ''' Set per build in buildDagsplanVagter; when False, trips whose Dato is not null are left out
    ''' of the shift tree.
    ''' </summary>
    Dim VisLukkedeTure As Boolean = False
    ''' <summary>
    ''' Scratch buffer reused by newFareNode; its initial value is always overwritten before use.
    ''' </summary>
    Dim Filler As String = "*****************************************"
    Dim PassagerNavn As String = String.Empty
    Dim Aflysninger As Integer = 0
    Dim TelefonIDok As String = String.Empty
    ''' <summary>
    ''' Scratch row for the customer lookup in newPassNode; it is Nothing when the KundeIdent is not
    ''' found.
    ''' </summary>
    Dim rwKunder As Planner.KunderRow
    ''' <summary>
    ''' Trip ids whose nodes were expanded before the rebuild, so the same nodes can be re-expanded
    ''' afterwards.
    ''' </summary>
    Dim AabneTure As New dsDagsplan.TreeAabneTureDataTable()
    Dim AabneGroups As New dsDagsplan.TreeAabneTureDataTable()
    ''' <summary>
    ''' Expanded shift nodes; the VognID column actually holds the VagtID parsed from a "V" node
    ''' name, and it is looked up again by VagtID.
    ''' </summary>
    Dim AabneVogne As New dsDagsplan.TreeAabneVogneDataTable()
    Dim AabenVogn As dsDagsplan.TreeAabneVogneRow
    Dim AabenTur As dsDagsplan.TreeAabneTureRow
    Dim AabenGroup As dsDagsplan.TreeAabneTureRow
    ''' <summary>
    ''' Customer cache that newPassNode reads by KundeID; buildDagsplanVagter refills it at the
    ''' start of every build.
    ''' </summary>
    Dim Kunder As New Planner.KunderDataTable
    Dim taKunder As New PlannerTableAdapters.KunderTableAdapter
    Dim Vagt As New dsDagsplan.dynVagtDataTable
    Dim taVagt As New dsDagsplanTableAdapters.dynVagtTableAdapter
    ''' <summary>
    ''' Collects the ids of trips that were skipped, one per line: "*&lt;id&gt;" for hidden trips
    ''' with a Dato, and "T&lt;id&gt;" for trips that ended up with no passenger nodes.
    ''' </summary>
    Dim TomKorsel As String
    ''' <summary>
    ''' Running counts of trip and passenger nodes added during a build, reset at the start of
    ''' buildDagsplanVagter.
    ''' </summary>
    Dim OprTure As Integer = 0
    Dim OprPass As Integer = 0

    ''' <summary>
    ''' Walks the subtree below tNode depth-first and records every expanded "V" or "T" node. tNode
    ''' itself is not checked, so the caller handles the top level; "P" and other nodes fall
    ''' through.
    ''' </summary>
    Private Sub getStatus(ByVal tNode As TreeNode)
        Dim objChildNode As TreeNode

        For Each objChildNode In tNode.Nodes
            If objChildNode.IsExpanded Then
                ' Option Compare Text makes this match case-insensitive, so a lowercase "v" prefix
                ' is treated as a shift too.
                Select Case Mid(objChildNode.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = CInt(Mid(objChildNode.Name, 2))
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = CInt(Mid(objChildNode.Name, 2))
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                End Select
            End If
            getStatus(objChildNode)
        Next
    End Sub
    Private Function newFareNode(ByVal rwTur As DataRowView) As TreeNode
        Dim Node As New TreeNode
        Node.ForeColor = Color.Blue
        Node.Name = "T" & CInt(rwTur("KoreturID")).ToString
        If IsDBNull(rwTur("Dato")) Then
            ' A leading "*" marks a trip whose Dato is set; otherwise the first column is a blank.
            Filler = " "
        Else
            Filler = "*"
        End If
        ' Always gives a 38-character prefix, e.g. "*" followed by 37 underscores.
        Filler = Filler.PadRight(38, "_"c)
        If Not IsDBNull(rwTur("KoreturSlutTid")) Then
            ' The Mid statement overwrites characters in place from position 3 without changing
            ' the length. For example, a 14:05 end time gives "*_Slut :14:05" followed by 25
            ' underscores, still 38 characters. An end time takes precedence over a start time and
            ' greys the node.
            Mid(Filler, 3) = "Slut :" & CDate(rwTur("KoreturSlutTid")).ToString("HH:mm")
            Node.ForeColor = Color.Gray
        ElseIf Not IsDBNull(rwTur("KoreturStartTid")) Then
            Mid(Filler, 3) = "Start:" & CDate(rwTur("KoreturStartTid")).ToString("HH:mm")
            Node.BackColor = Color.Azure
        End If
        ' Fixed-width columns: 38-character prefix, a space, SamkorselKode padded to 3, a space,
        ' AfgangTid padded to 7, then both places cut to 28 and padded to 30, and AnkomstTid
        ' padded to 7. PadRight never truncates, so longer code or time values widen their column.
        Node.Text = Filler & " " & rwTur("SamkorselKode").ToString.PadRight(3, " "c) & " " & rwTur("AfgangTid").ToString.PadRight(7) & Mid(rwTur("AfgangSted").ToString, 1, 28).PadRight(30) & Mid(rwTur("AnkomstSted").ToString, 1, 28).PadRight(30) & rwTur("AnkomstTid").ToString.PadRight(7)
        Return Node
    End Function
    ''' <summary>
    ''' Builds a green passenger node named "P"+PassagerID. Its label starts with a 35-character
    ''' name column and is followed by the same trip columns that newFareNode uses.
    ''' </summary>
    Private Function newPassNode(ByVal rwPass As DataRowView) As TreeNode
        Dim Node As New TreeNode
        Node.ForeColor = Color.Green
        ' Icon follows passenger status: 1 red, 2 orange, 3 yellow, anything else the plain icon.
        ' buildKorePlan maps the same codes to Aflyst, Udeblv. and Forgv.
        Select Case CInt(rwPass("status"))
            Case 1
                Node.ImageKey = "PasRoed"
                Node.SelectedImageKey = "PasRoed"
            Case 2
                Node.ImageKey = "PasOrange"
                Node.SelectedImageKey = "PasOrange"
            Case 3
                Node.ImageKey = "PasGul"
                Node.SelectedImageKey = "PasGul"
            Case Else
                Node.ImageKey = "Pas"
                Node.SelectedImageKey = "Pas"
        End Select
        Node.Name = "P" & CInt(rwPass("PassagerID")).ToString
        ' A missing or zero KundeIdent shows a head count instead of a name. An unknown customer,
        ' or one with a null Navn, leaves the name empty.
        If IsDBNull(rwPass("KundeIdent")) OrElse CLng(rwPass("KundeIdent")) = 0 Then
            PassagerNavn = rwPass("AntalPassagerer").ToString & " passagerer."
        Else
            PassagerNavn = String.Empty
            rwKunder = Kunder.FindByKundeID(CLng(rwPass("KundeIdent")))
            If Not rwKunder Is Nothing AndAlso Not rwKunder.IsNavnNull Then
                PassagerNavn = rwKunder.Navn
            End If
        End If
        If Not IsDBNull(rwPass("Bagage")) Then
            PassagerNavn = PassagerNavn + " (" & rwPass("Bagage").ToString & ")"
        End If
        ' Example: KundeIdent 0, AntalPassagerer 3, Bagage "K" and Dato null give " 3 passagerer.
        ' (K)".
        If IsDBNull(rwPass("Dato")) Then
            PassagerNavn = " " & PassagerNavn
        Else
            PassagerNavn = "*" & PassagerNavn
        End If
        ' Mid plus PadRight forces the name column to exactly 35 characters, truncating longer
        ' names.
        Node.Text = Mid(PassagerNavn, 1, 35).PadRight(35) & " " & rwPass("SamkorselKode").ToString.PadRight(3) & " " & rwPass("AfgangTid").ToString.PadRight(7) & Mid(rwPass("AfgangSted").ToString, 1, 28).PadRight(30) & Mid(rwPass("AnkomstSted").ToString, 1, 28).PadRight(30) & rwPass("AnkomstTid").ToString.PadRight(7)
        Return Node
    End Function
    ''' <summary>
    ''' Rebuilds all three trees for Dato while keeping expanded nodes expanded. SelectedNode is
    ''' compared against VagtID, KoreturID and PassagerID alike, so when one number matches several
    ''' kinds, the last assignment in build order wins.
    ''' </summary>
    Public Sub buildDagsplanVagter(ByVal Dato As Date, ByRef Plan As dsDagsplan.dynDagsPlanDataTable, ByRef Ture As dsDagsplan.dynTureDataTable, ByRef planTree As TreeView, ByRef unplanTree As TreeView, ByRef unplanTureTree As TreeView, Optional ByVal SelectedNode As Long = 0)
        Dim vagtTur As DataView
        Dim vagtPass As DataView
        Dim objChildNode As TreeNode
        Dim ikKoreNode As TreeNode
        Dim FareNode As TreeNode
        Dim dropNode As TreeNode
        Dim CurrentPassagerID As String = String.Empty
        Dim unPasgNode As TreeNode
        Dim rwPass As DataRowView
        Dim rwTur As DataRowView
        Dim rwOplister As DataView
        Dim rwOpliste As DataRowView
        Dim vmTure As DataView
        Dim uxPasgNode As TreeNode
        Dim rwUxPass As DataRowView
        Dim rwUxTur As DataRowView
        Dim uxPass As DataView
        Dim ltGroupNode As TreeNode

        TomKorsel = String.Empty
        OprTure = 0
        OprPass = 0
        ' Kunder must be loaded before any newPassNode call below, because that method resolves
        ' customer names from it.
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(Kunder)

        ' DateDiff counts days from Dato to today. Yesterday gives 1, so trips with a Dato are
        ' shown; two days back gives 2, so they are hidden unless the setting is on; future dates
        ' give a negative count and are always shown.
        VisLukkedeTure = (DateDiff(DateInterval.Day, Dato, Today) < 2) OrElse My.Settings.viewLåsteTurePlannerBagud

        ' Expansion state has to be captured here, before the Nodes.Clear calls below discard the
        ' old nodes.
        AabneVogne.Clear()
        AabneTure.Clear()
        ' Top-level nodes are checked here, and getStatus covers everything beneath them.
        For Each objChildNode In planTree.Nodes
            If objChildNode.IsExpanded Then
                Select Case Mid(objChildNode.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = CInt(Mid(objChildNode.Name, 2))
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)
                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = CInt(Mid(objChildNode.Name, 2))
                        AabneTure.AddTreeAabneTureRow(AabenTur)
                    Case Else
                End Select
            End If
            getStatus(objChildNode)
        Next
        ' Only top-level "T" nodes of the unplanned-trips tree are recorded; the "N" group node
        ' falls through.
        AabneGroups.Clear()
        For Each objChildNode In unplanTureTree.Nodes
            If objChildNode.IsExpanded Then
                Select Case Mid(objChildNode.Name, 1, 1)
                    Case "T"
                        AabenGroup = AabneGroups.NewTreeAabneTureRow
                        AabenGroup.KoreTurID = CInt(Mid(objChildNode.Name, 2))
                        AabneGroups.AddTreeAabneTureRow(AabenGroup)
                    Case Else
                End Select
            End If
        Next

        ' BeginUpdate suspends repainting while the trees are cleared and refilled; the matching
        ' EndUpdate calls are at the end.
        planTree.BeginUpdate()
        planTree.Nodes.Clear()
        unplanTree.BeginUpdate()
        unplanTree.Nodes.Clear()
        unplanTureTree.BeginUpdate()
        unplanTureTree.Nodes.Clear()

        taVagt.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taVagt.Fill(Vagt, Dato)

        'fylder vogn plan træet
        For Each rwVagt As dsDagsplan.dynVagtRow In Vagt
            ikKoreNode = New TreeNode
            ikKoreNode.Name = "V" & CInt(rwVagt("VagtID")).ToString
            ikKoreNode.NodeFont = New Font(planTree.Font, FontStyle.Underline)
            ikKoreNode.ImageIndex = 0
            ikKoreNode.SelectedImageIndex = 0
            ' Shift label: vehicle cut to 50 and padded to 88, " - ", TelefonID, then driver name
            ' cut to 26 and padded to 28.
            ikKoreNode.Text = Mid(rwVagt("Vogn").ToString, 1, 50).PadRight(88) & " - " & rwVagt("TelefonID").ToString & Mid(rwVagt("ChaufforNavn").ToString, 1, 26).PadRight(28)
            planTree.Nodes.Add(ikKoreNode)
            If rwVagt.VagtID = SelectedNode Then
                planTree.SelectedNode = ikKoreNode
            End If

            ' Trips assigned to this shift, ordered by departure and then arrival time.
            vagtTur = New DataView(Ture, "Vagt = '" & CInt(rwVagt("VagtID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            vagtTur.Sort = "AfgangTid, AnkomstTid"
            For Each rwTur In vagtTur
                ' Trips with a Dato appear only when VisLukkedeTure is set; otherwise they are
                ' listed in TomKorsel with a "*".
                If VisLukkedeTure OrElse IsDBNull(rwTur("Dato")) Then
                    vagtPass = New DataView(Plan, "KoreturIdent = '" & CLng(rwTur("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                    ' AndAlso binds tighter than OrElse, so a trip qualifies if it has passengers
                    ' or its non-null Status is 9. Trips failing both are dropped without a
                    ' TomKorsel entry.
                    If vagtPass.Count > 0 OrElse Not IsDBNull(rwTur("Status")) AndAlso CInt(rwTur("Status")) = 9 Then
                        FareNode = newFareNode(rwTur)
                        If CLng(rwTur("KoreturID")) = SelectedNode Then
                            planTree.SelectedNode = FareNode
                        End If
                        ' Counts passengers with status 1 so the trip icon can show how many are
                        ' cancelled.
                        Aflysninger = 0
                        For Each rwPass In vagtPass
                            If CInt(rwPass("status")) = 1 Then
                                Aflysninger += 1
                            End If
                            dropNode = newPassNode(rwPass)
                            ' Passengers on a finished (grey) trip are greyed as well.
                            If FareNode.ForeColor = Color.Gray Then dropNode.ForeColor = Color.Gray
                            FareNode.Nodes.Add(dropNode)
                            OprPass += 1
                            If CInt(rwPass("PassagerID")) = SelectedNode Then
                                FareNode.Expand()
                                planTree.SelectedNode = dropNode
                            End If
                        Next
                        ' A status-9 trip with no passengers gets no children and goes to
                        ' TomKorsel instead. Icon example: 3 passengers with 1 cancelled gives
                        ' "TurHalvRoed", 3 of 3 gives "TurRoed", and 0 gives "Tur".
                        If FareNode.Nodes.Count > 0 Then
                            ikKoreNode.Nodes.Add(FareNode)
                            OprTure += 1
                            If Aflysninger = 0 Then
                                FareNode.ImageKey = "Tur"
                                FareNode.SelectedImageKey = "Tur"
                            ElseIf Aflysninger = FareNode.Nodes.Count Then
                                FareNode.ImageKey = "TurRoed"
                                FareNode.SelectedImageKey = "TurRoed"
                            Else
                                FareNode.ImageKey = "TurHalvRoed"
                                FareNode.SelectedImageKey = "TurHalvRoed"
                            End If
                        Else
                            TomKorsel += FareNode.Name & vbCrLf
                            FareNode = Nothing
                        End If
                        vagtPass.Dispose()
                        ' Re-expands a trip that was open before the rebuild.
                        If Not FareNode Is Nothing AndAlso Not AabneTure.FindByKoreTurID(CLng(rwTur("KoreturID"))) Is Nothing Then
                            FareNode.Expand()
                        End If
                    Else
                        vagtPass.Dispose()
                    End If
                Else
                    TomKorsel += "*" & rwTur("KoreturID").ToString & vbCrLf
                End If
            Next
            vagtTur.Dispose()
            ' Restores the shift's expanded state, matched by VagtID.
            If Not AabneVogne.FindByVognID(rwVagt.VagtID) Is Nothing Then
                ikKoreNode.Expand()
            End If
        Next

        ' Fylder de uafhængige passagere
        rwOplister = New DataView(Plan, "KoreturIdent = 0", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
        ' Passengers with KoreturIdent 0 belong to no trip and are added flat to the unplanned
        ' tree.
        For Each rwOpliste In rwOplister
            unPasgNode = newPassNode(rwOpliste)
            unplanTree.Nodes.Add(unPasgNode)
            OprPass += 1
            If CInt(rwOpliste("PassagerID")) = SelectedNode Then
                unplanTree.SelectedNode = unPasgNode
            End If
        Next
        rwOplister.Dispose()

        ' A fixed "Ny gruppe" node named "N" is always the first node of the unplanned-trips tree.
        ltGroupNode = New TreeNode
        ltGroupNode.Name = "N"
        ltGroupNode.Text = "Ny gruppe"
        ltGroupNode.NodeFont = New Font(unplanTureTree.Font, FontStyle.Underline)
        ltGroupNode.ImageKey = "Tur"
        ltGroupNode.SelectedImageKey = "Tur"
        unplanTureTree.Nodes.Add(ltGroupNode)

        ' Trips with Vagt 0 have no shift. Unlike shift trips, they are not filtered by Dato or by
        ' Status 9 here.
        vmTure = New DataView(Ture, "Vagt = 0", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
        For Each rwUxTur In vmTure
            uxPass = New DataView(Plan, "KoreturIdent = '" & CLng(rwUxTur("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            FareNode = newFareNode(rwUxTur)
            Aflysninger = 0
            For Each rwUxPass In uxPass
                If CInt(rwUxPass("status")) = 1 Then
                    Aflysninger += 1
                End If
                uxPasgNode = newPassNode(rwUxPass)
                FareNode.Nodes.Add(uxPasgNode)
                OprPass += 1
                If CInt(rwUxPass("PassagerID")) = SelectedNode Then
                    ' The parent is the trip node, which is not yet in the tree, but its expanded
                    ' state carries over once it is added.
                    uxPasgNode.Parent.Expand()
                    unplanTureTree.SelectedNode = uxPasgNode
                End If
            Next
            ' Same rule as for shift trips: trips without passengers go to TomKorsel, and the
            ' cancellation count picks the icon.
            If FareNode.Nodes.Count > 0 Then
                unplanTureTree.Nodes.Add(FareNode)
                OprTure += 1
                If Aflysninger = 0 Then
                    FareNode.ImageKey = "Tur"
                    FareNode.SelectedImageKey = "Tur"
                ElseIf Aflysninger = FareNode.Nodes.Count Then
                    FareNode.ImageKey = "TurRoed"
                    FareNode.SelectedImageKey = "TurRoed"
                Else
                    FareNode.ImageKey = "TurHalvRoed"
                    FareNode.SelectedImageKey = "TurHalvRoed"
                End If
            Else
                TomKorsel += FareNode.Name & vbCrLf
                FareNode = Nothing
            End If
            ' Selecting an unplanned trip also expands it; a trip dropped above can no longer be
            ' selected.
            If Not FareNode Is Nothing AndAlso CLng(rwUxTur("KoreTurID")) = SelectedNode Then
                FareNode.Expand()
                unplanTureTree.SelectedNode = FareNode
            End If
            uxPass.Dispose()
        Next

        ' Repainting resumes only once all three trees are complete.
        planTree.EndUpdate()
        unplanTree.EndUpdate()
        unplanTureTree.EndUpdate()

        vmTure.Dispose()
    End Sub

    ''' <summary>
    ''' Appends one PlannerKoreListe row per passenger to KorePlan and never clears rows already
    ''' there. Unassigned trips come first, and only when PrintKoreListe is set; then come the trips
    ''' of each shift for Dato.
    ''' </summary>
    Public Sub buildKorePlan(ByVal Dato As Date, ByVal Plan As dsDagsPlan2021.DagsPlanPassagererDataTable, ByVal Ture As dsDagsPlan2021.DagsPlanKoreTureDataTable, ByRef KorePlan As dsRepKoreLister.PlannerKoreListeDataTable)
        ' Local tables and adapters shadow the module fields, so building the report leaves the
        ' tree-building state untouched.
        Dim Vagt As New dsDagsplan.dynVagtDataTable
        Dim taVagt As New dsDagsplanTableAdapters.dynVagtTableAdapter
        taVagt.Connection.ConnectionString = rdSettings.Settings.rdConnStr

        Dim Kunder As New Planner.KunderDataTable
        Dim taKunder As New PlannerTableAdapters.KunderTableAdapter
        taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        taKunder.Fill(Kunder)
        Dim vmPass As DataView
        Dim vmTure As DataView
        Dim rwVmTure As DataRowView
        Dim rwVmPass As DataRowView
        Dim rwKorePlan As dsRepKoreLister.PlannerKoreListeRow
        Dim kunde As Planner.KunderRow

        If My.Settings.PrintKoreListe Then
            ' Unassigned trips (Vagt = 0), which are not tied to any vehicle, hence the empty Vogn
            ' below.
            vmTure = New DataView(Ture, "Vagt = 0", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            vmTure.Sort = "AfgangTid, AnkomstTid"
            For Each rwVmTure In vmTure
                vmPass = New DataView(Plan, "KoreturIdent = '" & CLng(rwVmTure("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                ' A status-9 trip without passengers passes this test but adds no rows, because
                ' the loop below iterates passengers only.
                If vmPass.Count > 0 OrElse Not IsDBNull(rwVmTure("Status")) AndAlso CInt(rwVmTure("Status")) = 9 Then
                    For Each rwVmPass In vmPass
                        rwKorePlan = KorePlan.NewPlannerKoreListeRow
                        ' Trip-level times and places go in the plain columns, and the passenger's
                        ' own times and places go in the pass* columns.
                        rwKorePlan.AfgangTid = rwVmTure("AfgangTid").ToString
                        rwKorePlan.AnkomstTid = rwVmTure("AnkomstTid").ToString
                        rwKorePlan.AfgangSted = rwVmTure("AfgangSted").ToString
                        rwKorePlan.AnkomstSted = rwVmTure("AnkomstSted").ToString
                        ' No customer: head count as the name and KundeIdent 0. If the customer is
                        ' not found or has no name, both fields keep the new row's defaults.
                        If IsDBNull(rwVmPass("KundeIdent")) OrElse CLng(rwVmPass("KundeIdent")) = 0 Then
                            rwKorePlan.KundeNavn = rwVmPass("AntalPassagerer").ToString & " passagerer."
                            rwKorePlan.KundeIdent = 0
                        Else
                            kunde = Kunder.FindByKundeID(CLng(rwVmPass("KundeIdent")))
                            If Not kunde Is Nothing AndAlso Not kunde.IsNavnNull Then
                                rwKorePlan.KundeIdent = kunde.KundeID
                                rwKorePlan.KundeNavn = kunde.Navn
                            End If
                        End If
                        rwKorePlan.PassagerID = CLng(rwVmPass("PassagerID"))
                        rwKorePlan.passAfgangTid = rwVmPass("AfgangTid").ToString
                        rwKorePlan.passAnkomstTid = rwVmPass("AnkomstTid").ToString
                        rwKorePlan.passAfgangSted = rwVmPass("AfgangSted").ToString
                        rwKorePlan.passAnkomstSted = rwVmPass("AnkomstSted").ToString
                        rwKorePlan.KoreTurID = CInt(rwVmTure("KoreturID"))
                        rwKorePlan.Bemarkning = ""
                        rwKorePlan.PassBemarkning = rwVmPass("Bemærkning").ToString
                        rwKorePlan.Bagage = rwVmPass("Bagage").ToString
                        rwKorePlan.Vogn = String.Empty
                        rwKorePlan.ChaufforNavn = ""
                        rwKorePlan.VagtTekst = ""
                        rwKorePlan.Pris = CDec(rwVmPass("pris"))
                        ' Same status codes that newPassNode turns into red, orange and yellow
                        ' icons.
                        Select Case CInt(rwVmPass("status"))
                            Case 3
                                rwKorePlan.Status = "Forgv."
                            Case 2
                                rwKorePlan.Status = "Udeblv."
                            Case 1
                                rwKorePlan.Status = "Aflyst"
                            Case Else
                                rwKorePlan.Status = ""
                        End Select
                        If Not IsDBNull(rwVmPass("AntalPassagerer")) Then
                            rwKorePlan.AntalPassagerer = CInt(rwVmPass("AntalPassagerer"))
                        Else
                            rwKorePlan.AntalPassagerer = 0
                        End If
                        ' The report covers a single day, so the start, end and parameter dates
                        ' are all Dato.
                        rwKorePlan.parmDato = Dato
                        rwKorePlan.StartDato = Dato
                        rwKorePlan.SlutDato = Dato
                        KorePlan.AddPlannerKoreListeRow(rwKorePlan)
                    Next
                    vmPass.Dispose()
                End If
            Next
        End If

        ' Loads the shifts for Dato; the rows below differ from the first part only by carrying
        ' the shift's vehicle in Vogn.
        taVagt.Fill(Vagt, Dato)

        For Each rwVagt As dsDagsplan.dynVagtRow In Vagt
            ' Trips of this shift, ordered by departure and then arrival time, as in the shift
            ' tree.
            Dim vagtTur As New DataView(Ture, "Vagt = '" & CInt(rwVagt("VagtID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            vagtTur.Sort = "AfgangTid, AnkomstTid"
            For Each rwVmTure In vagtTur
                vmPass = New DataView(Plan, "KoreturIdent = '" & CLng(rwVmTure("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                If vmPass.Count > 0 OrElse Not IsDBNull(rwVmTure("Status")) AndAlso CInt(rwVmTure("Status")) = 9 Then
                    For Each rwVmPass In vmPass
                        rwKorePlan = KorePlan.NewPlannerKoreListeRow
                        rwKorePlan.AfgangTid = rwVmTure("AfgangTid").ToString
                        rwKorePlan.AnkomstTid = rwVmTure("AnkomstTid").ToString
                        rwKorePlan.AfgangSted = rwVmTure("AfgangSted").ToString
                        rwKorePlan.AnkomstSted = rwVmTure("AnkomstSted").ToString
                        If IsDBNull(rwVmPass("KundeIdent")) OrElse CLng(rwVmPass("KundeIdent")) = 0 Then
                            rwKorePlan.KundeNavn = rwVmPass("AntalPassagerer").ToString & " passagerer."
                            rwKorePlan.KundeIdent = 0
                        Else
                            kunde = Kunder.FindByKundeID(CLng(rwVmPass("KundeIdent")))
                            If Not kunde Is Nothing AndAlso Not kunde.IsNavnNull Then
                                rwKorePlan.KundeIdent = kunde.KundeID
                                rwKorePlan.KundeNavn = kunde.Navn
                            End If
                        End If
                        rwKorePlan.PassagerID = CLng(rwVmPass("PassagerID"))
                        rwKorePlan.passAfgangTid = rwVmPass("AfgangTid").ToString
                        rwKorePlan.passAnkomstTid = rwVmPass("AnkomstTid").ToString
                        rwKorePlan.passAfgangSted = rwVmPass("AfgangSted").ToString
                        rwKorePlan.passAnkomstSted = rwVmPass("AnkomstSted").ToString
                        rwKorePlan.KoreTurID = CInt(rwVmTure("KoreturID"))
                        rwKorePlan.Bemarkning = ""
                        rwKorePlan.PassBemarkning = rwVmPass("Bemærkning").ToString
                        rwKorePlan.Bagage = rwVmPass("Bagage").ToString
                        ' Only the vehicle is copied from the shift; the driver and shift text
                        ' stay empty.
                        rwKorePlan.Vogn = rwVagt("Vogn").ToString
                        rwKorePlan.ChaufforNavn = ""
                        rwKorePlan.VagtTekst = ""
                        rwKorePlan.Pris = CDec(rwVmPass("pris"))
                        Select Case CInt(rwVmPass("status"))
                            Case 3
                                rwKorePlan.Status = "Forgv."
                            Case 2
                                rwKorePlan.Status = "Udeblv."
                            Case 1
                                rwKorePlan.Status = "Aflyst"
                            Case Else
                                rwKorePlan.Status = ""
                        End Select
                        If Not IsDBNull(rwVmPass("AntalPassagerer")) Then
                            rwKorePlan.AntalPassagerer = CInt(rwVmPass("AntalPassagerer"))
                        Else
                            rwKorePlan.AntalPassagerer = 0
                        End If
                        rwKorePlan.parmDato = Dato
                        rwKorePlan.StartDato = Dato
                        rwKorePlan.SlutDato = Dato
                        KorePlan.AddPlannerKoreListeRow(rwKorePlan)
                    Next
                    vmPass.Dispose()
                End If
            Next
            vagtTur.Dispose()
        Next
    End Sub
End Module
