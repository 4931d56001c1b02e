Option Strict Off
Option Explicit On

Namespace dsDagensPriserTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class dagensTureTableAdapter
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
            tableMapping.DataSetTable = "dagensTure"
            tableMapping.ColumnMappings.Add("AfgangTid", "AfgangTid")
            tableMapping.ColumnMappings.Add("AnkomstTid", "AnkomstTid")
            tableMapping.ColumnMappings.Add("AfgangSted", "AfgangSted")
            tableMapping.ColumnMappings.Add("AnkomstSted", "AnkomstSted")
            tableMapping.ColumnMappings.Add("Bemarkning", "Bemarkning")
            tableMapping.ColumnMappings.Add("KoreTurID", "KoreTurID")
            tableMapping.ColumnMappings.Add("Dato", "Dato")
            tableMapping.ColumnMappings.Add("Vagt", "Vagt")
            tableMapping.ColumnMappings.Add("Pris", "Pris")
            tableMapping.ColumnMappings.Add("Distance", "Distance")
            tableMapping.ColumnMappings.Add("VognNummer", "VognNummer")
            tableMapping.ColumnMappings.Add("PrisKode", "PrisKode")
            tableMapping.ColumnMappings.Add("FakturaSats", "FakturaSats")
            tableMapping.ColumnMappings.Add("RekvirentNavn", "RekvirentNavn")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("BeregnetTid", "BeregnetTid")
            tableMapping.ColumnMappings.Add("SatsTypeID", "SatsTypeID")
            tableMapping.ColumnMappings.Add("PrisKodeID", "PrisKodeID")
            tableMapping.ColumnMappings.Add("ChaufforSats", "ChaufforSats")
            tableMapping.ColumnMappings.Add("chDistance", "chDistance")
            tableMapping.ColumnMappings.Add("chPris", "chPris")
            tableMapping.ColumnMappings.Add("chFlex", "chFlex")
            tableMapping.ColumnMappings.Add("chFlexBrugerBetaling", "chFlexBrugerBetaling")
            tableMapping.ColumnMappings.Add("Vogn", "Vogn")
            tableMapping.ColumnMappings.Add("Chauffor", "Chauffor")
            tableMapping.ColumnMappings.Add("RekvirentIdent", "RekvirentIdent")
            tableMapping.ColumnMappings.Add("SatsBelob", "SatsBelob")
            tableMapping.ColumnMappings.Add("KontantPrisType", "KontantPrisType")
            tableMapping.ColumnMappings.Add("chPrisType", "chPrisType")
            tableMapping.ColumnMappings.Add("SatsTypeBelob", "SatsTypeBelob")
            tableMapping.ColumnMappings.Add("KoreturStartGPS", "KoreturStartGPS")
            tableMapping.ColumnMappings.Add("KoreturStartTid", "KoreturStartTid")
            tableMapping.ColumnMappings.Add("KoreturSlutGPS", "KoreturSlutGPS")
            tableMapping.ColumnMappings.Add("KoreturSlutTid", "KoreturSlutTid")
            tableMapping.ColumnMappings.Add("gpsDistance", "gpsDistance")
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
            Me._commandCollection(0).CommandText = "SELECT        KorePlan.AfgangTid, KorePlan.AnkomstTid, KorePlan.AfgangSted, KorePlan.AnkomstSted, KorePlan.Bemarkning, KorePlan.KoreTurID, KorePlan.Dato, KorePlan.Vagt, KorePlan.Pris, COALESCE (KorePlan.Distance, 0) AS Distance, KorePlan.VognNummer,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "PrisKode.PrisKode, SatsTyper.Satstype AS FakturaSats, Rekvirent.RekvirentNavn, Status.Status, COALESCE (KorePlan.BeregnetTid, 0) AS BeregnetTid, SatsTyper.SatsTypeID, KorePlan.PrisKode AS PrisKodeID, KorePlan.ChaufforSats, KorePlan.chDistance,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "COALESCE (KorePlan.chPris, 0) AS chPris, COALESCE (KorePlan.chFlex, 0) AS chFlex, KorePlan.chFlexBrugerBetaling, Vogne.Vogn, Chauffor.ChaufforNavn AS Chauffor, KorePlan.RekvirentIdent,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "(SELECT        Sats"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            Satser"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (SatsType = KorePlan.FakturaSats) AND (Fra <= KorePlan.Dato) AND (Til IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Til >= KorePlan.Dato)) AS SatsBelob, chPrisType.chPrisType AS KontantPrisType, KorePlan.chPrisType, COALESCE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "((SELECT        Sats"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            Satser AS Satser_1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (SatsType = KorePlan.FakturaSats) AND (Fra <= KorePlan.Dato) AND (Til IS NULL OR"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Til >= KorePlan.Dato)), 0) AS SatsTypeBelob, KorePlan.KoreturStartGPS, KorePlan.KoreturStartTid, KorePlan.KoreturSlutGPS, KorePlan.KoreturSlutTid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            KorePlan LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "PrisKode ON KorePlan.PrisKode = PrisKode.PrisKodeID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "SatsTyper ON KorePlan.FakturaSats = SatsTyper.SatsTypeID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Rekvirent ON KorePlan.RekvirentIdent = Rekvirent.RekvirentID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Status ON KorePlan.Status = Status.StatusID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Vogne ON KorePlan.Vogn = Vogne.VognID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "Chauffor ON KorePlan.Chauffor = Chauffor.ChaufforID LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "chPrisType ON KorePlan.chPrisType = chPrisType.chPrisTypeID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (KorePlan.Dato BETWEEN @Start AND @Slut) AND (KorePlan.Vagt > 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "ORDER BY KorePlan.Dato, KorePlan.AfgangTid"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Start", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Slut", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        COALESCE (Priskode, - 1) AS Priskode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            Rekvirent"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (RekvirentID = @RekvirentID)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RekvirentID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        COALESCE (SUM(Pris), 0) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM            KorePlanPassager"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE        (KoreTurIdent = @KoreTurIdent)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreTurIdent", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsDagensPriser.dagensTureDataTable, ByVal Start As Date, ByVal Slut As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(Start,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(Slut,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        Public Overloads Overridable Function getRekvirentPriskode(ByVal RekvirentID As Long) As Global.System.Nullable(Of Integer)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(1)
            command.Parameters(0).Value = CType(RekvirentID,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Integer)()
            Else
                Return New Global.System.Nullable(Of Integer)(CType(returnValue,Integer))
            End If
        End Function
        
        Public Overloads Overridable Function getTurPassagerPriser(ByVal KoreTurIdent As Long) As Global.System.Nullable(Of Decimal)
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
            command.Parameters(0).Value = CType(KoreTurIdent,Long)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                    OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return New Global.System.Nullable(Of Decimal)()
            Else
                Return New Global.System.Nullable(Of Decimal)(CType(returnValue,Decimal))
            End If
        End Function
        
    End Class
End Namespace
