Partial Class dsUgePlan
    Partial Class KorePlanDataTable

        ''' <summary>
        ''' Adds an already built row of this table to its Rows.
        ''' </summary>
        Public Sub AddKorePlanRow(ByVal row As KorePlanRow)
            Me.Rows.Add(row)
        End Sub

    End Class

End Class
