Option Strict Off
Option Explicit On

Namespace dsKundeKortTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class KundeUgePlanTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "KundeUgePlan"
            tableMapping.ColumnMappings.Add("PassagerID", "PassagerID")
            tableMapping.ColumnMappings.Add("KoreTurIdent", "KoreTurIdent")
            tableMapping.ColumnMappings.Add("KorselIdent", "KorselIdent")
            tableMapping.ColumnMappings.Add("MasterPassagerIdent", "MasterPassagerIdent")
            tableMapping.ColumnMappings.Add("RekvirentIdent", "RekvirentIdent")
            tableMapping.ColumnMappings.Add("KundeIdent", "KundeIdent")
            tableMapping.ColumnMappings.Add("AntalPassagerer", "AntalPassagerer")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("AfgangTid", "AfgangTid")
            tableMapping.ColumnMappings.Add("AnkomstTid", "AnkomstTid")
            tableMapping.ColumnMappings.Add("Afgangsted", "Afgangsted")
            tableMapping.ColumnMappings.Add("AnkomstSted", "AnkomstSted")
            tableMapping.ColumnMappings.Add("Bemærkning", "Bemærkning")
            tableMapping.ColumnMappings.Add("Distance", "Distance")
            tableMapping.ColumnMappings.Add("Pris", "Pris")
            tableMapping.ColumnMappings.Add("Gruppe", "Gruppe")
            tableMapping.ColumnMappings.Add("Bagage", "Bagage")
            tableMapping.ColumnMappings.Add("Vogn", "Vogn")
            tableMapping.ColumnMappings.Add("ChaufforNavn", "ChaufforNavn")
            tableMapping.ColumnMappings.Add("VagtTekst", "VagtTekst")
            tableMapping.ColumnMappings.Add("Ugedag", "Ugedag")
            tableMapping.ColumnMappings.Add("Koreuger", "Koreuger")
            tableMapping.ColumnMappings.Add("Status1", "Status1")
            tableMapping.ColumnMappings.Add("RekvirentNavn", "RekvirentNavn")
            tableMapping.ColumnMappings.Add("AutoType", "AutoType")
            tableMapping.ColumnMappings.Add("MasterStartDato", "MasterStartDato")
            tableMapping.ColumnMappings.Add("MasterSlutDato", "MasterSlutDato")
            tableMapping.ColumnMappings.Add("Priskode", "Priskode")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.calvaNex.My.MySettings.Default.rdTPConnection
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT P.PassagerID, P.KoreTurIdent, P.KorselIdent, P.MasterPassagerIdent, P.RekvirentIdent, P.KundeIdent, P.AntalPassagerer, P.Status, P.AfgangTid, P.AnkomstTid, P.Afgangsted, P.AnkomstSted, P.Bemærkning, P.Distance, P.Pris, P.Gruppe, P.Bagage,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Vogne.Vogn, Chauffor.ChaufforNavn, VagtPlan.VagtTekst, Ugedag.Ugedag, KoreUgerTekst.Tekst AS Koreuger, KorePlan.Status AS Status1, Rekvirent.RekvirentNavn, P.AutoType, P.MasterStartDato, P.MasterSlutDato, COALESCE (Rekvirent.Priskode, - 1) AS Priskode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM KorePlanPassager AS P LEFT OUTER JOIN KorePlan ON P.KoreTurIdent = KorePlan.KoreTurID LEFT OUTER JOIN VagtPlan ON KorePlan.Vagt = VagtPlan.VagtID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "LEFT OUTER JOIN Vogne ON VagtPlan.VognID = Vogne.VognID LEFT OUTER JOIN Chauffor ON VagtPlan.ChaufforID = Chauffor.ChaufforID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "LEFT OUTER JOIN Ugedag ON P.AutoType = Ugedag.UgedagID LEFT OUTER JOIN KoreUgerTekst ON P.KoreUger = KoreUgerTekst.ID LEFT OUTER JOIN Rekvirent ON P.RekvirentIdent = Rekvirent.RekvirentID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (P.KundeIdent = @KundeID) AND (P.Dato IS NULL) AND (P.MasterPassagerIdent IS NULL)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY P.AutoType, P.AfgangTid"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KundeID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "UPDATE KorePlanPassager SET Pris = @Pris WHERE (PassagerID = @PassagerID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pris", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pris", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassagerID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassagerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "UPDATE KorePlanPassager SET Pris = @Pris WHERE (MasterPassagerIdent = @PassagerID) AND (Dato >= @Dato)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pris", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pris", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PassagerID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PassagerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsKundeKort.KundeUgePlanDataTable, ByVal KundeID As Long) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(KundeID,Long)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function UpdatePrisMaster(ByVal Pris As Decimal, ByVal PassagerID As Long) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(Pris,Decimal)
            command.Parameters(1).Value = CType(PassagerID,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
        Public Overloads Overridable Function UpdatePrisPlanlagte(ByVal Pris As Decimal, ByVal PassagerID As Long, ByVal Dato As Date) As Integer
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(Pris,Decimal)
            command.Parameters(1).Value = CType(PassagerID,Long)
            command.Parameters(2).Value = CType(Dato,Date)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Integer
            Try 
                returnValue = command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            Return returnValue
        End Function
        
    End Class
End Namespace
