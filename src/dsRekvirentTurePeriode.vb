Partial Class dsRekvirentTurePeriode
    Partial Class PeriodeTureBilag1DataTable

    End Class

    Partial Class BilagPeriodePassagerDataTable

    End Class

End Class
