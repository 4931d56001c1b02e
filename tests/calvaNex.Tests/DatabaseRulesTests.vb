''' <summary>
''' What the adapters' saves rest on, through the program's own adapters against the SQL stand-in: the
''' identity of an inserted row comes back into it, and a row changed by someone else since it was read
''' is not overwritten (the TimeStamp compare of the designer's UPDATE).
''' </summary>
<Collection("calvaNex")>
Public Class DatabaseRulesTests
    Private ReadOnly db As SqlStandIn

    Public Sub New(db As SqlStandIn)
        Me.db = db
        rdSettings.Settings.rdConnStr = db.ConnStr("calvaNexPlan")
    End Sub

    Private Function Scalar(sql As String, ParamArray args() As Object) As Object
        Return db.Scalar("calvaNexPlan", sql, args)
    End Function

    <Fact>
    Public Sub An_inserted_row_gets_its_identity_back()
        Dim ds As New dsOpslagGods
        Dim ta As New dsOpslagGodsTableAdapters.GodsTableAdapter
        ta.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        Dim r = ds.Gods.NewRow()
        r("GodsNavn") = "Rollator med sæde"
        ds.Gods.Rows.Add(r)
        ta.Update(ds.Gods)
        Assert.Equal(CInt(Scalar("SELECT GodsID FROM Gods WHERE GodsNavn = @p0", "Rollator med sæde")), CInt(r("GodsID")))
    End Sub

    <Fact>
    Public Sub A_row_changed_since_it_was_read_is_not_overwritten()
        Dim id = CLng(Scalar("INSERT INTO KorePlanPassager(KoreTurIdent, Afgangsted) VALUES(0, @p0); SELECT SCOPE_IDENTITY()", "Skolevej 1"))
        Dim ds As New dsPassager
        Dim ta As New dsPassagerTableAdapters.PassagerEditTableAdapter
        ta.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        ta.Fill(ds.PassagerEdit, id)
        Scalar("UPDATE KorePlanPassager SET Afgangsted = @p0 WHERE PassagerID = @p1", "Skolevej 2", id)
        ds.PassagerEdit.Rows(0)("Afgangsted") = "Skolevej 3"
        Assert.Throws(Of DBConcurrencyException)(Sub() ta.Update(ds.PassagerEdit))
        Assert.Equal("Skolevej 2", Scalar("SELECT Afgangsted FROM KorePlanPassager WHERE PassagerID = @p0", id))
    End Sub
End Class
