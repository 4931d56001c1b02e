' Shared values: connection strings, with rdConnStr left unassigned here and the login string read
' from My.Settings, the program name, and integer codes 1–4 for the chAFREGNING kinds.
Namespace rdSettings
Friend NotInheritable Class Settings
    Public Shared rdConnStr As String
    Public Shared rdLoginConnStr As String = My.Settings.rdtpLoginConnection
    Public Shared constPROGRAMNAVN As String = "calvaNex"

    Public Shared chAFREGNINGKILOMETER As Integer = 1 'CONSTANT 
    Public Shared chAFREGNINGTIMER As Integer = 2 'CONSTANT 
    Public Shared chAFREGNINGFASTPRIS As Integer = 3
    Public Shared chAFREGNINGFLEX As Integer = 4
End Class
End Namespace
