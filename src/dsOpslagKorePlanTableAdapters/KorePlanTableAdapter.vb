' Reads and writes rows of the KorePlan SQL Server table for the typed dsOpslagKorePlan data set
' through one component, KorePlanTableAdapter. The adapter, the connection and the select command
' are each built lazily on first access, and all of them share one SqlConnection whose string
' comes from the rdTPConnection setting. Fill loads the rows matching one KoreTurID into a
' KorePlanDataTable, and the Update overloads send added, changed and deleted rows back with
' INSERT, UPDATE and DELETE statements. Setting Connection or Transaction pushes the value into
' every command, so a caller who wants Fill and Update in one transaction sets both before calling
' them.
Namespace dsOpslagKorePlanTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class KorePlanTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Stays Nothing until the Adapter property first reads it. It then holds the table mapping
        ''' and the insert, update and delete commands. Its SelectCommand is set only by Fill, so it
        ''' has none before the first Fill.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The one connection shared by every command. It is created on the first read of
        ''' Connection unless a caller assigns one before that. It is never opened here; the
        ''' SqlDataAdapter opens and closes it as needed.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Nothing until a caller sets Transaction; the getter simply returns whatever was last
        ''' assigned.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds the query commands, currently a single SELECT by KoreTurID at index 0, which Fill
        ''' relies on. It is built on the first read of CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Read by Fill to decide whether the target table is emptied first. It would default to
        ''' False as a field, but the constructor sets it to True.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' With this default, a Fill for one KoreTurID replaces the table's contents rather
            ' than adding to whatever an earlier Fill left there.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read builds the adapter and its commands. InitAdapter itself reads
                ' Connection, so a connection assigned before this point is the one the commands
                ' receive.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' A connection is created only when none has been assigned. Code that sets
                ' Connection first therefore never builds the default one from settings.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored before Adapter and CommandCollection are touched. If either
                ' was not built yet, its Init method reads Connection and already gets the new
                ' value, and the loops below then assign it again harmlessly.
                Me._connection = value
                ' Each of the three adapter commands is repointed, so Update runs on the new
                ' connection. Reading Adapter here may build the adapter if it did not exist yet.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Repoints every query command as well, so Fill uses the same connection as
                ' Update. Reading CommandCollection builds the collection if needed.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' SqlCommand requires a transaction that belongs to its own connection when it
                ' runs. A caller should therefore set Connection to the transaction's connection
                ' before or along with this property.
                Me._transaction = value
                Dim i As Integer = 0
                ' Applies the transaction to the SELECT used by Fill, creating the command
                ' collection first if it did not exist yet. Assigning Nothing detaches every
                ' command from any earlier transaction.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter always returns a built adapter, so these blocks reach the
                ' delete, insert and update commands that InitAdapter created.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once on first use and then reused, so any parameter values a caller set on
                ' these commands stay there until overwritten.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' When set to False, Fill adds the fetched rows to what the table already holds instead of
        ''' emptying it first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            ' Creates the adapter and all three write commands in one pass. It runs only from the
            ' Adapter getter when _adapter is Nothing.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' The adapter names its first result set "Table", so this mapping sends that result
            ' into the data set table KorePlan. Each column pair links a database column name to a
            ' DataColumn name.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "KorePlan"
            tableMapping.ColumnMappings.Add("KoreTurID", "KoreTurID")
            tableMapping.ColumnMappings.Add("Dato", "Dato")
            tableMapping.ColumnMappings.Add("MasterKoreTurIdent", "MasterKoreTurIdent")
            tableMapping.ColumnMappings.Add("RekvirentIdent", "RekvirentIdent")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("AfgangTid", "AfgangTid")
            tableMapping.ColumnMappings.Add("AnkomstTid", "AnkomstTid")
            tableMapping.ColumnMappings.Add("AfgangSted", "AfgangSted")
            tableMapping.ColumnMappings.Add("AnkomstSted", "AnkomstSted")
            tableMapping.ColumnMappings.Add("Bemarkning", "Bemarkning")
            tableMapping.ColumnMappings.Add("Distance", "Distance")
            tableMapping.ColumnMappings.Add("Pris", "Pris")
            tableMapping.ColumnMappings.Add("KorselIdent", "KorselIdent")
            ' This is the only pair whose names differ. The database column VognNummer fills the
            ' DataColumn VognNummer1. The insert and update parameters name VognNummer as their
            ' source column, so through this mapping they take their values from VognNummer1.
            tableMapping.ColumnMappings.Add("VognNummer", "VognNummer1")
            tableMapping.ColumnMappings.Add("PrisKode", "PrisKode")
            tableMapping.ColumnMappings.Add("ManualChanged", "ManualChanged")
            tableMapping.ColumnMappings.Add("KoreUger", "KoreUger")
            tableMapping.ColumnMappings.Add("Vogn", "Vogn")
            tableMapping.ColumnMappings.Add("Chauffor", "Chauffor")
            tableMapping.ColumnMappings.Add("Vagt", "Vagt")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete matches on the key alone. If no row has that key, zero rows are affected,
            ' and the adapter raises DBConcurrencyException unless ContinueUpdateOnError is set.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [KorePlan] WHERE (([KoreTurID] = @Original_KoreTurID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Takes the Original version of KoreTurID, so the statement targets the row as it was
            ' loaded even if the key was edited in memory before the row was deleted.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KoreTurID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreTurID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' KoreTurID is left out of the column list, and the trailing SELECT reads the new row
            ' back through SCOPE_IDENTITY(). The adapter copies that returned record into the
            ' DataRow, which is how the added row receives the key the database assigned, along
            ' with any values the server stored.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [KorePlan] ([Dato], [MasterKoreTurIdent], [RekvirentIdent], [VognNum"& _ 
                "mer], [Status], [AfgangTid], [AnkomstTid], [AfgangSted], [AnkomstSted], [Bemarkn"& _ 
                "ing], [Distance], [Pris], [KorselIdent], [PrisKode], [ManualChanged], [KoreUger]"& _ 
                ", [Vogn], [Chauffor], [Vagt]) VALUES (@Dato, @MasterKoreTurIdent, @RekvirentIden"& _ 
                "t, @VognNummer, @Status, @AfgangTid, @AnkomstTid, @AfgangSted, @AnkomstSted, @Be"& _ 
                "markning, @Distance, @Pris, @KorselIdent, @PrisKode, @ManualChanged, @KoreUger, "& _ 
                "@Vogn, @Chauffor, @Vagt);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT KoreTurID, Dato, MasterKoreTurIdent, RekvirentIdent, VognN"& _ 
                "ummer, Status, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Dista"& _ 
                "nce, Pris, KorselIdent, PrisKode, ManualChanged, KoreUger, Vogn, Chauffor, Vagt "& _ 
                "FROM KorePlan WHERE (KoreTurID = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Every insert parameter reads the Current version of its mapped column. A size of 0
            ' lets the provider work out the length from each value.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterKoreTurIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterKoreTurIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RekvirentIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RekvirentIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VognNummer", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VognNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfgangTid", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfgangTid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnkomstTid", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnkomstTid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfgangSted", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfgangSted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnkomstSted", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnkomstSted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bemarkning", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bemarkning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Distance is the one parameter given an explicit precision and scale, 18 and 0.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Distance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Distance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pris", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pris", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KorselIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KorselIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrisKode", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrisKode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ManualChanged", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManualChanged", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreUger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreUger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vogn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vogn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Chauffor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Chauffor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vagt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vagt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Every non-key column is written from the row's current values, and the WHERE clause
            ' compares only the key. Other columns are not checked against their loaded values, so
            ' a matching row is overwritten whatever it holds now. The trailing SELECT then
            ' refreshes the DataRow from the stored row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [KorePlan] SET [Dato] = @Dato, [MasterKoreTurIdent] = @MasterKoreTurIdent,"& _ 
                " [RekvirentIdent] = @RekvirentIdent, [VognNummer] = @VognNummer, [Status] = @Sta"& _ 
                "tus, [AfgangTid] = @AfgangTid, [AnkomstTid] = @AnkomstTid, [AfgangSted] = @Afgan"& _ 
                "gSted, [AnkomstSted] = @AnkomstSted, [Bemarkning] = @Bemarkning, [Distance] = @D"& _ 
                "istance, [Pris] = @Pris, [KorselIdent] = @KorselIdent, [PrisKode] = @PrisKode, ["& _ 
                "ManualChanged] = @ManualChanged, [KoreUger] = @KoreUger, [Vogn] = @Vogn, [Chauff"& _ 
                "or] = @Chauffor, [Vagt] = @Vagt WHERE (([KoreTurID] = @Original_KoreTurID));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT KoreTurID, Dato, M"& _ 
                "asterKoreTurIdent, RekvirentIdent, VognNummer, Status, AfgangTid, AnkomstTid, Af"& _ 
                "gangSted, AnkomstSted, Bemarkning, Distance, Pris, KorselIdent, PrisKode, ManualC"& _ 
                "hanged, KoreUger, Vogn, Chauffor, Vagt FROM KorePlan WHERE (KoreTurID = @KoreTurI"& _ 
                "D)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dato", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MasterKoreTurIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MasterKoreTurIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RekvirentIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RekvirentIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VognNummer", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VognNummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Status", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfgangTid", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfgangTid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnkomstTid", Global.System.Data.SqlDbType.Char, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnkomstTid", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AfgangSted", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AfgangSted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AnkomstSted", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AnkomstSted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bemarkning", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bemarkning", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Distance", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "Distance", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pris", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pris", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KorselIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KorselIdent", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrisKode", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrisKode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ManualChanged", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ManualChanged", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreUger", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreUger", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vogn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vogn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Chauffor", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Chauffor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vagt", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vagt", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The WHERE clause uses the Original key to find the row as loaded, while @KoreTurID
            ' below uses the Current key to re-read it. For example, a row loaded with key 5 is
            ' matched by the value 5.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_KoreTurID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreTurID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Feeds the re-read SELECT only. The UPDATE does not set KoreTurID, so both keys have
            ' to be equal for that SELECT to return the row just written.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreTurID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreTurID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            ' Only builds the connection and sets its string from application settings. It is not
            ' opened here, and nothing is validated until a command runs.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.rdTPConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0, so it holds exactly one command. Fill reads index 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Selects every KorePlan column for a single KoreTurID value, which Fill supplies
            ' through the parameter below.
            Me._commandCollection(0).CommandText = "SELECT        KoreTurID, Dato, MasterKoreTurIdent, RekvirentIdent, VognNummer,"& _ 
                " Status, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Distance, Pr"& _ 
                "is, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         KorselIdent, PrisKode, ManualChanged, KoreUger, Vogn, Chauff"& _ 
                "or, Vagt"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            KorePlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (KoreTurID = @KoreturI"& _ 
                "D)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Fill sets this parameter's value by position, as Parameters(0), so its place in the
            ' collection matters more than its name.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreturID", Global.System.Data.SqlDbType.BigInt, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreTurID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsOpslagKorePlan.KorePlanDataTable, ByVal KoreturID As Long) As Integer
            ' Installs the shared query as the adapter's SelectCommand on each call. Any
            ' connection or transaction already given to that command therefore applies here.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' The id is written into the reused parameter each time, so a second Fill with another
            ' id replaces the first value.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(KoreturID,Long)
            ' With the default True the table is emptied first, so after Fill it holds only the
            ' rows for this id. For example, a table with 3 rows and a Fill matching 1 row ends
            ' with 1 row.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens the connection if it is closed and closes it again afterwards; an
            ' already open connection is left open. The value returned is the number of rows added
            ' or refreshed, which is 0 when no row has the given id.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsOpslagKorePlan.KorePlanDataTable) As Integer
            ' Each row's RowState selects the command. Added rows run the INSERT, Modified rows
            ' the UPDATE and Deleted rows the DELETE, and Unchanged rows are skipped. Rows written
            ' successfully are accepted, and the result counts them.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsOpslagKorePlan) As Integer
            ' Writes the changes held in the data set's KorePlan table, found by that name through
            ' the table mapping built in InitAdapter.
            Return Me.Adapter.Update(dataSet, "KorePlan")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array and uses the same path as the array
            ' overload, returning 1 when the row was written and 0 when it was Unchanged.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows are sent one by one in array order, and an empty array writes nothing and
            ' returns 0. A failed row stops the call with an exception unless
            ' ContinueUpdateOnError is set, so rows written before it stay written unless a
            ' Transaction wraps the call.
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
