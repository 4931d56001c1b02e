Option Strict Off
Option Explicit On

Namespace PlannerKoretureTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Partial Public Class KorePlanTableAdapter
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
            tableMapping.DataSetTable = "KorePlan"
            tableMapping.ColumnMappings.Add("KoreTurID", "KoreTurID")
            tableMapping.ColumnMappings.Add("Dato", "Dato")
            tableMapping.ColumnMappings.Add("NU", "NU")
            tableMapping.ColumnMappings.Add("KorselIdent", "KorselIdent")
            tableMapping.ColumnMappings.Add("MasterKoreTurIdent", "MasterKoreTurIdent")
            tableMapping.ColumnMappings.Add("AutoType", "AutoType")
            tableMapping.ColumnMappings.Add("AutoDato", "AutoDato")
            tableMapping.ColumnMappings.Add("AfgangTid", "AfgangTid")
            tableMapping.ColumnMappings.Add("AnkomstTid", "AnkomstTid")
            tableMapping.ColumnMappings.Add("AfgangSted", "AfgangSted")
            tableMapping.ColumnMappings.Add("AnkomstSted", "AnkomstSted")
            tableMapping.ColumnMappings.Add("Bemarkning", "Bemarkning")
            tableMapping.ColumnMappings.Add("Status", "Status")
            tableMapping.ColumnMappings.Add("Pris", "Pris")
            tableMapping.ColumnMappings.Add("PrisKode", "PrisKode")
            tableMapping.ColumnMappings.Add("Distance", "Distance")
            tableMapping.ColumnMappings.Add("RekvirentIdent", "RekvirentIdent")
            tableMapping.ColumnMappings.Add("ManualChanged", "ManualChanged")
            tableMapping.ColumnMappings.Add("VognNummer", "VognNummer")
            tableMapping.ColumnMappings.Add("KoreUger", "KoreUger")
            tableMapping.ColumnMappings.Add("Vogn", "Vogn")
            tableMapping.ColumnMappings.Add("Chauffor", "Chauffor")
            tableMapping.ColumnMappings.Add("Vagt", "Vagt")
            tableMapping.ColumnMappings.Add("chDistance", "chDistance")
            tableMapping.ColumnMappings.Add("chPris", "chPris")
            tableMapping.ColumnMappings.Add("chPrisType", "chPrisType")
            tableMapping.ColumnMappings.Add("chFlex", "chFlex")
            tableMapping.ColumnMappings.Add("chFlexBrugerBetaling", "chFlexBrugerBetaling")
            tableMapping.ColumnMappings.Add("chStartTid", "chStartTid")
            tableMapping.ColumnMappings.Add("chSlutTid", "chSlutTid")
            tableMapping.ColumnMappings.Add("chAndetStartTid", "chAndetStartTid")
            tableMapping.ColumnMappings.Add("chAndetSlutTid", "chAndetSlutTid")
            tableMapping.ColumnMappings.Add("BeregnetTid", "BeregnetTid")
            tableMapping.ColumnMappings.Add("chTidType", "chTidType")
            tableMapping.ColumnMappings.Add("FakturaSats", "FakturaSats")
            tableMapping.ColumnMappings.Add("ChaufforPrisKode", "ChaufforPrisKode")
            tableMapping.ColumnMappings.Add("ChaufforSats", "ChaufforSats")
            tableMapping.ColumnMappings.Add("ChaufforFastPris", "ChaufforFastPris")
            tableMapping.ColumnMappings.Add("chAfregning", "chAfregning")
            tableMapping.ColumnMappings.Add("Omsatning", "Omsatning")
            tableMapping.ColumnMappings.Add("TimeStamp", "TimeStamp")
            tableMapping.ColumnMappings.Add("FakturaSatsBelob", "FakturaSatsBelob")
            tableMapping.ColumnMappings.Add("KoreturStartGPS", "KoreturStartGPS")
            tableMapping.ColumnMappings.Add("KoreturStartTid", "KoreturStartTid")
            tableMapping.ColumnMappings.Add("KoreturSlutGPS", "KoreturSlutGPS")
            tableMapping.ColumnMappings.Add("KoreturSlutTid", "KoreturSlutTid")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.calvaNex.My.MySettings.Default.rdTPConnection
        End Sub
        
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT KoreTurID, Dato, NU, KorselIdent, MasterKoreTurIdent, AutoType, AutoDato, AfgangTid, AnkomstTid, AfgangSted, AnkomstSted, Bemarkning, Status, Pris, PrisKode, Distance, RekvirentIdent, ManualChanged, VognNummer, KoreUger, Vogn, Chauffor, Vagt, chDistance, chPris, chPrisType, chFlex, chFlexBrugerBetaling, chStartTid, chSlutTid, chAndetStartTid, chAndetSlutTid, BeregnetTid, chTidType, FakturaSats, ChaufforPrisKode, ChaufforSats, ChaufforFastPris, chAfregning, Omsatning, TimeStamp, FakturaSatsBelob, KoreturStartGPS, KoreturStartTid, KoreturSlutGPS, KoreturSlutTid"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "FROM KorePlan"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _
                "WHERE (KoreTurID = @KoreTurID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KoreTurID", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "KoreTurID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
    End Class
End Namespace
