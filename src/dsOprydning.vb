Partial Class dsOprydning
    Inherits Global.System.Data.DataSet

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableRekvirent = CType(MyBase.Tables("Rekvirent"), RekvirentDataTable)
        If (initTable = True) Then
            If (Not (Me.tableRekvirent) Is Nothing) Then
                Me.tableRekvirent.InitVars()
            End If
        End If
        Me.table_PrisKode_1 = CType(MyBase.Tables("PrisKode-1"), _PrisKode_1DataTable)
        If (initTable = True) Then
            If (Not (Me.table_PrisKode_1) Is Nothing) Then
                Me.table_PrisKode_1.InitVars()
            End If
        End If
        Me.tableKunder = CType(MyBase.Tables("Kunder"), KunderDataTable)
        If (initTable = True) Then
            If (Not (Me.tableKunder) Is Nothing) Then
                Me.tableKunder.InitVars()
            End If
        End If
    End Sub

    Partial Class _PrisKode_1DataTable
        Inherits Global.System.Data.TypedTableBase(Of _PrisKode_1Row)

        Public Sub New()
            MyBase.New()
            Me.TableName = "PrisKode-1"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

    End Class

End Class
