''' <summary>
''' Status codes of a passenger (KorePlanPassager.Status) and of a trip (KorePlan.Status). A trip
''' gets Aflyst when every passenger on it is cancelled (Locking.recalcFare), otherwise Koeres.
''' </summary>
Module Globals

    Public Enum enumKorselStatus
        Koeres = 0
        Aflyst = 1
        Udeblevet = 2
        Forgaeves = 3
    End Enum

End Module
