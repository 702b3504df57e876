Imports SlipChecks.Bn.Classes
Imports System.IO
Imports System.Diagnostics

Public Class FrmDownloader
    ''' <summary>
    ''' There is one downloader instance for the whole form. Declaring it WithEvents is what lets
    ''' the Handles clauses below receive its events.
    ''' </summary>
    Private WithEvents downloader As Bn.Classes.FileDownloader = New FileDownloader(False)

    Public Sub btnStart_Click(sender As System.Object, e As System.EventArgs) Handles btnStart.Click
        ' The list is reset from the setting on every click, so each line of update_file_url
        ' becomes one download entry.
        txtFilesToDownload.Text = My.Settings.update_file_url

        ' If auto_update compares equal to Nothing, files go to the startup path, which is created
        ' if it is absent. Otherwise the user picks the folder.
        If My.Settings.auto_update = Nothing Then


            Dim directoryExists As Boolean = System.IO.Directory.Exists(My.Settings.str_startup_path)
            If Not directoryExists = True Then
                Directory.CreateDirectory(My.Settings.str_startup_path)
            End If

            With downloader
                ' Clearing first stops a second start from queueing the previous entries again.
                .Files.Clear()

                .LocalDirectory = My.Settings.str_startup_path


                ' There is one FileInfo per line of text, so a setting with two lines queues two
                ' downloads.
                For Each file As String In txtFilesToDownload.Lines
                    .Files.Add(New FileDownloader.FileInfo(file))
                Next
                .Start()
            End With
        Else
            Dim browser As New FolderBrowserDialog
            With downloader
                ' If the dialog is cancelled, nothing is queued or started.
                If browser.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    .Files.Clear()

                    .LocalDirectory = browser.SelectedPath


                    For Each file As String In txtFilesToDownload.Lines
                        .Files.Add(New FileDownloader.FileInfo(file))
                    Next
                    .Start()
                End If
            End With

        End If

    End Sub


    Private Sub btnPauze_Click(sender As System.Object, e As System.EventArgs) Handles btnPause.Click
        downloader.Pause()
    End Sub
    Private Sub btnResume_Click(sender As System.Object, e As System.EventArgs) Handles btnResume.Click
        downloader.Resume()
    End Sub
    Private Sub btnStop_Click(sender As System.Object, e As System.EventArgs) Handles btnStop.Click
        downloader.Stop()
    End Sub


    ''' <summary>
    ''' Buttons follow the downloader's Can flags. The list and the progress checkbox are locked
    ''' while busy, so SupportsProgress cannot change mid-download.
    ''' </summary>
    Private Sub downloader_StateChanged(sender As Object, e As System.EventArgs) Handles downloader.StateChanged
        btnStart.Enabled = downloader.CanStart
        btnStop.Enabled = downloader.CanStop
        btnPause.Enabled = downloader.CanPause
        btnResume.Enabled = downloader.CanResume
        txtFilesToDownload.ReadOnly = downloader.IsBusy
        cbUseProgress.Enabled = Not downloader.IsBusy

    End Sub

    Private Sub downloader_CalculationFileSizesStarted(sender As Object, e As System.EventArgs) Handles downloader.CalculationFileSizesStarted
        lblStatus.Text = "Calcul de la taille des fichiers..."
    End Sub
    Private Sub downloader_CalculationFileSize(sender As Object, fileNumber As Integer) Handles downloader.CalculatingFileSize
        ' The file number comes from the event and the total comes from Files.Count.
        lblStatus.Text = String.Format("Calcul de la taille des fichiers - fichier {0} of {1}", fileNumber, downloader.Files.Count)
    End Sub

    Private Sub downloader_ProgressChanged(sender As Object, e As System.EventArgs) Handles downloader.ProgressChanged
        ' Any error raised below, such as a value outside a progress bar's range, skips only that
        ' statement and the handler carries on.
        On Error Resume Next

        pBarFileProgress.Value = downloader.CurrentFilePercentage
        ' The value passed to GetTime is the remaining bytes divided by the speed. For example, a
        ' 10 MB file with 4 MB done at 2 MB/s passes 3.
        lblFileProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.CurrentFileProgress, 2), FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2), downloader.CurrentFilePercentage) & vbNewLine & "Taux de transfert :" & String.Format(" {0}/s", FileDownloader.FormatSizeBinary(downloader.DownloadSpeed, 2)) & vbNewLine & "Temps restant : " & GetTime((downloader.CurrentFileSize - downloader.CurrentFileProgress) / downloader.DownloadSpeed)

        ' Total figures are only updated while SupportsProgress is on, which cbUseProgress sets.
        If downloader.SupportsProgress Then
            pBarTotalProgress.Value = downloader(0)
            lblTotalProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.TotalProgress, 2), FileDownloader.FormatSizeBinary(downloader.TotalSize, 2), downloader(0))
            ' While this form is hidden, the MainMenu caption carries the total progress. Once it
            ' is visible, the caption is reset to the title.
            If Not Me.Visible Then
                MainMenu.Text = My.Application.Info.Title & " --- " & lblTotalProgressDetails.Text
            Else
                MainMenu.Text = My.Application.Info.Title
            End If
        End If

    End Sub
    Private Sub downloader_FileDownloadAttempting(sender As Object, e As System.EventArgs) Handles downloader.FileDownloadAttempting
        lblStatus.Text = String.Format("Préparation {0}", downloader.CurrentFile.Path)

    End Sub
    Private Sub downloader_FileDownloadStarted(sender As Object, e As System.EventArgs) Handles downloader.FileDownloadStarted
        lblStatus.Text = String.Format("Téléchargé {0}", downloader.CurrentFile.Path)
        lblFileSize.Text = String.Format("Taille du fichier : {0}", FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2))
        ' The displayed target joins LocalDirectory and the file's Name with a backslash.
        lblTargetPath.Text = String.Format("Enregistrement dans {0}\{1}", downloader.LocalDirectory, downloader.CurrentFile.Name)

    End Sub
    Private Sub downloader_Completed(sender As Object, e As System.EventArgs) Handles downloader.Completed
        lblStatus.Text = String.Format("Téléchargement terminé, téléchargé {0} fichiers.", downloader.Files.Count.ToString)

        ' A failure while saving or logging is ignored, so the install steps below still run.
        Try
            ClassCon.Sauve_Param_Global()
            ' The log sits next to the executable, and the StreamWriter overwrites it on each
            ' completion.
            Dim str_sauveParam_filePath As String = System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"

            Dim obj_Sauve As New IO.StreamWriter(str_sauveParam_filePath)
            obj_Sauve.Write(ClassCon.strSauveParam.ToString & Environment.NewLine)
            obj_Sauve.Close()
        Catch ex As Exception
        End Try

        ' The install runs under the same auto_update condition as the start branch that downloads
        ' into the startup path, so it only applies when the archive was saved there.
        If My.Settings.auto_update = Nothing Then
            Dim directoryExists As Boolean = System.IO.Directory.Exists(My.Settings.str_startup_path & "")
            If Not directoryExists = True Then
                Directory.CreateDirectory(My.Settings.str_startup_path & "")
            End If

            Dim install_proc As New Process
            With install_proc
                .StartInfo.FileName = "winrar.exe"
                ' The command extracts UPDATE-SLIPCHECKS.rar from the startup path into the
                ' startup path, with x keeping folder paths and -y answering yes to prompts.
                ' WaitForExit makes ExitCode readable and ensures extraction has finished before
                ' the script is written.
                .StartInfo.Arguments = " x -y " + ControlChars.Quote + My.Settings.str_startup_path & "\UPDATE-SLIPCHECKS.rar" + ControlChars.Quote + " " + ControlChars.Quote + My.Settings.str_startup_path + ControlChars.Quote
                .StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                .Start()
                .WaitForExit()
            End With
            ' 1 is a warning; from 2 on the archive was not unpacked, so nothing is installed.
            If install_proc.ExitCode > 1 Then
                lblStatus.Text = "La mise à jour n'a pas pu être décompressée"
                Exit Sub
            End If

            ' The script goes into the UPDATE-SLIPCHECKS folder produced by extraction, so it must
            ' be written after the check above. The End that follows the launch terminates the
            ' application at once.
            Create_Install_File()
            Process.Start(My.Settings.str_startup_path & "\UPDATE-SLIPCHECKS\Install.bat")
            End

        End If

    End Sub

#Region "Download Cancel"
    ''' <summary>
    ''' These cancel handlers only update the status line as the downloader steps through
    ''' cancelling.
    ''' </summary>
    Private Sub downloader_CancelRequested(sender As Object, e As System.EventArgs) Handles downloader.CancelRequested
        lblStatus.Text = "Annulation de téléchargements..."

    End Sub
    Private Sub downloader_DeletingFilesAfterCancel(sender As Object, e As System.EventArgs) Handles downloader.DeletingFilesAfterCancel
        lblStatus.Text = "Annulation de téléchargements - suppression des fichiers..."

    End Sub
    ''' <summary>
    ''' After a cancel, both bars go to zero and the detail labels go to a dash, ready for a new
    ''' start.
    ''' </summary>
    Private Sub downloader_Canceled(sender As Object, e As System.EventArgs) Handles downloader.Canceled
        lblStatus.Text = "Téléchargement(s) annulé(s)"
        pBarFileProgress.Value = 0
        pBarTotalProgress.Value = 0
        lblFileProgressDetails.Text = "-"
        lblTotalProgressDetails.Text = "-"
        lblFileSize.Text = "-"
        lblTargetPath.Text = "-"
    End Sub
#End Region
    Private Sub cbUseProgress_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbUseProgress.CheckedChanged
        ' This can only change while idle, because StateChanged disables the checkbox while busy.
        downloader.SupportsProgress = cbUseProgress.Checked
    End Sub
    Private Sub cbDeleteCompletedFiles_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDeleteCompletedFiles.CheckedChanged
        ' This decides whether files already finished are also removed when a download is
        ' cancelled.
        downloader.DeleteCompletedFilesAfterCancel = cbDeleteCompletedFiles.Checked
    End Sub
    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub FrmDownloader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Resets a caption that a hidden-form progress update may have left showing totals.
        If Not MainMenu.Text = My.Application.Info.Title Then MainMenu.Text = My.Application.Info.Title
    End Sub
    Private Sub Form_Activated_Deactivate(sender As Object, e As System.EventArgs) Handles MyBase.Deactivate, MyBase.Activated
        Try
            ' Runs on every activation and deactivation, and any exception it raises is ignored.
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Writes the batch file that the Completed handler launches.
    ''' </summary>
    Public Sub Create_Install_File()
        Dim str_filePath As String = My.Settings.str_startup_path + "\UPDATE-SLIPCHECKS\Install.bat"
        Dim oWrite As New IO.StreamWriter(str_filePath)
        With oWrite
            ' The script pauses five seconds and then uses xcopy /E/Y to copy the UPDATE subfolder
            ' recursively into the startup path, overwriting without asking. START then relaunches
            ' the executable, with its first quoted argument as the window title, and the console
            ' exits.
            .WriteLine("timeout 5" + vbNewLine + "xcopy /E/Y " + ControlChars.Quote + My.Settings.str_startup_path + "\UPDATE-SLIPCHECKS\UPDATE\*.*" + ControlChars.Quote + " " + ControlChars.Quote + My.Settings.str_startup_path + ControlChars.Quote + vbNewLine + "START " + ControlChars.Quote + "Optima SlipChecks" + ControlChars.Quote + " " + ControlChars.Quote + My.Settings.str_startup_path + "\Optima SlipChecks.exe" + ControlChars.Quote + vbNewLine + "exit")
        End With

        oWrite.Close()
    End Sub

End Class
