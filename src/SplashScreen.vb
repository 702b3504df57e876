Imports System.IO
Imports Microsoft.VisualBasic.ApplicationServices

Public Class SplashScreen

Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' This runs before the instance check, so a second copy also saves its path.
    My.Settings.str_startup_path = Application.StartupPath
    My.Settings.Save()
    'Set up the dialog text at runtime according to the application's assembly information.  

    Version.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")

    Copyright.Text = My.Application.Info.Copyright

    Dim d As DateTime = Today

    ' Once the current year passes the stored security year, the key is cleared. Setting
    ' str_init_sec marks that this has happened, so the first-run branch below no longer restores
    ' the default key.
    If d.Year > My.Settings.str_security Then


        My.Settings.product_key = Nothing
        My.Settings.str_init_sec = "str_init_sec"
        My.Settings.Save()
        Try
            Sauve_Param_Global()

            ' The log is overwritten on each write, and any failure here is ignored.
            Dim sw2 As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            sw2.Write(strSauveParam.ToString & Environment.NewLine)
            sw2.Close()
        Catch ex As Exception

        End Try


    ElseIf My.Settings.product_key = Nothing And My.Settings.str_init_sec = Nothing Then
        ' The default key is set only when both settings are still empty, which means first run.
        My.Settings.product_key = "XXXX-XXXX-XXXX-XXXX"
        My.Settings.Save()
        Try
            Sauve_Param_Global()

            Dim sw2 As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            sw2.Write(strSauveParam.ToString & Environment.NewLine)
            sw2.Close()
        Catch ex As Exception

        End Try
    End If


    If AlreadyRunning() Then
        MsgBox("L'application est en cours d'exécution", MsgBoxStyle.Information, My.Application.Info.Title)
        End
    End If


End Sub
    Private Function AlreadyRunning() As Boolean
        'returns true if running otherwise returns false
        'Check to see if another instance of this process is currently running
        Dim curProcess As Process = Process.GetCurrentProcess
        Dim strProcessName As String = curProcess.ProcessName
        Dim processes() As Process = Process.GetProcessesByName(strProcessName)
        If processes.Length = 1 Then
            Return False
        Else
            For i As Integer = 0 To processes.Length - 1
                ' Only a process that started strictly earlier counts, so the newer instance exits
                ' and the older keeps running.
                If processes(i).StartTime < curProcess.StartTime Then
                    'the process is already running
                    Return True
                End If
            Next
            Return False
        End If
    End Function
    Private Function AlreadyRunning_Almost() As Boolean
        'returns true if running otherwise returns false
        'Check to see if another instance of this process is currently running

        Dim curProcess As Process = Process.GetCurrentProcess
        Dim strProcessName As String = curProcess.ProcessName
        If Process.GetProcessesByName(strProcessName).Length > 1 Then
            'the process is already running
            Return True
        Else
            Return False
        End If


    End Function
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub


End Class
