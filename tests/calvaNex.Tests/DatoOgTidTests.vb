''' <summary>DatoOgTid.BeregnTid: hours between two "HH:mm" times as a decimal, and its return codes.</summary>
Public Class DatoOgTidTests

    <Theory>
    <InlineData("08:00", "09:30", 1.5)>
    <InlineData("10:20", "10:40", 0.33)>
    <InlineData("22:30", "01:15", 2.75)>
    <InlineData("12:00", "12:00", 0)>
    Public Sub BeregnTid_gives_hours_and_0(start As String, slut As String, timer As Double)
        Dim tid As Decimal = -1
        Assert.Equal(0, DatoOgTid.BeregnTid(start, slut, tid))
        Assert.Equal(CDec(timer), tid)
    End Sub

    <Theory>
    <InlineData("8:00", "09:00", 1)>
    <InlineData("08:00", "9:00", 1)>
    <InlineData("24:00", "09:00", 2)>
    <InlineData("08:60", "09:00", 2)>
    <InlineData("08:00", "25:00", 3)>
    <InlineData("08:00", "09:75", 3)>
    Public Sub BeregnTid_refuses_bad_times(start As String, slut As String, kode As Integer)
        Dim tid As Decimal = -1
        Assert.Equal(kode, DatoOgTid.BeregnTid(start, slut, tid))
        Assert.Equal(0D, tid)
    End Sub
End Class
