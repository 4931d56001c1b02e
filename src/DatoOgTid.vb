''' <summary>
''' Module DatoOgTid converts a start and end clock time written as "HH:MM" into elapsed hours as a
''' decimal, returned through Tid. The result code reports success or which input failed: 0 ok, 1
''' too short, 2 bad start, 3 bad end.
''' </summary>
Module DatoOgTid

    'returkoder: 0: ok, 1: for kort tidspunkt, 2: ugyldigt start tidspunkt, 3: ugyldigt slut tidspunkt
    Public Function BeregnTid(ByVal Start As String, ByVal Slut As String, ByRef Tid As Decimal) As Integer

        Dim StartTimeH, StartTimeMin, SlutTimeH, SlutTimeMin, tidTotal, tidSum As Integer

        Tid = 0
        tidSum = 0

        'format: 13:55

        'laver klokkeslæt beregning
        If Start.Length < 5 Or Slut.Length < 5 Then Return 1

        ' Hours are read from characters 1–2 and minutes from 4–5; the separator character is not
        ' checked.
        If Not Integer.TryParse(Mid(Start, 1, 2), StartTimeH) OrElse Not Integer.TryParse(Mid(Start, 4, 2), StartTimeMin) Then Return 2
        If Not Integer.TryParse(Mid(Slut, 1, 2), SlutTimeH) OrElse Not Integer.TryParse(Mid(Slut, 4, 2), SlutTimeMin) Then Return 3

        If StartTimeH < 0 Or StartTimeH > 23 Or StartTimeMin < 0 Or StartTimeMin > 59 Then
            Return 2
        End If

        If SlutTimeH < 0 Or SlutTimeH > 23 Or SlutTimeMin < 0 Or SlutTimeMin > 59 Then
            Return 3
        End If

        ' Borrows an hour when the start minutes exceed the end minutes. For "22:45" to "01:15",
        ' the start becomes 23:45 and the end becomes 1:75.
        If StartTimeMin > SlutTimeMin Then
            StartTimeH = StartTimeH + 1
            SlutTimeMin = SlutTimeMin + 60
        End If

        'hvis sluttidspunktet ligger efter midnat
        If StartTimeH > SlutTimeH Then
            ' Wraps past midnight. In the example above, 1 becomes 25, giving 2 hours and 30
            ' minutes, so Tid is 2.5.
            SlutTimeH = SlutTimeH + 24
        End If

        tidTotal = SlutTimeMin - StartTimeMin
        tidSum = SlutTimeH - StartTimeH

        If tidTotal < 0 Then
            tidSum = tidSum - 1
            tidTotal = tidTotal + 60
        End If

        ' Minutes become a fraction of an hour, rounded to two places. 20 minutes gives 0.33.
        Tid = Math.Round(CDec(tidSum + (tidTotal / 60)), 2)

        StartTimeH = Nothing
        StartTimeMin = Nothing
        SlutTimeH = Nothing
        SlutTimeMin = Nothing
        tidTotal = Nothing
        tidSum = Nothing

        Return 0


    End Function

End Module
