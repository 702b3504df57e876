' Checks for a newer release of the program. On load it fills the about labels and starts a
' background worker that waits, pings a host and downloads an update log into the startup folder.
' When the worker completes, its handler reads that log into the text box, deletes the file, and
' compares the text with the running major.minor version. It then either reports the version as
' current or shows a blinking update button. Clicking that button starts the downloader, slides
' the form off-screen and then opens the downloader dialog.
Imports System.Net
Imports System.IO
Imports System.Text

Public Class FrmCheckUpdates
#Region "Check Updates"
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim bw As New ComponentModel.BackgroundWorker()
        BackgroundProcessLogicMethod(bw)
        ' try to see if computer is connected to the internet.
        Try
            ' Any exception from the availability test or the ping lands in the catch below, which
            ' reports no connection and ends the work without downloading.
            If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping(My.Settings.update_ping_host) Then
            End If
        Catch ex As Exception
            ' DoWork runs on a worker thread: the controls are changed on the form's own thread.
            Me.Invoke(Sub()
                          LogoPictureBox.Image = My.Resources.dislike128
                          BtnUpdate.Hide()
                          TextUpdates.Text = "Pas de connexion internet."
                      End Sub)
            Return
        End Try
        ' Now dowload file from the net.
        Try
            Dim client As New WebClient()
            client.DownloadFile(My.Settings.update_log_url, My.Settings.str_startup_path & "\Check_Updates_SlipChecks.LOG")
        Catch ex As Exception
            ' A failure whose message begins with this text is ignored. The completed handler then
            ' finds no log, or a log without "Version", and reports no connection itself.
            If ex.Message.StartsWith("Le nom distant") Then
            Else
                Me.Invoke(Sub()
                              LogoPictureBox.Image = My.Resources.dislike128
                              BtnUpdate.Hide()
                              TextUpdates.Text = ex.Message
                          End Sub)
                Return
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Only pauses the worker thread for one second before the network checks. It has no Return, so
    ''' it yields 0, and the caller ignores the result.
    ''' </summary>
    Public Function BackgroundProcessLogicMethod(ByVal bw As System.ComponentModel.BackgroundWorker) As Int16
        Threading.Thread.Sleep(1000)
    End Function

    ''' <summary>
    ''' The log file is the only data passed from DoWork. This handler reads it line by line, then
    ''' deletes it so that the next check cannot see stale content.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            If File.Exists(My.Settings.str_startup_path & "\Check_Updates_SlipChecks.LOG") Then
                TextUpdates.Text = Nothing
                Dim reader As New StreamReader(My.Settings.str_startup_path & "\Check_Updates_SlipChecks.LOG", Encoding.Default)
                Do While reader.EndOfStream = False
                    TextUpdates.Text = TextUpdates.Text & reader.ReadLine() & vbNewLine
                Loop
                reader.Close()
                File.Delete(My.Settings.str_startup_path & "\Check_Updates_SlipChecks.LOG")
            End If
            ' Text without "Version" means no usable log arrived, so the connection-failure state
            ' is shown.
            If TextUpdates.Text.Contains("Version") Then
                If TextUpdates.Text.Contains(String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")) Then
                    LogoPictureBox.Image = My.Resources.like128
                    BtnUpdate.Hide()
                    TextUpdates.Text = "C'est la version la plus récente."
                Else
                    ' Timer2 starts the button blink handled in Timer2_Tick.
                    Timer2.Start()
                    LogoPictureBox.Image = My.Resources.like128
                    BtnUpdate.Show()
                End If
            Else
                LogoPictureBox.Image = My.Resources.dislike128
                BtnUpdate.Hide()
                TextUpdates.Text = "Pas de connexion internet."
            End If
        Catch ex As Exception
            ' Removes a partly read log so that a later check starts clean.
            File.Delete(My.Settings.str_startup_path & "\Check_Updates_SlipChecks.LOG")
            MsgBox(ex.Message, MsgBoxStyle.Information, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub FrmCheckUpdates_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Stops the blink and puts back the normal image, so the button is in its default state if
        ' it is shown again.
        Timer2.Stop()
        BtnUpdate.Image = My.Resources.miseajour32
    End Sub

#End Region

    Private Sub FrmCheckUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
        BtnUpdate.Hide()
        LogoPictureBox.Image = My.Resources.animatedcat_updates
        TextUpdates.Text = "Veuillez patientez,vérification des mises à jour en cours..."
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        LabelCopyright.Text = My.Application.Info.Copyright
        LabelCompanyName.Text = My.Application.Info.CompanyName
        TextBoxDescription.Text = My.Application.Info.Description
        ' Call the background worker to do the work and download Check_Updates.log int the background
        BackgroundWorker1.RunWorkerAsync(2000)
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        FrmDownloader.btnStart_Click(Nothing, Nothing)
        Timer1.Start()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Moves the form 10 pixels left per tick. With a width of 400 it closes once its left edge
        ' passes -400, fully off the left edge of the screen.
        Me.Location = New Point(Me.Location.X - 10, Me.Location.Y)
        If Me.Location.X < -Me.Size.Width Then
            Timer1.Stop()
            Me.Close()
            ' The downloader opens as a modal dialog owned by MainMenu after this form has closed.
            FrmDownloader.ShowDialog(My.Forms.MainMenu)
        End If
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate, MyBase.Activated
        Try
            ' Runs on both activation and deactivation. Any error is swallowed so that focus
            ' changes never raise.
            SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Flip flag for Timer2_Tick. It alternates between 0 and 1 so that each tick swaps the button
    ''' between its two images.
    ''' </summary>
    Dim j As Integer
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If j = 0 Then
            BtnUpdate.Image = My.Resources.miseajourlight32
            j = 1
        Else
            j = 0
            BtnUpdate.Image = My.Resources.miseajour32
        End If
    End Sub
End Class
