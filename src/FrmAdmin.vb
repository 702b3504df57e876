''' <summary>
''' Administration window that shows and edits the application's persisted options through
''' My.Settings. Load reads each setting into the controls. After that, the numeric, radio and check
''' box handlers write straight back and call My.Settings.Save, so there is no separate apply step.
''' The activation, database location, reset and create links also change settings, and activation
''' pushes the new state onto the MainMenu form. Closing the form, the save link and the
''' database-location link all call Sauve_Param_Global and then write strSauveParam to
''' SauveParam.log in the application base directory.
''' </summary>
Public Class FrmAdmin

#Region " Methodes "

    ' On sauvegarde les parameters dans la table parametres
    Private Sub FrmAdmin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


        ' Any failure while saving or writing the log is swallowed, so it does not stop the form
        ' closing. A StreamWriter opened on a path overwrites SauveParam.log each time, so the
        ' file keeps only the latest snapshot.
        Try

            Call Sauve_Param_Global()

            Dim LogFile As New IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            LogFile.Write(strSauveParam.ToString & System.Environment.NewLine)
            LogFile.Close()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FrmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}") & " " & My.Application.Info.Copyright

        ' Permet de chercher la version d'essai
        If My.Settings.product_key = Nothing Then
            ' VB compares a String to Nothing as to an empty string, so a null or an empty key
            ' both count as not activated.
            LblVersion.Text = "Application non activée"
            LblVersion.ForeColor = Color.Red
        Else
            ' Any stored key containing "TR" is labelled as the trial version, and every other
            ' non-empty key as the final version.
            If My.Settings.product_key.Contains("TR") Then
                LblVersion.Text = "Version d'essai"
                LblVersion.ForeColor = Color.Red
            Else
                LblVersion.Text = "Version finale"
                LblVersion.ForeColor = Color.Green
            End If
        End If

        ' Permet de chercher la base de données ailleurs
        If My.Settings.str_db_path = Nothing Then
            ' An empty str_db_path means the database is used from the startup folder, so that
            ' folder is shown instead.
            LblDBLoacation.Text = Application.StartupPath
        Else
            LblDBLoacation.Text = My.Settings.str_db_path
        End If

        ' Assigning Value raises ValueChanged, so loading also re-saves these settings. A stored
        ' value outside the control's Minimum..Maximum makes the assignment throw, and Load does
        ' not catch it.
        NumericUpDown1.Value = My.Settings.splashscreen_timeout
        NumericUpDown2.Value = My.Settings.slip_check_number

        ' Permet de choisir un montant numberique ou par lettres
        If My.Settings.mnt_ltr = Nothing Then
            ' mnt_ltr acts as a flag: Nothing means numeric amounts and any other value means
            ' amounts in letters. Checking the button here also fires its CheckedChanged handler,
            ' which saves the flag again.
            RDBNumber.Checked = True
        Else
            RDBLetter.Checked = True
        End If

        ' Permet d'activer ou desactiver les mises à jours automatiques
        If My.Settings.auto_update = Nothing Then
            ' auto_update is stored inverted: Nothing means automatic updates are on, and the text
            ' "auto_update" means off.
            AutoUpdateCheckBox.Checked = True
        Else
            AutoUpdateCheckBox.Checked = False
        End If

    End Sub


    Private Sub LinkProductKey_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkProductKey.LinkClicked

        ' Permet d'activer le produit
        Try

            ' InputBox returns an empty string when cancelled, which the <> Nothing test treats
            ' like an empty entry and exits.
            Dim inputboxvalue As String = InputBox("SVP insérer la clé de produit", "")

            Dim answoer As String = Nothing

            If inputboxvalue <> Nothing Then
                ' c'est la version beta
                If inputboxvalue = "DC28-73CL-NTR9-L490" Then
                    ' Only the two exact keys compared here are accepted. The integer 1 is
                    ' converted to the string "1" for the test below.
                    answoer = 1
                ElseIf inputboxvalue = "KM15-02KN-ZOR6-A732" Then
                    answoer = 1
                End If

                If answoer = "1" Then
                    ' The key is saved before MainMenu is updated, and the TR test below reads it
                    ' back from the settings.
                    My.Settings.product_key = inputboxvalue
                    My.Settings.Save()

                    If My.Settings.product_key.Contains("TR") Then
                        MsgBox("Application activée,Version d'essai", MsgBoxStyle.Information, "Activation")
                        ' Trial layout: MainMenu shows its activation link and picture and docks
                        ' the title panel at the top with a fixed height.
                        My.Forms.MainMenu.PicBeta.Image = My.Resources.Vbeta
                        My.Forms.MainMenu.LinkActivate.Show()
                        My.Forms.MainMenu.PicBetaActivation.Show()

                        ' change la disposision
                        My.Forms.MainMenu.PicPanelTitle.Dock = DockStyle.Top
                        My.Forms.MainMenu.PicPanelTitle.Height = 83

                    Else
                        ' Final layout hides the activation controls and lets the title panel fill
                        ' its container.
                        MsgBox("Application activée,Version finale", MsgBoxStyle.Information, "Activation")
                        My.Forms.MainMenu.PicBeta.Image = My.Resources.Logo_Priteno
                        My.Forms.MainMenu.LinkActivate.Hide()
                        My.Forms.MainMenu.PicBetaActivation.Hide()

                        ' change la disposision
                        My.Forms.MainMenu.PicPanelTitle.Dock = DockStyle.Fill

                    End If

                Else
                    ' A wrong key leaves the stored key untouched and skips the label refresh
                    ' below.
                    MsgBox("vérifier la clé de produit !!!", MsgBoxStyle.Critical, "Activation")
                    Exit Sub
                End If

            Else
                Exit Sub
            End If

            ' Permet de chercher la version d'essai
            If My.Settings.product_key = Nothing Then
                ' Same label logic as Load, repeated so the form reflects the newly saved key
                ' without being reopened.
                LblVersion.Text = "Application non activée"
                LblVersion.ForeColor = Color.Red
            Else
                If My.Settings.product_key.Contains("TR") Then
                    LblVersion.Text = "Version d'essai"
                    LblVersion.ForeColor = Color.Red
                Else
                    LblVersion.Text = "Version finale"
                    LblVersion.ForeColor = Color.Green
                End If
            End If

        Catch ex As Exception

        End Try



    End Sub

    Private Sub LinkDatabase_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDatabase.LinkClicked

        Try

            ' Permet de modifier l'emplacement de la base de données
            If MsgBox("Etes-vous sûr que vous voulez modifier l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = vbYes Then

                ' Saved before the restart so the flag is already written when the new instance
                ' starts: it reads SauveParam.log into the settings.
                My.Settings.edit_db_location = "edit_db_location"
                My.Settings.Save()
                ' The same save-and-log sequence as closing runs here, because End below stops the
                ' process without raising FormClosing.
                Call Sauve_Param_Global()
                Dim LogFile As New IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                LogFile.Write(strSauveParam.ToString & System.Environment.NewLine)
                LogFile.Close()

                ' Il va falloir le preveniir que l'application va en redémarrer
                MsgBox("Pour changer l'emplacement de la base données il faut redémarrer l'application", MsgBoxStyle.Information, "Base de données")
                ' The new instance is started before End stops this one.
                Process.Start(Application.ExecutablePath)
                End

            Else
                ' Le cas ou il clique non dans la fenetre dialogue 
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub FrmAdmin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape
                ' Closing by Escape goes through FormClosing, so the parameters are saved and
                ' logged as with any other close.
                Me.Close()

        End Select

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Value is a Decimal and is converted to the setting's type on assignment. Every change is
        ' saved at once.
        My.Settings.splashscreen_timeout = Me.NumericUpDown1.Value
        My.Settings.Save()
    End Sub

    Private Sub RDBLetter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBLetter.CheckedChanged
        ' Any non-Nothing value marks amounts in letters, since Load only tests this setting
        ' against Nothing.
        My.Settings.mnt_ltr = "mnt_ltr"
        My.Settings.Save()
    End Sub

    Private Sub RDBNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBNumber.CheckedChanged
        ' Clearing the flag selects numeric amounts on the next Load.
        My.Settings.mnt_ltr = Nothing
        My.Settings.Save()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated, Me.Deactivate

        Try
            ' SaveMemory runs both when the form gains focus and when it loses it, and its errors
            ' are ignored.
            SaveMemory()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Saved immediately, like the splash timeout; Load reads it back into this control.
        My.Settings.slip_check_number = Me.NumericUpDown2.Value
        My.Settings.Save()
    End Sub

    Private Sub LinkSharedDB_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSharedDB.LinkClicked

        Try

            ' Cancelling the dialog leaves str_db_path unchanged.
            Dim fbd As New FolderBrowserDialog
            fbd.Description = "Choisissez l'emplacement de la base de données"

            If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Surrounding spaces are trimmed before the folder becomes the database path.
                Dim DBPath As String = Trim(fbd.SelectedPath)
                My.Settings.str_db_path = DBPath
                My.Settings.Save()

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        ' Permet de chercher la base de données ailleurs
        If My.Settings.str_db_path = Nothing Then
            ' The label is refreshed even after a cancel or an error, so it shows whatever setting
            ' is stored.
            LblDBLoacation.Text = Application.StartupPath
        Else
            LblDBLoacation.Text = My.Settings.str_db_path
        End If

    End Sub

    Private Sub LinkReset_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkReset.LinkClicked

        ' Clearing str_db_path makes Load and the label fall back to the startup folder.
        If MsgBox("Etes-vous sûr que vous voulez réinitialiser l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = vbYes Then
            ' Permet de remetre le chemin de la base de données dans son emplacement habituel
            My.Settings.str_db_path = Nothing
            My.Settings.Save()

            If My.Settings.str_db_path = Nothing Then
                ' Right after clearing, this branch is the one taken, so the label shows the
                ' startup path.
                LblDBLoacation.Text = Application.StartupPath
            Else
                LblDBLoacation.Text = My.Settings.str_db_path
            End If
        Else
            ' Le cas ou il clique non dans la fenetre dialogue 
            Exit Sub
        End If

    End Sub

    Private Sub LinkSauveParam_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSauveParam.LinkClicked

        Try
            ' Permet de sauvegarder les parametres de l'application dans la table parametres

            Call Sauve_Param_Global()

            Dim LogFile As New IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            LogFile.Write(strSauveParam.ToString & System.Environment.NewLine)
            LogFile.Close()

            ' The success message appears only when both the save and the log write finish without
            ' an exception.
            MsgBox("Paramètres sauvegardée avec succès", MsgBoxStyle.Information, My.Application.Info.Title)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub

    Private Sub LinkCreateDB_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCreateDB.LinkClicked

        If MsgBox("Etes-vous sûr que vous voulez créer une base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = vbYes Then

            Try
                ' WriteAllBytes with append False overwrites any existing SlipChecks.mdb in the
                ' base directory with the embedded resource bytes.
                My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory & "SlipChecks.mdb", My.Resources.SlipChecks, False)
                ' The path is cleared so that the database just written, in the default location,
                ' is the one used.
                My.Settings.str_db_path = Nothing
                My.Settings.Save()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else
            ' Le cas ou il clique non dans la fenetre dialogue 
            Exit Sub
        End If

    End Sub

    Private Sub AutoUpdateCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutoUpdateCheckBox.CheckedChanged

        ' Checked clears auto_update, matching Load's reading where Nothing means updates are on.
        If AutoUpdateCheckBox.Checked = True Then
            ' sauvegarde des parametres de mise à jour
            My.Settings.auto_update = Nothing
            My.Settings.Save()

        Else
            ' sauvegarde des parametres de mise à jour
            My.Settings.auto_update = "auto_update"
            My.Settings.Save()

        End If


    End Sub

    Private Sub LinkShortCut_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShortCut.LinkClicked

        ' Shortcut handling is left entirely to DesktopShortcut.CheckShortcut.
        Call DesktopShortcut.CheckShortcut()

    End Sub

    Private Sub TxtStartupPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtStartupPath.TextChanged

    End Sub

#End Region


End Class
