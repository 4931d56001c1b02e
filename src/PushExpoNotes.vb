' Sends a push notification for a trip or shift and returns a status string. It looks up a device
' token and plan description for the trip, falls back to a shift lookup for the token, then builds
' a JSON body from a template and posts it to the configured push URL. The HTTP client, data table
' and working strings are module-level state shared across calls, so PushNote resets recipient and
' Beskrivelse at the start of each call.
Option Compare Text
Imports System
Imports System.Net.Http
Imports System.Net.Http.Headers
Module PushExpoNotes
    Private tblTelefonID As New dsPushExpoNotes.TelefonIDDataTable
    Private taTelefonID As New dsPushExpoNotesTableAdapters.TelefonIDTableAdapter
    Private ReadOnly TelefonID As dsPushExpoNotes.TelefonIDRow
    Private expoData As String = String.Empty
    Private recipient As String = String.Empty
    Private Beskrivelse As String = String.Empty
    Private ReadOnly client As New HttpClient()
    Private ReadOnly returValue As String
    Public Function PushNote(ByVal Koretur As Long, ByVal Vagt As Integer, ByVal dato As Date, Optional ByVal Action As String = "info", Optional ByVal Msg As String = "") As String
        ' The client is set up once, on the first call; BaseAddress doubles as the "already
        ' configured" marker, since HttpClient refuses base-address changes after it has sent a
        ' request.
        If client.BaseAddress Is Nothing Then
            With client
                .BaseAddress = New Uri(My.Settings.PushUrl)
                .DefaultRequestHeaders.Accept.Clear()
                .DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
            End With
        End If
        ' Only notes dated today are sent; any other date returns an empty string before any
        ' lookup.
        If dato <> Today.ToString("dd-MM-yyyy") Then Return ""
        taTelefonID.Connection.ConnectionString = rdSettings.Settings.rdConnStr
        recipient = String.Empty
        Beskrivelse = String.Empty
        If Koretur > 0 Then
            ' Only the first returned row is used for both the token and the description.
            taTelefonID.Fill(tblTelefonID, Koretur)
            If tblTelefonID.Rows.Count < 1 Then
                recipient = String.Empty
                Beskrivelse = String.Empty
            Else
                ' Because of Option Compare Text, "xxxx" in any casing also counts as the no-token
                ' marker.
                If CType(tblTelefonID.Rows(0), dsPushExpoNotes.TelefonIDRow).IsTelefonIDNull OrElse
                        CType(tblTelefonID.Rows(0), dsPushExpoNotes.TelefonIDRow).TelefonID = "XXXX" Then
                    recipient = String.Empty
                Else
                    recipient = CType(tblTelefonID.Rows(0), dsPushExpoNotes.TelefonIDRow).TelefonID
                End If
                If CType(tblTelefonID.Rows(0), dsPushExpoNotes.TelefonIDRow).IsKorePlanNull Then
                    Beskrivelse = String.Empty
                Else
                    Beskrivelse = CType(tblTelefonID.Rows(0), dsPushExpoNotes.TelefonIDRow).KorePlan
                End If
            End If
        End If

        ' The shift lookup runs only when the trip gave no usable token, and it never supplies a
        ' description.
        If recipient = String.Empty Then       'ikke fundet i NiveauChaufføre, prøver i NiveauOplysninger
            If Vagt > 0 Then
                recipient = taTelefonID.FillByVagt(Vagt)
                If IsDBNull(recipient) OrElse recipient = "XXXX" Then
                    recipient = String.Empty
                End If
            End If
        End If

        ' Msg becomes the body only when the trip had no plan text.
        If Beskrivelse = String.Empty Then Beskrivelse = Msg
        If recipient = String.Empty Then
            Return "no recipient"
        End If
        Try
            TaxaPlan.setMeddelelse(".... sender telefonbesked ....")
            ' Each value is escaped before substitution so quotes or line breaks in it cannot
            ' break the JSON, e.g. an Action of say "hi" becomes say \"hi\".
            expoData = "{""device_token"":""@Token@"",""message"":{""title"":""@Title@"",""body"":""@Body@"",""sound"":""default""}}"
            expoData = expoData.Replace("@Token@", JsonEscape(recipient))
            expoData = expoData.Replace("@Title@", JsonEscape(Action))
            expoData = expoData.Replace("@Body@", JsonEscape(Beskrivelse))
            ' The returned task is not awaited here, so the status message is cleared and "OK"
            ' returned without waiting for the response.
            PostAsync(expoData)
            TaxaPlan.clearMeddelelse()
        Catch ex As Exception
            Return "Ikke lagt til afsendelse"
        End Try

        Return "OK"
    End Function
    Private Function JsonEscape(ByVal value As String) As String
        If value Is Nothing Then Return value
        ' Backslashes are doubled first; if quotes were escaped first, the backslash added before
        ' each quote would then be doubled too.
        Return value.Replace("\", "\\").Replace("""", "\""").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function
    Private Async Function PostAsync(ByVal jsonString As String) As Task
        Dim content As New StringContent(jsonString, Text.Encoding.UTF8, "application/json")
        ' The empty relative URI posts to the BaseAddress itself.
        Dim response As HttpResponseMessage = Await client.PostAsync("", content)
        Dim resultat As String = Await response.Content.ReadAsStringAsync()
    End Function
End Module
