''' <summary>
''' Copies a set of plan and calendar options between a SQL Server Settings table and the
''' application's My.Settings. getTaxaPlanSettings reads every row of Settings into My.Settings, and
''' saveTaxaPlanSettings writes the current My.Settings values back with one UPDATE. Both methods
''' get their connection string from rdSettings.Settings.rdConnStr. Loading shows any error in a
''' message box and swallows it, while saving lets errors reach the caller.
''' </summary>
Module OpSaetning



    Public Sub getTaxaPlanSettings()
        Dim rdConnStr As String
        rdConnStr = rdSettings.Settings.rdConnStr
        Dim queryString = "SELECT AutoUpdate, DageFrem, GemMaaneder, AutoLock, AutoLockDays, MasterOverWritePlan FROM Settings"

        Using connection As New SqlClient.SqlConnection(rdConnStr)
            Dim command As New SqlClient.SqlCommand(queryString, connection)
            Try
                connection.Open()

                Dim reader As SqlClient.SqlDataReader = command.ExecuteReader()

                ' Each row overwrites the same six settings, so the last row read wins; if the
                ' table is empty, My.Settings keeps its previous values.
                While reader.Read()

                    ' CInt and CBool throw on a NULL column, so a NULL DageFrem jumps to the Catch
                    ' and leaves the later settings of that row unassigned.
                    My.Settings.KalenderDageFrem = CInt(reader("DageFrem"))
                    My.Settings.AutoUpdateKalender = CBool(reader("AutoUpdate"))
                    My.Settings.GemMaaneder = CInt(reader("GemMaaneder"))
                    My.Settings.AutoLock = CBool(reader("AutoLock"))
                    My.Settings.AutoLockDays = CInt(reader("AutoLockDays"))
                    My.Settings.MasterOverWritePlan = CBool(reader("MasterOverWritePlan"))

                End While
                ' Close is skipped when an exception occurs, but the Using block still disposes
                ' the connection.
                connection.Close()
            Catch ex As Exception
                ' The error is shown and swallowed, so a caller cannot tell whether the settings
                ' were actually loaded.
                MessageBox.Show("rdForening.btnLogin_Click:" & ex.Message, rdSettings.Settings.constPROGRAMNAVN, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Using


    End Sub

    Public Sub saveTaxaPlanSettings()


        'get connectionstring

        Dim connectionString As String
        connectionString = rdSettings.Settings.rdConnStr

        ' The connection is not in a Using block; the Finally below is what closes it after the
        ' update.
        Dim booking_sqlConnection As New SqlClient.SqlConnection(connectionString)

        ' The UPDATE has no WHERE clause, so every row in Settings receives the same values.
        Dim Kalender_CMD As New SqlClient.SqlCommand("UPDATE Settings SET DageFrem = @DageFrem, AutoUpdate = @AutoUpdate, GemMaaneder = @GemMaaneder, AutoLock = @AutoLock, AutoLockDays = @AutoLockDays, MasterOverWritePlan = @MasterOverWritePlan", booking_sqlConnection)


        Dim DageFremParm As New SqlClient.SqlParameter
        With DageFremParm
            .ParameterName = "@DageFrem"
            ' DageFrem is sent as SmallInt while the other numbers use Int, so KalenderDageFrem
            ' must fit in -32768 to 32767.
            .SqlDbType = SqlDbType.SmallInt
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(DageFremParm)

        Dim AutoUpdateKalenderParm As New SqlClient.SqlParameter
        With AutoUpdateKalenderParm
            .ParameterName = "@AutoUpdate"
            .SqlDbType = SqlDbType.Bit
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(AutoUpdateKalenderParm)

        Dim GemMdrParm As New SqlClient.SqlParameter
        With GemMdrParm
            .ParameterName = "@GemMaaneder"
            .SqlDbType = SqlDbType.Int
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(GemMdrParm)

        Dim AutoLockParm As New SqlClient.SqlParameter
        With AutoLockParm
            .ParameterName = "@AutoLock"
            .SqlDbType = SqlDbType.Bit
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(AutoLockParm)

        Dim AutoLockDaysParm As New SqlClient.SqlParameter
        With AutoLockDaysParm
            .ParameterName = "@AutoLockDays"
            .SqlDbType = SqlDbType.Int
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(AutoLockDaysParm)

        Dim OverWriteParm As New SqlClient.SqlParameter
        With OverWriteParm
            .ParameterName = "@MasterOverWritePlan"
            .SqlDbType = SqlDbType.Bit
            .Direction = ParameterDirection.Input
        End With
        Kalender_CMD.Parameters.Add(OverWriteParm)


        ' Parameters are looked up by name, so each name must match its placeholder in the SQL
        ' text exactly.
        Kalender_CMD.Parameters("@DageFrem").Value = My.Settings.KalenderDageFrem
        Kalender_CMD.Parameters("@AutoUpdate").Value = My.Settings.AutoUpdateKalender
        Kalender_CMD.Parameters("@GemMaaneder").Value = My.Settings.GemMaaneder
        Kalender_CMD.Parameters("@AutoLock").Value = My.Settings.AutoLock
        Kalender_CMD.Parameters("@AutoLockDays").Value = My.Settings.AutoLockDays
        Kalender_CMD.Parameters("@MasterOverWritePlan").Value = My.Settings.MasterOverWritePlan


        ' There is no Catch here, so connection and SQL errors reach the caller.
        booking_sqlConnection.Open()
        ' Open sits outside the Try, so a failed open has nothing to close; the Finally closes the
        ' connection even when the update throws.
        Try
            Kalender_CMD.ExecuteNonQuery()
        Finally
            booking_sqlConnection.Close()
        End Try

    End Sub

End Module
