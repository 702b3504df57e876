' Prepares the application's data and settings before the splash screen and main form start. If
' the database file is missing from the program folder and no database path is stored, the
' embedded database resource is written there. Next, the first line of a parameter log, if
' present, overwrites the saved settings field by field. The startup path is then checked, and the
' splash duration is set before the base initialization runs.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.IO

Namespace My
Partial Class MyApplication

    Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean

        'creating database file
        Try
            ' The copy happens only when the file is absent and no path is stored yet; any failure
            ' is swallowed so startup continues.
            If File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "SlipChecks.mdb") Then

            Else

                If Settings.str_db_path = Nothing Then

                    My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory + "SlipChecks.mdb", My.Resources.SlipChecks, False)
                End If
            End If
        Catch ex As Exception

        End Try

        'reading log file
        Try
            If File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log") Then

                Dim opts() As String = Nothing

                Using sr As New IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                    Dim message As String
                    message = sr.ReadLine()
                    ' Fields are pipe-separated and read by position, so the field order in the
                    ' log must match the assignments below.
                    opts = message.Split("|"c)
                    sr.Close()
                End Using

                ' Each value is saved right after it is set, so if a later field is missing or its
                ' CInt fails, earlier values stay saved.
                Settings.str_db_path = opts(0).ToString
                Settings.Save()
                Settings.default_bank = opts(1).ToString
                Settings.Save()
                Settings.splashscreen_timeout = CInt(opts(2).ToString)
                Settings.Save()
                Settings.product_key = opts(3).ToString
                Settings.Save()
                Settings.edit_db_location = opts(4).ToString
                Settings.Save()
                Settings.mnt_ltr = opts(5).ToString
                Settings.Save()
                Settings.printer_default = opts(6).ToString
                Settings.Save()
                Settings.agency_list = opts(7).ToString
                Settings.Save()
                Settings.default_agency = opts(8).ToString
                Settings.Save()
                Settings.slip_check_number = CInt(opts(9).ToString)
                Settings.Save()
                Settings.infos_soc = opts(10).ToString
                Settings.Save()
                Settings.str_security = CInt(opts(11).ToString)
                Settings.Save()
                Settings.str_init_sec = opts(12).ToString
                Settings.Save()
                Settings.default_company = opts(13).ToString
                Settings.Save()
                Settings.str_startup_path = opts(14).ToString
                Settings.Save()

            End If
        Catch ex As Exception

        End Try

        ' A stored path with neither a drive colon nor a backslash, such as "SLIPCHECKS", is
        ' replaced by the default.
        If Settings.str_startup_path.ToString.Contains(":") Or Settings.str_startup_path.ToString.Contains("\") Then

        Else
            Settings.str_startup_path = "C:\SLIPCHECKS"
            Settings.Save()
        End If
        ' The timeout is stored in seconds, so 3 becomes 3000 ms.
        MinimumSplashScreenDisplayTime = Settings.splashscreen_timeout * 1000
        Return MyBase.OnInitialize(commandLineArgs)

    End Function

End Class
End Namespace
