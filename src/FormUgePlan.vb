' Presents the plan for one weekday in three TreeViews and lets the user move rows between them by
' drag and drop. Every node's Name is a one-letter kind (V, T, P, or N for the single new-group
' node) followed by a row ID, and every handler parses that prefix with Mid to learn what a node
' is and which row it stands for. Load sets connection strings and images, then calls Activated,
' which fills the editable tables through getData and rebuilds all three trees through
' refreshTrees; the tree builders read only the two view tables, which refreshTrees refills
' itself. A drag starts in TreeView_ItemDrag, which stores the source tur and passenger IDs in
' form fields; each DragOver handler allows only the moves its DragDrop twin handles, and each
' drop saves the changed rows through the table adapters, calls Locking.recalcFare and
' ModulePushToDagsPlan.PushPass2DagsPlan, and rebuilds the trees.
Option Compare Text
Option Strict Off
Option Explicit On
Public Class FormUgePlan
    '-------- Passagerer --------
    Dim Kunder As New dsUgePlan.KunderDataTable
    ''' <summary>
    ''' Every table adapter gets its connection string from rdSettings in Load, so none of them may
    ''' be filled or updated before Load has run.
    ''' </summary>
    Dim taKunder As New dsUgePlanTableAdapters.KunderTableAdapter
    ''' <summary>
    ''' Scratch row for the customer lookup in newPassagerNode; it holds whatever the last lookup
    ''' returned, which can be Nothing.
    ''' </summary>
    Dim Kunde As dsUgePlan.KunderRow
    Dim strKundeNavn As String = String.Empty

    '-------- Planlagte ture --------
    Dim KorePlan As New dsUgePlan.KorePlanDataTable
    ''' <summary>
    ''' KorePlan is the editable tur table filled by getData; opretTur adds rows to it, the drop
    ''' handlers change its Vagt column, and taKorePlan writes the changes back.
    ''' </summary>
    Dim taKorePlan As New dsUgePlanTableAdapters.KorePlanTableAdapter
    ''' <summary>
    ''' Tur and Passager are shared scratch rows; every handler that uses them assigns them first,
    ''' so no value carries meaning between calls.
    ''' </summary>
    Dim Tur As dsUgePlan.KorePlanRow

    '-------- Iselsestræet --------
    Dim ViewKorePlan As New dsUgePlan.viewKoreplanDataTable
    ''' <summary>
    ''' ViewKorePlan and ViewKorePlanPassager are the only sources the tree builders read;
    ''' refreshTrees refills both on every rebuild, while getData never touches them.
    ''' </summary>
    Dim taViewKorePlan As New dsUgePlanTableAdapters.viewKoreplanTableAdapter

    Dim KorePlanPassager As New dsUgePlan.KorePlanPassagerDataTable
    ''' <summary>
    ''' Editable passenger table; drop handlers find the dragged row by CurrPassenger and change its
    ''' KoreTurIdent, and 0 is the value the unplanned tree filters the view on.
    ''' </summary>
    Dim taKorePlanPassager As New dsUgePlanTableAdapters.KorePlanPassagerTableAdapter
    Dim Passager As dsUgePlan.KorePlanPassagerRow

    Dim ViewKorePlanPassager As New dsUgePlan.viewKoreplanPassagerDataTable
    Dim taViewKorePlanPassager As New dsUgePlanTableAdapters.viewKoreplanPassagerTableAdapter

    Dim VagtPlan As New dsUgePlan.VagtDataTable
    ''' <summary>
    ''' Supplies the top-level nodes of TreeViewKorePlan, one per row, in table order.
    ''' </summary>
    Dim taVagtPlan As New dsUgePlanTableAdapters.VagtTableAdapter

    Dim Filler As String = String.Empty
    Dim PassagerNavn As String = String.Empty

    '-------- Opdateret Klargjort Tur (pushet Dagsplan) --------------------------
    Dim KlargjorteTure As New dsUgePlan.KlargjorteTureDataTable
    ''' <summary>
    ''' Filled per drop for Today and one tur ID; the drop handlers either lock the passenger for
    ''' each returned Dato or copy a new Vagt into every returned row.
    ''' </summary>
    Dim taKlargjorteTure As New dsUgePlanTableAdapters.KlargjorteTureTableAdapter
    Dim KlarTur As dsUgePlan.KlargjorteTureRow

    '-------- Klar passagerer (pushet Dagsplan) --------------------------
    Dim tblKlargjortePass As New dsUgePlan.KlargjortePassagerDataTable
    Dim taKlargjortePass As New dsUgePlanTableAdapters.KlargjortePassagerTableAdapter
    Dim KlarPass As dsUgePlan.KlargjortePassagerRow
    Dim tmpPass As Long = 0

    '-------- Træ --------
    Dim tmpTure As New dsUgePlan.tmpTureDataTable
    Dim tTur As dsUgePlan.tmpTureRow

    '-------- Aabne vogne i træet --------
    Dim AabneVogne As New dsUgePlan.TreeAabneVogneDataTable
    ''' <summary>
    ''' AabneVogne, AabneTure and AabneUnplanTure hold the IDs of expanded nodes from the moment
    ''' refreshTrees records them until the builders have re-expanded them, so a rebuild keeps the
    ''' user's open branches.
    ''' </summary>
    Dim AabenVogn As dsUgePlan.TreeAabneVogneRow

    '-------- Aabne ture i træet --------
    Dim AabneTure As New dsUgePlan.TreeAabneTureDataTable
    Dim AabenTur As dsUgePlan.TreeAabneTureRow

    '-------- Aabne unplanlagte ture i træet --------
    Dim AabneUnplanTure As New dsUgePlan.TreeAabneTureDataTable
    Dim AabenUnplanTur As dsUgePlan.TreeAabneTureRow

    ''' <summary>
    ''' Result of taKorePlan.sletTur; ButtonSletTur_Click treats 0 as a refused delete and anything
    ''' else as success.
    ''' </summary>
    Dim sletTur As Integer = 0
    Dim tmpTur As Long = 0
    ''' <summary>
    ''' Shared by the tur loops of both tree builders: set True per tur, cleared by any green
    ''' passenger node, and the tur node is painted gray when it is still True after its passengers.
    ''' </summary>
    Dim turHviler As Boolean
    Dim lockDato As Date = Today

    Dim draggedNodeType As String = ""
    ''' <summary>
    ''' Written by TreeView_ItemDrag; the DragOver and DragDrop handlers declare their own local
    ''' draggedNode from the drag data and do not read this field.
    ''' </summary>
    Dim draggedNode As TreeNode
    Dim draggedNodeTree As TreeView

    Dim AfgivendeVagt As Long = 0
    ''' <summary>
    ''' AfgivendeTur, AfgivendeVagt and CurrPassenger describe where the current drag started; only
    ''' TreeView_ItemDrag writes them, the drop handlers read AfgivendeTur and CurrPassenger, and 0
    ''' means the drag had no source tur or passenger.
    ''' </summary>
    Dim AfgivendeTur As Long = 0
    Dim CurrPassenger As Long = 0
    ''' <summary>
    ''' Counts turs that had no passenger rows in the view during the last rebuild; refreshTrees
    ''' resets it to 0 before the builders run.
    ''' </summary>
    Dim TomKorsel As Integer

    ''' <summary>
    ''' Node fonts shared by every rebuild of the trees.
    ''' </summary>
    Dim fontVagt As Font
    ''' <summary>
    ''' Both fonts are built in Load from TreeViewKorePlan's font and released in
    ''' FormUgePlan_Disposed.
    ''' </summary>
    Dim fontPass As Font

    ''' <summary>
    ''' Runs on every activation, so returning to the form reloads all editable tables and rebuilds
    ''' the trees from scratch with no node name to reselect.
    ''' </summary>
    Private Sub FormUgePlan_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Mono activates an MDI child before its Load has run; Load then activates it itself.
        If DsUgePlan.Ugedag.Rows.Count = 0 Then Return
        ' The three labels show node IDs only when the ShowTestID setting is on; the AfterSelect
        ' handlers fill them under the same setting.
        Label3.Visible = My.Settings.ShowTestID
        Label4.Visible = My.Settings.ShowTestID
        Label5.Visible = My.Settings.ShowTestID

        ' Weekday counts from Sunday as 1 by default, so a masterDato on a Monday selects value 2;
        ' that number becomes the AutoType filter of every tree builder and the AutoType of turs
        ' made by opretTur.
        ComboBoxUgedag.SelectedValue = Weekday(TaxaPlan.masterDato)

        ' getData must run before refreshTrees because newPassagerNode looks names up in Kunder
        ' and createTreeViewKorePlan walks VagtPlan, and only getData fills those tables.
        getData()
        refreshTrees(String.Empty)
    End Sub

    ''' <summary>
    ''' Each setup step sits in its own Try, so a failure shows a numbered message box and Load
    ''' carries on with the remaining steps.
    ''' </summary>
    Private Sub FormUgePlan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor

        Try
            ' Must precede any Fill or Update below and in getData; if it fails, the later fills
            ' report their own errors.
            taVagtPlan.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taKorePlan.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taViewKorePlan.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taKorePlanPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taViewKorePlanPassager.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taKunder.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taKlargjorteTure.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            taKlargjortePass.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Catch ex As Exception
            MsgBox("FormUgePlan_Load(1):" & ex.Message)
        End Try

        '------------- Ugedage ------------------
        Try
            ' Activated returns at once while Ugedag is empty, so if this fill fails or returns no
            ' rows the trees are never built.
            UgedagTableAdapter.Connection.ConnectionString = rdSettings.Settings.rdConnStr
            Me.UgedagTableAdapter.Fill(Me.DsUgePlan.Ugedag)
        Catch ex As Exception
            MsgBox("FormUgePlan_Load(2):" & ex.Message)
        End Try

        Try
            ' The builders pick images by key ("Tur", "Pas") and vagt nodes by index 0, so the
            ' list must be attached before any node is created.
            Me.TreeViewKorePlan.ImageList = TaxaPlan.imgList
            Me.TreeViewIkkePlanlagte.ImageList = TaxaPlan.imgList
            Me.TreeViewGrupper.ImageList = TaxaPlan.imgList
        Catch ex As Exception
            MsgBox("FormUgePlan_Load(setImageList):" & ex.Message)
        End Try

        ' The node builders assign these fonts, so they have to exist before the Activated call at
        ' the end of Load.
        fontVagt = New Font(TreeViewKorePlan.Font, FontStyle.Underline)
        fontPass = New Font(TreeViewKorePlan.Font, FontStyle.Regular)

        Me.ButtonSoeg.ImageList = TaxaPlan.imgList
        Me.ButtonSoeg.ImageKey = "Search"

        Me.ButtonClearSoeg.ImageList = TaxaPlan.imgList
        Me.ButtonClearSoeg.ImageKey = "SearchEnd"

        ' Toolbar buttons take their images by key from the same shared list.
        Me.PlannedToolStrip.ImageList = TaxaPlan.imgList
        Me.ButtonXpandVogne.ImageKey = "Bil"
        Me.ButtonXpandTure.ImageKey = "Tur"
        Me.ButtonExcel.ImageKey = "Excel"
        Me.ButtonPDF.ImageKey = "adobe"
        Me.ButtonXpandPassagerer.ImageKey = "Pas"
        Me.ButtonEditPassager.ImageKey = "editDoc"
        Me.ButtonSletTur.ImageKey = "deleteDoc"
        Me.ButtonKontantPris.ImageKey = "Penge"

        Me.PassagerToolStrip.ImageList = TaxaPlan.imgList
        Me.ButtonOpretPassager.ImageKey = "newDoc"
        Me.ButtonRedigerPassager.ImageKey = "editDoc"
        Me.ButtonSletPassager.ImageKey = "deleteDoc"

        Me.GrpToolStrip.ImageList = TaxaPlan.imgList
        Me.ButtonEditPass.ImageKey = "editDoc"

        Me.Cursor = Cursors.Default
        ' Performs the first data load and tree build now that images and fonts are ready; the
        ' Ugedag guard in Activated passes once the fill above returned rows.
        FormUgePlan_Activated(Me, EventArgs.Empty)

    End Sub

    Private Sub ComboBoxUgedag_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxUgedag.SelectionChangeCommitted
        ' Only the view tables are refilled here, through refreshTrees; KorePlan,
        ' KorePlanPassager, VagtPlan and Kunder keep their loaded rows and only the AutoType
        ' filter of the builders changes.
        refreshTrees(String.Empty)
    End Sub

    ''' <summary>
    ''' Fills the four editable tables the handlers search and update; each Fill has its own Try so
    ''' a failing table is reported by name and the others still load.
    ''' </summary>
    Private Sub getData()
        Me.Cursor = Cursors.WaitCursor

        Try
            taKunder.Fill(Kunder)
        Catch ex As Exception
            MsgBox("FormUgePlan.GetData(taKunder):" & ex.Message)
        End Try

        Try
            taVagtPlan.Fill(Me.VagtPlan)
        Catch ex As Exception
            MsgBox("FormUgePlan.GetData(taVagtPlan):" & ex.Message)
        End Try

        Try
            taKorePlan.Fill(KorePlan)
        Catch ex As Exception
            MsgBox("FormUgePlan.GetData(taKorePlan):" & ex.Message)
        End Try

        Try
            taKorePlanPassager.Fill(KorePlanPassager)
        Catch ex As Exception
            MsgBox("FormUgePlan.GetData(taKorePlanPassager):" & ex.Message)
        End Try

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds a new KorePlan row from a passenger row, saves it at once and returns its KoreTurID;
    ''' callers look the row up again with FindByKoreTurID, link the passenger to it and set its
    ''' Vagt.
    ''' </summary>
    Private Function opretTur(ByRef Passager As dsUgePlan.KorePlanPassagerRow, ByVal AutoType As Integer) As Long
        Dim KorePlanTur As dsUgePlan.KorePlanRow = KorePlan.NewKorePlanRow

        ' Columns the passenger row cannot supply are set to null or zero, so the new row carries
        ' no price, chauffeur or vehicle data.
        KorePlanTur.SetDatoNull()
        KorePlanTur.KorselIdent = 0
        KorePlanTur.SetMasterKoreTurIdentNull()
        KorePlanTur.AutoType = AutoType
        KorePlanTur.SetAutoDatoNull()

        ' Typed rows throw when a null column is read through its property, so each optional value
        ' is copied only after its Is...Null check and otherwise set to null.
        If Passager.IsAfgangTidNull Then
            KorePlanTur.SetAfgangTidNull()
        Else
            KorePlanTur.AfgangTid = Passager.AfgangTid
        End If

        If Passager.IsAnkomstTidNull Then
            KorePlanTur.SetAnkomstTidNull()
        Else
            KorePlanTur.AnkomstTid = Passager.AnkomstTid
        End If

        If Passager.IsAfgangstedNull Then
            KorePlanTur.SetAfgangStedNull()
        Else
            KorePlanTur.AfgangSted = Passager.Afgangsted
        End If

        If Passager.IsAnkomstStedNull Then
            KorePlanTur.SetAnkomstStedNull()
        Else
            KorePlanTur.AnkomstSted = Passager.AnkomstSted
        End If

        KorePlanTur.SetBemarkningNull()
        KorePlanTur.Status = 0
        KorePlanTur.Pris = 0
        KorePlanTur.PrisKode = 0
        KorePlanTur.FakturaSats = 0
        KorePlanTur.Distance = 0

        If Passager.IsRekvirentIdentNull Then
            KorePlanTur.SetRekvirentIdentNull()
        Else
            KorePlanTur.RekvirentIdent = Passager.RekvirentIdent
        End If

        KorePlanTur.ManualChanged = False
        KorePlanTur.SetVognNummerNull()
        KorePlanTur.KoreUger = 1
        KorePlanTur.SetVognNull()
        KorePlanTur.SetChaufforNull()
        ' A new tur starts with Vagt 0, which is the filter createTreeViewGrupper uses; the drop
        ' onto a vagt node overwrites it afterwards.
        KorePlanTur.Vagt = 0
        KorePlanTur.ChaufforPrisKode = 0
        KorePlanTur.ChaufforSats = 0
        KorePlanTur.ChaufforFastPris = 0
        KorePlanTur.chDistance = 0
        KorePlanTur.chPris = 0
        KorePlanTur.chPrisType = 0
        KorePlanTur.chFlex = 0
        KorePlanTur.chFlexBrugerBetaling = 0
        KorePlanTur.SetchStartTidNull()
        KorePlanTur.SetchSlutTidNull()
        KorePlanTur.chTidType = 0
        KorePlanTur.SetBeregnetTidNull()
        KorePlanTur.SetchAndetStartTidNull()
        KorePlanTur.SetchAndetSlutTidNull()
        KorePlanTur.chAfregning = 0

        ' The row is added and saved before the passenger refers to it, so the KoreTurIdent the
        ' callers save points at a stored tur.
        KorePlan.AddKorePlanRow(KorePlanTur)
        taKorePlan.Update(KorePlan)

        ' Callers pass this value to FindByKoreTurID, so it must be the key the row has in
        ' KorePlan after Update.
        Return KorePlanTur.KoreTurID
    End Function

    ''' <summary>
    ''' Fills a new, empty tur node with a fixed-width text made of padded columns and names it "T"
    ''' plus KoreturID; returns False when any value fails to convert, and callers then skip the
    ''' tur.
    ''' </summary>
    Private Function newFareNode(ByVal tur As DataRowView, ByRef turnode As TreeNode) As Boolean
        Try
            turnode.ForeColor = Drawing.Color.Blue
            turnode.ImageKey = "Tur"
            turnode.SelectedImageKey = "Tur"
            turnode.Name = "T" & CDbl(tur.Item("KoreturID")).ToString
            ' The price prefix and the padding together always come to 38 characters: for Pris 150
            ' the text is "_150" plus 34 underscores, the same width the Else branch pads to.
            If CDec(tur.Item("Pris")) > 0 Then
                turnode.Text = "_" & tur.Item("pris").ToString & turnode.Text.PadRight(37 - tur.Item("pris").ToString.Length, "_"c)
            Else
                turnode.Text = turnode.Text.PadRight(38, "_"c)
            End If
            ' SamkorselKode fills at least 3 characters and the text is then padded to 43, so the
            ' time and place columns start at character 44; ButtonSletTur_Click cuts its prompt
            ' text at exactly that position.
            turnode.Text = turnode.Text & tur.Item("SamkorselKode").ToString.PadRight(3, "_"c)
            turnode.Text = turnode.Text.PadRight(43, "_"c)
            ' Departure time gets 7 characters, each place is cut to 28 and padded to 30, and
            ' arrival time gets 7, so the columns line up between nodes in a monospaced tree.
            turnode.Text = turnode.Text & tur.Item("AfgangTid").ToString.PadRight(7) & Mid(tur.Item("AfgangSted").ToString, 1, 28).PadRight(30) & Mid(tur.Item("AnkomstSted").ToString, 1, 28).PadRight(30) & tur.Item("AnkomstTid").ToString.PadRight(7)
            Return True
        Catch ex As Exception
            ' Any failed conversion, such as a null Pris reaching CDec, lands here and the tur is
            ' left out of the tree.
            MsgBox("newFareNode: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Styles and names a passenger node and builds its fixed-width text; returns False when the
    ''' row is inactive and the HideInaktive setting is on, or when a value fails to convert, and
    ''' the caller then leaves the node out.
    ''' </summary>
    Private Function newPassagerNode(ByVal passager As DataRowView, ByRef PassNode As TreeNode) As Boolean
        Try
            '-- Er passageren klargjort ? ---
            If Not (DateDiff(DateInterval.Day, Today, CDate(passager.Item("MasterStartdato"))) <= 0 AndAlso DateDiff(DateInterval.Day, CDate(passager.Item("MasterSlutdato")), Today) <= 0 AndAlso DateDiff(DateInterval.Day, Today, CDate(passager.Item("Startdato"))) <= 0) _
                OrElse DateDiff(DateInterval.Day, CDate(passager.Item("Slutdato")), Today) > 0 Then
                ' A row is active only when MasterStartdato and Startdato are on or before today
                ' and MasterSlutdato and Slutdato are on or after today; a Slutdato of yesterday
                ' gives DateDiff 1, which is above 0, so the row is inactive.
                If My.Settings.HideInaktive Then
                    Return False
                Else
                    PassNode.ForeColor = Drawing.Color.Gray
                End If
            Else
                ' Green is the only color the tree builders test: a tur with no green passenger is
                ' painted gray.
                PassNode.ForeColor = Drawing.Color.Green
            End If

            PassNode.NodeFont = fontPass
            PassNode.ImageKey = "Pas"
            PassNode.SelectedImageKey = "Pas"
            ' The P prefix plus PassagerID is what ItemDrag, the AfterSelect handlers and the edit
            ' buttons parse back with Mid(…, 2).
            PassNode.Name = "P" & CInt(passager.Item("PassagerID")).ToString

            ' Without a customer the label shows KoreUger and the passenger count, padded to 26;
            ' with one, it shows KoreUger and at most 23 characters of the customer name.
            If IsDBNull(passager.Item("KundeIdent")) OrElse CLng(passager.Item("KundeIdent")) = 0 Then
                PassNode.Text = (passager("KoreUger").ToString & " " & passager("AntalPassagerer").ToString & " passagerer.").PadRight(26, " "c)
            Else
                ' Kunder must already be filled by getData; a missing customer or a null name
                ' falls back to the "N/A" label.
                Kunde = Kunder.FindByKundeID(CLng(passager.Item("KundeIdent")))
                If Not Kunde Is Nothing AndAlso Not Kunde.IsKundeNavnNull Then
                    PassNode.Text = passager("KoreUger").ToString & " " & Mid(Kunde.KundeNavn, 1, 23)
                Else
                    PassNode.Text = (passager("KoreUger").ToString & " N/A").PadRight(26, " "c)
                End If
            End If

            ' Bagage is appended in parentheses and the whole label cut to 35 characters so the
            ' columns after it keep their place.
            If Not IsDBNull(passager.Item("Bagage")) Then
                PassNode.Text = Mid(PassNode.Text & " (" & passager.Item("Bagage").ToString & ")", 1, 35)
            End If
            ' Padded to 35, SamkorselKode takes at least 3 more, and padding to 40 puts the time
            ' and place columns at character 41, three characters before those of tur nodes.
            PassNode.Text = PassNode.Text.PadRight(35, " "c)
            PassNode.Text = PassNode.Text & passager.Item("SamkorselKode").ToString.PadRight(3, " "c)
            PassNode.Text = PassNode.Text.PadRight(40, " "c)
            PassNode.Text = PassNode.Text & passager.Item("AfgangTid").ToString.PadRight(7) & Mid(passager.Item("AfgangSted").ToString, 1, 28).PadRight(30) & Mid(passager.Item("AnkomstSted").ToString, 1, 28).PadRight(30) & passager.Item("AnkomstTid").ToString.PadRight(7)
            Return True
        Catch ex As Exception
            MsgBox("newPassagerNode: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the vagt, tur and passenger levels of TreeViewKorePlan for the selected weekday,
    ''' re-expanding nodes recorded by refreshTrees and selecting the node whose Name equals
    ''' nodeName.
    ''' </summary>
    Private Sub createTreeViewKorePlan(ByVal nodeName As String)
        For Each Vagt As dsUgePlan.VagtRow In VagtPlan
            Dim VagtNode As New TreeNode

            VagtNode.Name = "V" & Vagt.VagtID.ToString

            VagtNode.NodeFont = fontVagt
            VagtNode.ImageIndex = 0
            VagtNode.SelectedImageIndex = 0
            ' Vogn is cut to 50 characters and padded to 118 so the vagt line spans the width of
            ' the tur and passenger columns below it.
            VagtNode.Text = Mid(Vagt.Vogn.ToString, 1, 50).PadRight(118)
            TreeViewKorePlan.Nodes.Add(VagtNode)

            ' Only turs of this vagt with AutoType equal to the selected weekday, sorted by
            ' departure then arrival; the quoted values are converted to the column types by the
            ' DataView expression.
            Dim korselDV As New DataView(ViewKorePlan, "Vagt = '" & Vagt.VagtID.ToString & "' AND AutoType = '" & CInt(ComboBoxUgedag.SelectedValue).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)

            For Each tur As DataRowView In korselDV
                Dim TurNode As New TreeNode
                If newFareNode(tur, TurNode) Then
                    ' Passenger rows of this tur come from the view table, sorted the same way as
                    ' the turs.
                    Dim passagerDV As New DataView(ViewKorePlanPassager, "KoreturIdent = '" & CLng(tur.Item("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                    If passagerDV.Count > 0 Then
                        turHviler = True
                        For Each passager As DataRowView In passagerDV
                            Dim passagerNode As New TreeNode
                            If newPassagerNode(passager, passagerNode) Then
                                TurNode.Nodes.Add(passagerNode)
                            End If
                            ' Checked even when the node was not added; a hidden node is never
                            ' green, since hiding happens only in the inactive branch.
                            If passagerNode.ForeColor = Drawing.Color.Green Then
                                turHviler = False
                            End If
                            ' Restores the selection after a rebuild, for example on the passenger
                            ' that was just dragged.
                            If passagerNode.Name = nodeName Then
                                TreeViewKorePlan.SelectedNode = passagerNode
                            End If
                        Next
                        If turHviler Then TurNode.ForeColor = Drawing.Color.Gray

                    Else
                        ' A tur with no passenger rows is counted here and, having no child nodes,
                        ' is not added to the vagt.
                        TomKorsel += 1
                    End If
                    passagerDV.Dispose()
                    ' A tur whose passengers were all hidden has no child nodes either, so it is
                    ' left out without being counted.
                    If TurNode.Nodes.Count > 0 Then
                        VagtNode.Nodes.Add(TurNode)
                    End If

                    ' Re-expands the tur if refreshTrees recorded it as open before clearing the
                    ' tree.
                    If AabneTure.FindByKoreTurID(CLng(tur.Item("KoreturID"))) IsNot Nothing Then
                        TurNode.Expand()
                    End If

                    If TurNode.Name = nodeName Then
                        TreeViewKorePlan.SelectedNode = TurNode
                    End If

                End If

            Next
            korselDV.Dispose()

            ' The vagt node is expanded after its turs were added, so the open state applies to
            ' the filled node.
            If AabneVogne.FindByVognID(Vagt.VagtID) IsNot Nothing Then
                VagtNode.Expand()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The labels rely on the tree depth: a T node's parent is its vagt and a P node's parent and
    ''' grandparent are its tur and vagt.
    ''' </summary>
    Private Sub TreeViewKorePlan_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewKorePlan.AfterSelect
        If My.Settings.ShowTestID Then
            Select Case Mid(TreeViewKorePlan.SelectedNode.Name, 1, 1)
                Case "V"
                    Label3.Text = "Vagt=" & Mid(TreeViewKorePlan.SelectedNode.Name, 2)
                    Label4.Text = "Tur=0"
                    Label5.Text = "Pass=0"

                Case "T"
                    Label3.Text = "Vagt=" & Mid(TreeViewKorePlan.SelectedNode.Parent.Name, 2)
                    Label4.Text = "Tur=" & Mid(TreeViewKorePlan.SelectedNode.Name, 2)
                    Label5.Text = "Pass=0"

                Case "P"
                    Label3.Text = "Vagt=" & Mid(TreeViewKorePlan.SelectedNode.Parent.Parent.Name, 2)
                    Label4.Text = "Tur=" & Mid(TreeViewKorePlan.SelectedNode.Parent.Name, 2)
                    Label5.Text = "Pass=" & Mid(TreeViewKorePlan.SelectedNode.Name, 2)

            End Select
        End If

        ' Editing works on a passenger or a tur node, deleting only on a tur node, matching the
        ' branches in ButtonEditPassager_Click and ButtonSletTur_Click.
        Me.ButtonEditPassager.Enabled = (Mid(TreeViewKorePlan.SelectedNode.Name, 1, 1) = "P") OrElse (Mid(TreeViewKorePlan.SelectedNode.Name, 1, 1) = "T")
        Me.ButtonSletTur.Enabled = (Mid(TreeViewKorePlan.SelectedNode.Name, 1, 1) = "T")


    End Sub

    ''' <summary>
    ''' Applies a drop inside TreeViewKorePlan: a passenger onto a vagt gets a new tur on that vagt,
    ''' a tur onto a vagt is moved to it, and a passenger onto a tur joins that tur;
    ''' TreeViewKorePlan_DragOver gives no effect when no node is under the pointer, so a drop here
    ''' has a target.
    ''' </summary>
    Private Sub TreeViewKorePlan_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewKorePlan.DragDrop
        If e.Data.GetDataPresent("System.Windows.Forms.TreeNode", False) Then
            ' Drag coordinates are in screen space and must be converted before GetNodeAt can find
            ' the node under the pointer.
            Dim p As Point = DirectCast(sender, TreeView).PointToClient(New Point(e.X, e.Y))
            Dim targetNode As TreeNode = DirectCast(sender, TreeView).GetNodeAt(p)
            Dim draggedNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)

            ' Dropping a node onto itself changes nothing.
            If targetNode IsNot draggedNode Then
                Select Case Mid(targetNode.Name, 1, 1)
                    Case "V"
                        Select Case Mid(draggedNode.Name, 1, 1)
                            Case "P"
                                ' The dragged row is found by CurrPassenger from ItemDrag, not by
                                ' the node name; opretTur copies its times, places and
                                ' RekvirentIdent into a new tur for the selected weekday.
                                Passager = KorePlanPassager.FindByPassagerID(CurrPassenger)
                                Tur = KorePlan.FindByKoreTurID(opretTur(Passager, CInt(ComboBoxUgedag.SelectedValue)))
                                Passager.KoreTurIdent = Tur.KoreTurID

                                '--------- Har den opretet passager en vogn ? -----------------------------------
                                Tur.Vagt = CLng(Mid(targetNode.Name, 2))

                                ' The passenger row is saved first, then the tur row with its new
                                ' Vagt; the tur itself was already inserted by opretTur.
                                taKorePlanPassager.Update(KorePlanPassager)
                                taKorePlan.Update(KorePlan)

                                '--------- Recalc fra tur --------------------------------------------
                                If AfgivendeTur > 0 Then
                                    ' The tur the passenger left, if it came from one, is
                                    ' recalculated now that it has one passenger fewer.
                                    Call Locking.recalcFare(AfgivendeTur)
                                End If

                                ' Pushes the passenger with its new tur, then rebuilds the trees
                                ' and reselects the moved passenger by its node name.
                                Call ModulePushToDagsPlan.PushPass2DagsPlan(Passager.PassagerID, Tur.KoreTurID)
                                Call refreshTrees(draggedNode.Name)

                            Case "T"
                                ' For a T node, ItemDrag set AfgivendeTur to the dragged tur's own
                                ' ID, so the KlargjorteTure fill below loads rows of the same tur
                                ' whose Vagt is changed here.
                                KorePlan.FindByKoreTurID(CLng(Mid(draggedNode.Name, 2))).Vagt = CLng(Mid(targetNode.Name, 2))
                                taKorePlan.Update(KorePlan)

                                Call refreshTrees(draggedNode.Name)

                                If My.Settings.MasterOverWritePlan Then
                                    ' With MasterOverWritePlan on, every KlargjorteTure row of
                                    ' this tur for Today takes the new vagt as well.
                                    taKlargjorteTure.Fill(KlargjorteTure, Today(), AfgivendeTur)
                                    For Each KlarTur In KlargjorteTure
                                        KlarTur.Vagt = CLng(Mid(targetNode.Name, 2))
                                    Next
                                    taKlargjorteTure.Update(KlargjorteTure)
                                End If
                        End Select

                    Case "T"
                        ' Moves the passenger into an existing tur; Tur is looked up only to pass
                        ' its ID to the push below.
                        Passager = KorePlanPassager.FindByPassagerID(CurrPassenger)
                        Tur = KorePlan.FindByKoreTurID(CLng(Mid(targetNode.Name, 2)))
                        Passager.KoreTurIdent = CLng(Mid(targetNode.Name, 2))
                        taKorePlanPassager.Update(KorePlanPassager)
                        '--------- Opdatere Dagsplan ? ------------------------------------------------------------
                        taKlargjorteTure.Fill(KlargjorteTure, Today(), Passager.KoreTurIdent)
                        ' Passager.KoreTurIdent now holds the target tur, so the passenger is
                        ' locked on every date KlargjorteTure returns for that tur from Today.
                        For Each klarRow As dsUgePlan.KlargjorteTureRow In KlargjorteTure
                            Call Locking.LockPassenger(Passager.PassagerID, klarRow.Dato)
                        Next


                        '--------- Recalc til tur --------------------------------------------
                        Call Locking.recalcFare(CLng(Mid(targetNode.Name, 2)))


                        '--------- Recalc fra tur --------------------------------------------
                        If AfgivendeTur > 0 Then
                            Call Locking.recalcFare(AfgivendeTur)
                        End If


                        ' Both the target and the source tur have been recalculated before the
                        ' push and the rebuild.
                        Call ModulePushToDagsPlan.PushPass2DagsPlan(Passager.PassagerID, Tur.KoreTurID)
                        Call refreshTrees(draggedNode.Name)

                    Case Else
                        ' Reached for a drop onto a passenger node, which
                        ' TreeViewKorePlan_DragOver already refuses.
                        MessageBox.Show("Flytningen kunne ikke gennemføres", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)

                End Select
            End If
            draggedNode = Nothing
            targetNode = Nothing

            TreeViewKorePlan.Focus()
        End If
    End Sub


    '----------   DragOver   -------------
    Private Sub TreeViewKorePlan_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewKorePlan.DragOver
        ' Retrieve the client coordinates of the drop location.
        Dim targetPoint As Point = DirectCast(sender, TreeView).PointToClient(New Point(e.X, e.Y))
        ' Allowed moves: a passenger or a tur onto a vagt, and a passenger onto a tur; everything
        ' else gets no effect, so TreeViewKorePlan_DragDrop only sees these pairs.
        Dim targetNode As TreeNode = DirectCast(sender, TreeView).GetNodeAt(targetPoint)
        ' GetData with the TreeNode type uses the type's full name as format, the same format
        ' string the drop handler asks for.
        If targetNode Is Nothing OrElse e.Data.GetData(GetType(TreeNode)) Is Nothing Then
            e.Effect = DragDropEffects.None
        Else
            Dim draggedNode As TreeNode = CType(e.Data.GetData(GetType(TreeNode)), TreeNode)

            Select Case Mid(targetNode.Name, 1, 1)
                Case "V"
                    Select Case Mid(draggedNode.Name, 1, 1)
                        Case "P", "T"
                            e.Effect = DragDropEffects.Move

                        Case Else
                            e.Effect = DragDropEffects.None
                    End Select

                Case "T"
                    Select Case Mid(draggedNode.Name, 1, 1)
                        Case "P"
                            e.Effect = DragDropEffects.Move

                        Case Else
                            e.Effect = DragDropEffects.None
                    End Select

                Case Else
                    e.Effect = DragDropEffects.None
            End Select
            draggedNode = Nothing
        End If
        targetNode = Nothing
    End Sub

    ''' <summary>
    ''' Lists, flat and without expansion state, every passenger row with KoreturIdent 0 for the
    ''' selected weekday, and reselects the node named nodeName.
    ''' </summary>
    Private Sub createTreeViewIkkePlanlagte(ByVal nodeName As String)
        '------------- Ikke planlagte passagerer ------------------
        Dim passagerDV As New DataView(ViewKorePlanPassager, "KoreturIdent = 0 AND AutoType = '" & CInt(ComboBoxUgedag.SelectedValue).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
        ' Each passenger becomes a top-level node; inactive rows are left out when HideInaktive is
        ' on.
        For Each passager As DataRowView In passagerDV
            Dim passagerNode As New TreeNode
            '---------- Strings ---------------------
            If newPassagerNode(passager, passagerNode) Then
                TreeViewIkkePlanlagte.Nodes.Add(passagerNode)
            End If

            ' Restores the selection after a rebuild, for example on a passenger just dropped
            ' here.
            If passagerNode.Name = nodeName Then
                TreeViewIkkePlanlagte.SelectedNode = passagerNode
            End If

        Next
        passagerDV.Dispose()

    End Sub

    Private Sub TreeViewIkkePlanlagte_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewIkkePlanlagte.AfterSelect
        If My.Settings.ShowTestID Then
            Label3.Text = "Vagt=0"
            Label4.Text = "Tur=0"
            ' Every node in this tree is a top-level passenger node, so only the passenger ID is
            ' shown.
            Label5.Text = "Pass=" & Mid(TreeViewIkkePlanlagte.SelectedNode.Name, 2)
        End If
    End Sub

    ''' <summary>
    ''' Removes the dragged passenger from its tur by setting KoreTurIdent to 0, recalculates the
    ''' tur it left, pushes the passenger with tur 0 and rebuilds the trees.
    ''' </summary>
    Private Sub TreeViewIkkePlanlagte_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewIkkePlanlagte.DragDrop
        Dim draggedNode As TreeNode = CType(e.Data.GetData("System.Windows.Forms.TreeNode"), TreeNode)
        Select Case Mid(draggedNode.Name, 1, 1)
            Case "P"
                ' The row is found by CurrPassenger from ItemDrag, while the push takes the ID
                ' parsed from the dragged node name; both come from the same node.
                KorePlanPassager.FindByPassagerID(CurrPassenger).KoreTurIdent = 0
                taKorePlanPassager.Update(KorePlanPassager)

                '--------- Recalc fra tur --------------------------------------------
                If AfgivendeTur > 0 Then
                    Call Locking.recalcFare(AfgivendeTur)
                End If


                '----------push dagsplan---------
                Call ModulePushToDagsPlan.PushPass2DagsPlan(CLng(Mid(draggedNode.Name, 2)), 0)
                Call refreshTrees(draggedNode.Name)

            Case Else
                MessageBox.Show("Flytningen kunne ikke gennemføres", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Select
        draggedNode = Nothing

        TreeViewIkkePlanlagte.Focus()

    End Sub
    '------------ DragOver -----------
    Private Sub TreeViewIkkePlanlagte_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewIkkePlanlagte.DragOver
        ' Accepts only passenger nodes dragged from another tree, so reordering within this flat
        ' list is refused.
        Dim draggedNode As TreeNode = CType(e.Data.GetData(GetType(TreeNode)), TreeNode)

        If draggedNode IsNot Nothing AndAlso draggedNode.TreeView IsNot TreeViewIkkePlanlagte AndAlso Mid(draggedNode.Name, 1, 1) = "P" Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If

        draggedNode = Nothing
    End Sub

    Private Sub TreeViewGrupper_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewGrupper.AfterSelect
        If My.Settings.ShowTestID Then
            Select Case Mid(TreeViewGrupper.SelectedNode.Name, 1, 1)
                Case "V"
                    Label3.Text = "Vagt=" & Mid(TreeViewGrupper.SelectedNode.Name, 2)
                    Label4.Text = "Tur=0"
                    Label5.Text = "Pass=0"

                Case "T"
                    Label3.Text = "Vagt=="
                    Label4.Text = "Tur=" & Mid(TreeViewGrupper.SelectedNode.Name, 2)
                    Label5.Text = "Pass=0"

                Case "P"
                    Label3.Text = "Vagt=0"
                    Label4.Text = "Tur=" & Mid(TreeViewGrupper.SelectedNode.Parent.Name, 2)
                    Label5.Text = "Pass=" & Mid(TreeViewGrupper.SelectedNode.Name, 2)

            End Select
        End If
        ' Only a passenger node can be edited from this tree.
        Me.ButtonEditPass.Enabled = (Mid(TreeViewGrupper.SelectedNode.Name, 1, 1) = "P")

    End Sub

    ''' <summary>
    ''' Builds TreeViewGrupper: a fixed "N" node that takes drops to start a new tur, then every tur
    ''' with Vagt 0 for the selected weekday with its passengers, re-expanded and selected as
    ''' recorded.
    ''' </summary>
    Private Sub createTreeViewGrupper(ByVal nodeName As String)
        Try
            Dim GrpNode As New TreeNode

            ' The "N" name is what TreeViewGrupper_DragOver and TreeViewGrupper_DragDrop test for;
            ' the node has no ID after the prefix.
            GrpNode.Name = "N"
            GrpNode.Text = "Ny gruppe"

            GrpNode.NodeFont = fontVagt
            GrpNode.ImageKey = "Tur"
            GrpNode.SelectedImageKey = "Tur"
            TreeViewGrupper.Nodes.Add(GrpNode)

            ' Vagt 0 marks turs not placed on any vagt; they become top-level nodes here instead
            ' of children of a vagt.
            Dim korselDV As New DataView(ViewKorePlan, "Vagt = 0 AND AutoType = '" & CInt(ComboBoxUgedag.SelectedValue).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
            For Each tur As DataRowView In korselDV
                Dim TurNode As New TreeNode
                If newFareNode(tur, TurNode) Then
                    Dim passagerDV As New DataView(ViewKorePlanPassager, "KoreturIdent = '" & CLng(tur.Item("KoreturID")).ToString & "'", "AfgangTid, AnkomstTid", DataViewRowState.CurrentRows)
                    ' Same rule as in createTreeViewKorePlan: the tur turns gray unless at least
                    ' one passenger node is green.
                    turHviler = True

                    For Each passager As DataRowView In passagerDV
                        Dim passagerNode As New TreeNode
                        If newPassagerNode(passager, passagerNode) Then
                            TurNode.Nodes.Add(passagerNode)
                        End If
                        ' A selected passenger also expands its tur so it is visible after the
                        ' rebuild.
                        If passagerNode.Name = nodeName Then
                            TreeViewGrupper.SelectedNode = passagerNode
                            TurNode.Expand()
                        End If

                        If passagerNode.ForeColor = Drawing.Color.Green Then
                            turHviler = False
                        End If

                    Next
                    passagerDV.Dispose()
                    If TurNode.Nodes.Count > 0 Then
                        TreeViewGrupper.Nodes.Add(TurNode)
                        If turHviler Then
                            TurNode.ForeColor = Drawing.Color.Gray
                        End If

                        If TurNode.Name = nodeName Then
                            TreeViewGrupper.SelectedNode = TurNode
                        End If

                    Else
                        ' An empty tur is dropped and counted, and the Nothing check below keeps
                        ' it from being expanded.
                        TurNode = Nothing
                        TomKorsel += 1
                    End If

                    ' Re-expands turs that refreshTrees recorded as open in this tree.
                    If TurNode IsNot Nothing AndAlso AabneUnplanTure.FindByKoreTurID(CLng(tur.Item("KoreturID"))) IsNot Nothing Then
                        TurNode.Expand()
                    End If

                End If
            Next

            korselDV.Dispose()
        Catch ex As Exception
            MsgBox("createTreeViewGrupper: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A passenger dropped on a tur joins it, a passenger dropped on "N" gets a new tur with Vagt
    ''' 0, and a tur dropped on empty space is taken off its vagt by setting Vagt to 0.
    ''' </summary>
    Private Sub TreeViewGrupper_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewGrupper.DragDrop
        Dim targetNode As TreeNode = DirectCast(sender, TreeView).GetNodeAt(DirectCast(sender, TreeView).PointToClient(New Point(e.X, e.Y)))
        Dim draggedNode As TreeNode = CType(e.Data.GetData(GetType(TreeNode)), TreeNode)
        If Not targetNode Is Nothing Then
            If Mid(draggedNode.Name, 1, 1) = "P" Then
                Select Case Mid(targetNode.Name, 1, 1)
                    Case "T"
                        ' Passager and the second FindByPassagerID return the same row, so
                        ' Passager.KoreTurIdent below already holds the target tur.
                        Passager = KorePlanPassager.FindByPassagerID(CurrPassenger)
                        KorePlanPassager.FindByPassagerID(CurrPassenger).KoreTurIdent = CLng(Mid(targetNode.Name, 2))
                        taKorePlanPassager.Update(KorePlanPassager)

                        '-----------recalcFare --------
                        Locking.recalcFare(CLng(Mid(targetNode.Name, 2)))

                        '--------- Recalc fra tur --------------------------------------------
                        If AfgivendeTur > 0 Then
                            Call Locking.recalcFare(AfgivendeTur)
                        End If


                        '--------- Opdatere Dagsplan ? ------------------------------------------------------------
                        taKlargjorteTure.Fill(KlargjorteTure, Today(), Passager.KoreTurIdent)
                        ' Locks the passenger on every date KlargjorteTure returns for the target
                        ' tur from Today, as in the KorePlan drop onto a tur.
                        For Each klarRow As dsUgePlan.KlargjorteTureRow In KlargjorteTure
                            Call Locking.LockPassenger(Passager.PassagerID, klarRow.Dato)
                        Next

                        '----------pushDagsplan --------
                        Call ModulePushToDagsPlan.PushPass2DagsPlan(CurrPassenger, CLng(Mid(targetNode.Name, 2)))

                        Call refreshTrees(draggedNode.Name)

                    ' Creates a tur from the passenger through opretTur and keeps it off any vagt,
                    ' so after the rebuild it appears as a top-level tur in this tree.
                    Case "N"
                        Passager = KorePlanPassager.FindByPassagerID(CurrPassenger)
                        Tur = KorePlan.FindByKoreTurID(opretTur(Passager, CInt(ComboBoxUgedag.SelectedValue)))
                        Passager.KoreTurIdent = Tur.KoreTurID
                        Tur.Vagt = 0

                        taKorePlanPassager.Update(KorePlanPassager)
                        taKorePlan.Update(KorePlan)

                        '--------- Recalc fra tur --------------------------------------------
                        If AfgivendeTur > 0 Then
                            Call Locking.recalcFare(AfgivendeTur)
                        End If


                        '----------pushDagsplan --------
                        Call ModulePushToDagsPlan.PushPass2DagsPlan(CurrPassenger, Tur.KoreTurID)
                        Call refreshTrees(draggedNode.Name)

                    ' Passenger onto passenger is refused by TreeViewGrupper_DragOver, so nothing
                    ' is done.
                    Case "P"
                        '----Fejl. skal ikke hænde. -----
                    Case Else

                End Select
            End If
        Else
            ' With no node under the pointer only a dragged tur is handled; AfgivendeTur is that
            ' tur's ID, set in ItemDrag.
            If Mid(draggedNode.Name, 1, 1) = "T" Then
                KorePlan.FindByKoreTurID(AfgivendeTur).Vagt = 0

                ' With MasterOverWritePlan on, the tur's KlargjorteTure rows for Today are taken
                ' off their vagt too, before KorePlan is saved.
                If My.Settings.MasterOverWritePlan Then
                    taKlargjorteTure.Fill(KlargjorteTure, Today(), AfgivendeTur)
                    For Each KlarTur In KlargjorteTure
                        KlarTur.Vagt = 0
                    Next
                    taKlargjorteTure.Update(KlargjorteTure)
                End If

                taKorePlan.Update(KorePlan)
                Call refreshTrees(draggedNode.Name)

            End If

        End If
        targetNode = Nothing
        draggedNode = Nothing

        TreeViewGrupper.Focus()
    End Sub

    Private Sub TreeViewGrupper_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewGrupper.DragOver
        ' Retrieve the client coordinates of the drop location.
        Dim targetPoint As Point = DirectCast(sender, TreeView).PointToClient(New Point(e.X, e.Y))
        ' Allowed moves: a passenger onto a tur or onto "N", and a tur onto empty space; a
        ' passenger dropped on a passenger is refused.
        Dim targetNode As TreeNode = DirectCast(sender, TreeView).GetNodeAt(targetPoint)
        Dim draggedNode As TreeNode = CType(e.Data.GetData(GetType(TreeNode)), TreeNode)

        If draggedNode Is Nothing Then
            e.Effect = DragDropEffects.None
        ElseIf targetNode IsNot Nothing Then
            Select Case Mid(targetNode.Name, 1, 1)
                Case "T", "N"
                    If Mid(draggedNode.Name, 1, 1) = "P" Then
                        e.Effect = DragDropEffects.Move
                    Else
                        e.Effect = DragDropEffects.None
                    End If
                Case "P"
                    e.Effect = DragDropEffects.None
                Case Else
            End Select
        Else
            ' Empty space only takes a tur, which the drop handler then sets to Vagt 0.
            If Mid(draggedNode.Name, 1, 1) = "T" Then
                e.Effect = DragDropEffects.Move
            Else
                e.Effect = DragDropEffects.None
            End If
        End If
        targetNode = Nothing
        draggedNode = Nothing
    End Sub

    ''' <summary>
    ''' Collapses the direct children of the given node, leaving the node's own state and deeper
    ''' levels unchanged.
    ''' </summary>
    Private Sub Grene(ByVal tNode As TreeNode)
        Dim subTNode As TreeNode
        For Each subTNode In tNode.Nodes
            subTNode.Collapse()
        Next

    End Sub

    Private Sub ButtonxPandVogne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXpandVogne.Click
        ' Collapsing everything leaves only the vagt nodes visible.
        TreeViewKorePlan.CollapseAll()
    End Sub

    Private Sub ButtonXpandTure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXpandTure.Click
        Dim tNode As TreeNode

        ' Each vagt is opened and its turs closed, so turs show but passengers do not.
        For Each tNode In TreeViewKorePlan.Nodes
            tNode.Expand()
            Grene(tNode)
        Next
    End Sub

    Private Sub ButtonXpandPassagerer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonXpandPassagerer.Click
        ' Opens every level, showing all passengers.
        TreeViewKorePlan.ExpandAll()
    End Sub

    '--------- Søger pass i nodename --------
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter in the search box runs the same search as the search button.
        If e.KeyChar = ChrW(13) Then
            ButtonSoeg.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Clears earlier highlights, then marks in yellow every node whose text contains the search
    ''' text, ignoring case; an empty search text is found at index 0 of every text, so all tested
    ''' nodes are marked.
    ''' </summary>
    Private Sub ButtonSoegPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSoeg.Click
        ClearBackColor() : Dim tNode As TreeNode

        For Each tNode In TreeViewKorePlan.Nodes
            FindRecursive(tNode)
        Next

        For Each tNode In TreeViewIkkePlanlagte.Nodes
            ' The unplanned tree is flat, so its top-level nodes are tested directly.
            If tNode.Text.ToLower.IndexOf(TextBox1.Text.ToLower) >= 0 Then
                tNode.BackColor = Drawing.Color.Yellow
            End If
        Next

        For Each tNode In TreeViewGrupper.Nodes
            FindRecursive(tNode)
        Next

    End Sub
    'search through TreeView using recursion
    Private Sub FindRecursive(ByVal tNode As TreeNode)

        ' Tests only the children of the given node, never the node itself, so the top-level nodes
        ' of TreeViewKorePlan and TreeViewGrupper are searched through but not tested.
        Dim subTNode As TreeNode
        For Each subTNode In tNode.Nodes
            If subTNode.Text.ToLower.IndexOf(TextBox1.Text.ToLower) >= 0 Then
                subTNode.BackColor = Drawing.Color.Yellow
                ' Opens the parent and, in the three-level tree, the grandparent as well, so a
                ' matching passenger becomes visible.
                subTNode.Parent.Expand()
                If subTNode.Parent.Parent IsNot Nothing Then subTNode.Parent.Parent.Expand()
            End If
            FindRecursive(subTNode)
        Next

    End Sub

    ''' <summary>
    ''' Resets the highlight color everywhere the search can set it: all levels below the top in the
    ''' two nested trees and every node of the flat tree.
    ''' </summary>
    Private Sub ClearBackColor()
        Dim tNode As TreeNode
        For Each tNode In TreeViewKorePlan.Nodes
            ClearRecursive(tNode)
        Next

        For Each tNode In TreeViewIkkePlanlagte.Nodes
            tNode.BackColor = Drawing.Color.White
        Next

        For Each tNode In TreeViewGrupper.Nodes
            ClearRecursive(tNode)
        Next
    End Sub
    Private Sub ClearRecursive(ByVal treeNode As TreeNode)

        Dim subNode As TreeNode
        For Each subNode In treeNode.Nodes
            subNode.BackColor = Drawing.Color.White
            ClearRecursive(subNode)
        Next
    End Sub

    Private Sub ButtonClearSoegPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClearSoeg.Click
        ' Emptying the box and clearing the highlights restores the trees without a rebuild.
        TextBox1.Text = String.Empty
        ClearBackColor()
    End Sub

    ''' <summary>
    ''' Walks every level below the given node and records each expanded vagt or tur node by the ID
    ''' after its prefix; passenger nodes have no children, so their state is not kept.
    ''' </summary>
    Private Sub xPand(ByVal tNode As TreeNode)
        Dim subTNode As TreeNode
        For Each subTNode In tNode.Nodes
            If subTNode.IsExpanded Then
                Select Case Mid(subTNode.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        ' The ID after the V prefix is a VagtID, which is what
                        ' createTreeViewKorePlan looks up in AabneVogne.
                        AabenVogn.VognID = Mid(subTNode.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)

                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(subTNode.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)

                    Case "P"

                End Select

            End If
            xPand(subTNode)
        Next

    End Sub

    '------------ Determines the open parts of the treeviews -----------------------------
    Private Sub refreshTrees(ByVal nodeName As String)
        ' Rebuilds all three trees from freshly filled view tables while keeping which nodes were
        ' open, and selects the node whose Name equals nodeName.
        Me.Cursor = Cursors.WaitCursor

        ' The view tables are refilled here rather than in getData, so every rebuild shows the
        ' rows saved by the last drop or dialog.
        taViewKorePlan.Fill(ViewKorePlan)
        taViewKorePlanPassager.Fill(ViewKorePlanPassager)

        ' Open state is recorded anew on each rebuild, so branches closed since the last one stay
        ' closed.
        AabneVogne.Clear()
        AabneTure.Clear()
        AabneUnplanTure.Clear()

        Dim tNode As TreeNode
        ' xPand looks only at children, so the top-level vagt nodes are checked here before it
        ' walks below them.
        For Each tNode In TreeViewKorePlan.Nodes
            If tNode.IsExpanded Then
                Select Case Mid(tNode.Name, 1, 1)
                    Case "V"
                        AabenVogn = AabneVogne.NewTreeAabneVogneRow
                        AabenVogn.VognID = Mid(tNode.Name, 2)
                        AabneVogne.AddTreeAabneVogneRow(AabenVogn)

                    Case "T"
                        AabenTur = AabneTure.NewTreeAabneTureRow
                        AabenTur.KoreTurID = Mid(tNode.Name, 2)
                        AabneTure.AddTreeAabneTureRow(AabenTur)

                    Case "P"

                End Select
            End If
            ' The expansion state has to be recorded before the trees are cleared below, since
            ' clearing discards the nodes and their state.
            xPand(tNode)
        Next

        ' Only the top level of this tree is recorded, because its passenger nodes are leaves.
        For Each tNode In TreeViewGrupper.Nodes
            If tNode.Name <> "Ny Gruppe" Then
                If tNode.IsExpanded Then
                    AabenUnplanTur = AabneUnplanTure.NewTreeAabneTureRow
                    AabenUnplanTur.KoreTurID = Mid(tNode.Name, 2)
                    AabneUnplanTure.AddTreeAabneTureRow(AabenUnplanTur)
                End If
            End If
        Next

        ' Reset before createTreeViewKorePlan and createTreeViewGrupper add to it.
        TomKorsel = 0
        ' BeginUpdate and EndUpdate keep the tree from repainting while it is cleared and refilled
        ' node by node.
        TreeViewKorePlan.BeginUpdate()
        TreeViewKorePlan.Nodes.Clear()
        Call createTreeViewKorePlan(nodeName)
        TreeViewKorePlan.EndUpdate()

        TreeViewIkkePlanlagte.BeginUpdate()
        TreeViewIkkePlanlagte.Nodes.Clear()
        Call createTreeViewIkkePlanlagte(nodeName)
        TreeViewIkkePlanlagte.EndUpdate()

        TreeViewGrupper.BeginUpdate()
        TreeViewGrupper.Nodes.Clear()
        Call createTreeViewGrupper(nodeName)
        TreeViewGrupper.EndUpdate()

        Me.Cursor = Cursors.Default
    End Sub

    '------------ Træ : Drag n Drop Run All Treeviews! ---------------
    Private Sub TreeView_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles TreeViewGrupper.ItemDrag, TreeViewIkkePlanlagte.ItemDrag, TreeViewKorePlan.ItemDrag
        ' Records where the drag started, before the drag begins, so the drop handlers know which
        ' tur the node leaves and which passenger row to change.
        draggedNode = CType(e.Item, TreeNode)
        draggedNodeTree = draggedNode.TreeView
        draggedNodeType = Mid(draggedNode.Name, 1, 1)

        Select Case draggedNodeType
            Case "T"
                ' Option Compare Text makes this Select Case ignore case, so "TreeviewGrupper"
                ' matches the control named TreeViewGrupper.
                Select Case draggedNode.TreeView.Name
                    Case "TreeviewGrupper"
                        AfgivendeTur = CLng(Mid(draggedNode.Name, 2))
                        AfgivendeVagt = 0
                        CurrPassenger = 0

                    Case "TreeviewKorePlan"
                        AfgivendeTur = CLng(Mid(draggedNode.Name, 2))
                        ' A tur in TreeViewKorePlan sits directly under its vagt node, so the
                        ' parent name carries the vagt ID.
                        AfgivendeVagt = CInt(Mid(draggedNode.Parent.Name, 2))
                        CurrPassenger = 0

                End Select

            Case "P"
                Select Case draggedNode.TreeView.Name
                    Case "TreeviewGrupper"
                        ' A passenger in a nested tree sits under its tur node, so AfgivendeTur
                        ' becomes that tur and the drop handlers recalculate it after the move.
                        AfgivendeTur = CLng(Mid(draggedNode.Parent.Name, 2))
                        AfgivendeVagt = 0
                        CurrPassenger = CLng(Mid(draggedNode.Name, 2))

                    Case "TreeviewKorePlan"
                        AfgivendeTur = CLng(Mid(draggedNode.Parent.Name, 2))
                        AfgivendeVagt = CInt(Mid(draggedNode.Parent.Parent.Name, 2))
                        CurrPassenger = CLng(Mid(draggedNode.Name, 2))

                    ' A passenger from the flat unplanned tree belongs to no tur, so AfgivendeTur
                    ' stays 0 and no source recalculation follows.
                    Case Else
                        AfgivendeTur = 0
                        AfgivendeVagt = 0
                        CurrPassenger = CLng(Mid(draggedNode.Name, 2))

                End Select

            Case Else
                AfgivendeTur = 0
                AfgivendeVagt = 0
                CurrPassenger = 0


        End Select
        ' The node itself is the drag data, so drop handlers get it back by the TreeNode format;
        ' this call returns only after the drop or cancel.
        DoDragDrop(e.Item, DragDropEffects.Move)
    End Sub

    Private Sub TreeView_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles TreeViewGrupper.DragEnter, TreeViewIkkePlanlagte.DragEnter, TreeViewKorePlan.DragEnter
        ' Every drag entering a tree starts with a Move effect; the DragOver handlers then narrow
        ' it per node under the pointer.
        e.Effect = DragDropEffects.Move
    End Sub

    Private Sub ButtonOpretPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOpretPassager.Click
        ' passagerID 0 opens the dialog for a new passenger on the selected weekday.
        Dim Nypassager As New FormUgeplanEditpassager
        Nypassager.passagerID = 0
        Nypassager.AutoType = CInt(ComboBoxUgedag.SelectedValue)

        ' Only an OK result reloads the editable tables and rebuilds the trees.
        If Nypassager.ShowDialog = Windows.Forms.DialogResult.OK Then
            '--------------- getData -------------
            Call getData()

            '-------------Refrecsh trees -----------------
            Call refreshTrees(String.Empty)

        End If
    End Sub

    Private Sub ButtonRedigerPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRedigerPassager.Click
        ' Works on the selection in the unplanned tree, whose nodes are all passengers.
        Dim tNode As New TreeNode : tNode = TreeViewIkkePlanlagte.SelectedNode
        If tNode IsNot Nothing Then
            Dim editPassager As New FormUgeplanEditpassager
            editPassager.passagerID = CLng(Mid(tNode.Name, 2))
            editPassager.AutoType = CInt(ComboBoxUgedag.SelectedValue)
            ' editMode "EDT" with the parsed passagerID opens the dialog on an existing row.
            editPassager.editMode = "EDT"
            If editPassager.ShowDialog = Windows.Forms.DialogResult.OK Then
                '--------------- getData -------------
                Call getData()

                '-------------Refrecsh trees -----------------
                Call refreshTrees(String.Empty)

            End If
        End If
    End Sub

    Private Sub ButtonEditPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditPassager.Click
        ' A passenger node opens the passenger dialog, a tur node opens the FormTurRekvirent
        ' dialog; other nodes do nothing.
        Dim tNode As New TreeNode : tNode = TreeViewKorePlan.SelectedNode
        If tNode IsNot Nothing Then
            If Mid(tNode.Name, 1, 1) = "P" Then
                Dim editPassager As New FormUgeplanEditpassager
                editPassager.passagerID = CLng(Mid(tNode.Name, 2))
                editPassager.AutoType = CInt(ComboBoxUgedag.SelectedValue)
                editPassager.editMode = "EDT"
                If editPassager.ShowDialog = Windows.Forms.DialogResult.OK Then
                    '---------- recalc parent 
                    tmpTur = CLng(Mid(tNode.Parent.Name, 2))
                    ' The parent of a passenger node is its tur, which recalcMaster.recalcMstr
                    ' gets before the tables are reloaded.
                    Call recalcMaster.recalcMstr(CLng(Mid(tNode.Parent.Name, 2)))

                    '--------------- getData -------------
                    Call getData()

                    '-------------Refrecsh trees -----------------
                    Call refreshTrees(String.Empty)

                End If
            ElseIf Mid(tNode.Name, 1, 1) = "T" Then
                ' The tur row comes from the in-memory KorePlan, and a null RekvirentIdent is
                ' passed to the dialog as 0.
                Tur = KorePlan.FindByKoreTurID(CLng(Mid(tNode.Name, 2)))
                Dim Trurekv As New FormTurRekvirent
                Trurekv.KoreturIdent = Tur.KoreTurID

                If Tur.IsRekvirentIdentNull Then
                    Trurekv.RekvirentIdent = 0
                Else
                    Trurekv.RekvirentIdent = Tur.RekvirentIdent
                End If

                ' Only the view tables are reloaded here, through refreshTrees, and the tur stays
                ' selected; KorePlan keeps its in-memory rows.
                If Trurekv.ShowDialog = Windows.Forms.DialogResult.OK Then
                    '-------------Refrecsh trees -----------------
                    Call refreshTrees(tNode.Name)
                End If

            End If
        End If

        tNode = Nothing
    End Sub

    ''' <summary>
    ''' Deletes the selected unplanned passenger after confirmation; a result above 0 from
    ''' UgePlan.sletPassagerUgeplan counts as done and triggers a reload.
    ''' </summary>
    Private Sub ButtonSletPassager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletPassager.Click
        Dim tNode As New TreeNode : tNode = TreeViewIkkePlanlagte.SelectedNode
        If tNode IsNot Nothing Then
            If MessageBox.Show("Vil du slette passageren ?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If UgePlan.sletPassagerUgeplan(CLng(Mid(tNode.Name, 2)), Today) > 0 Then
                    '--------------- getData -------------
                    Call getData()

                    '-------------Refrecsh trees -----------------
                    Call refreshTrees(String.Empty)
                End If
            End If
        Else
            MessageBox.Show("Du skal markerede den passager, du vil slette.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    '------------ Slet tur pga tom senarioplan ------------------------
    Private Sub ButtonSletTur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSletTur.Click
        Dim tNode As New TreeNode
        Dim i As Integer = 0
        tNode = TreeViewKorePlan.SelectedNode
        If tNode IsNot Nothing Then
            If Mid(tNode.Name, 1, 1) = "T" Then
                ' Mid from position 44 skips the price and SamkorselKode prefix, so the prompt
                ' shows the tur's time and place columns.
                If MessageBox.Show("Vil du slette " & Mid(tNode.Text, 44) & "?", My.Settings.ProgNavn, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    ' The tur ID and the date six months before today are passed to the query, and
                    ' a result of 0 is reported with the message that the tur has passengers.
                    sletTur = taKorePlan.sletTur(CLng(Mid(tNode.Name, 2)), Today.AddMonths(-6))
                    If sletTur = 0 Then
                        MessageBox.Show("Der er passagerer på turen - den kan ikke slettes.", My.Settings.ProgNavn, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        '--------------- getData -------------
                        Call getData()

                        '-------------Refrecsh trees -----------------
                        Call refreshTrees(String.Empty)
                    End If
                End If
            End If
        End If
        tNode = Nothing
        i = 0
    End Sub

    Private Sub ButtonEditPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEditPass.Click
        ' Same flow as the passenger branch of ButtonEditPassager_Click, applied to the selection
        ' in TreeViewGrupper.
        Dim tNode As New TreeNode : tNode = TreeViewGrupper.SelectedNode
        If tNode IsNot Nothing Then
            If Mid(tNode.Name, 1, 1) = "P" Then
                Dim editPassager As New FormUgeplanEditpassager
                editPassager.passagerID = CLng(Mid(tNode.Name, 2))
                editPassager.AutoType = CInt(ComboBoxUgedag.SelectedValue)
                editPassager.editMode = "EDT"
                If editPassager.ShowDialog = Windows.Forms.DialogResult.OK Then
                    '---------- recalc parent 
                    tmpTur = CLng(Mid(tNode.Parent.Name, 2))
                    ' tmpTur holds the parent tur ID, which is recalculated before the reload.
                    Call recalcMaster.recalcMstr(tmpTur)

                    '--------------- getData -------------
                    Call getData()

                    '-------------Refrecsh trees -----------------
                    Call refreshTrees(String.Empty)

                End If
            End If
        End If

        tNode = Nothing
    End Sub

    Private Sub ButtonKontantPris_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKontantPris.Click
        ' Only a tur node in TreeViewKorePlan opens the cash price dialog.
        Dim tNode As New TreeNode : tNode = TreeViewKorePlan.SelectedNode
        If tNode IsNot Nothing Then
            If Mid(tNode.Name, 1, 1) = "T" Then
                Dim setPrice As New FormPrisSaetKontantTur
                setPrice.KoreTurID = CLng(Mid(tNode.Name, 2))
                ' CDate(Nothing) gives the default Date value, Date.MinValue.
                setPrice.Dato = CDate(Nothing)
                If setPrice.ShowDialog = Windows.Forms.DialogResult.OK Then
                    '-------------Refrecsh trees -----------------
                    Call refreshTrees(tNode.Name)
                End If
            End If
        End If

        tNode = Nothing
    End Sub

    Private Sub ButtonPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPDF.Click
    End Sub

    Private Sub FormUgePlan_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' The Nothing checks cover a form disposed before Load created the fonts.
        If fontVagt IsNot Nothing Then fontVagt.Dispose()
        If fontPass IsNot Nothing Then fontPass.Dispose()
    End Sub

End Class
