Imports SlipChecks

''' <summary>Settings, administration and activation.</summary>
Public Class AdminTests

    ''' <summary>
    ''' My.Forms gives default instances: each Forms.X access returns the same form until it is
    ''' disposed, so assertions read the very form the handlers changed.
    ''' </summary>
    Private Shared Function Forms() As SlipChecks.My.MyProject.MyForms
        Return SlipChecks.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' A plain user (Ty_pe 'Utilisateur') finds the company-details box checked, toggling it
    ''' rewrites the infos_soc setting, and the updates link answers with an administrators-only
    ''' message.
    ''' </summary>
    <Fact>
    Public Sub SettingsSaveTheCompanyDetailsChoiceAndRefuseUpdatesToAUser()
        OnUi(Sub()
                 FreshDatabase()
                 Scalar("insert into TblUser(User_Login, Pass, Ty_pe) values ('karim', 'k1', 'Utilisateur')")
                 Login("karim", "k1")
                 Try
                     Using New Dialogs()
                         Forms.FrmPrint.Show()
                     End Using
                     Assert.True(Forms.FrmPrint.InfosSocCheckBox.Checked)
                     Forms.FrmPrint.InfosSocCheckBox.Checked = False
                     ' Clearing the box stores the setting's own name, infos_soc, as the marker.
                     Assert.Equal("infos_soc", SlipChecks.My.MySettings.Default.infos_soc)
                     Forms.FrmPrint.InfosSocCheckBox.Checked = True
                     ' Appending "" turns Nothing into "", so this passes whether checking the box
                     ' clears the setting to Nothing or to an empty string.
                     Assert.Equal("", SlipChecks.My.MySettings.Default.infos_soc & "")
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(Forms.FrmPrint, "LinkUpdates_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                         Assert.Contains("Seuls les administrateurs", answers.Texts(0))
                     End Using
                 Finally
                     ' CloseAll sits in Finally so that a failed assertion does not leave forms
                     ' open for the next test.
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    ''' <summary>
    ''' A wrong password is refused at FrmConnection. FrmAdmin writes each control straight into the
    ''' settings, and its save link writes a 15-field '|' log. Reset clears the database path, and
    ''' the shortcut link writes SlipChecks.url on the desktop.
    ''' </summary>
    <Fact>
    Public Sub AdministrationNeedsItsPasswordAndKeepsItsChoices()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     Forms.FrmConnection.Show()
                     ' "secret" is not the password of a fresh database, so the first recorded
                     ' text must ask to check the password.
                     Forms.FrmConnection.TxtPassword.Text = "secret"
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(Forms.FrmConnection, "BtnValider_Click")
                         Assert.Contains("Vérifier le mot de passe", answers.Texts(0))
                     End Using

                     Dim admin = Forms.FrmAdmin
                     admin.Show()
                     ' No save button is pressed: changing each control alone must update its
                     ' setting, as the With block checks right after.
                     admin.NumericUpDown1.Value = 5
                     admin.NumericUpDown2.Value = 12
                     admin.RDBLetter.Checked = True
                     admin.AutoUpdateCheckBox.Checked = False
                     With SlipChecks.My.MySettings.Default
                         Assert.Equal(5, .splashscreen_timeout)
                         Assert.Equal(12, .slip_check_number)
                         ' RDBLetter checked stores mnt_ltr. As with infos_soc, clearing the
                         ' auto-update box stores the setting's own name, auto_update.
                         Assert.Equal("mnt_ltr", .mnt_ltr)
                         Assert.Equal("auto_update", .auto_update)
                     End With
                     ' The log is looked for next to the test binaries and deleted in Finally, so
                     ' a failing check leaves no file for the next run.
                     Dim log = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
                     Try
                         Using New Dialogs(DialogResult.OK)
                             Handler(admin, "LinkSauveParam_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                         End Using
                         Dim fields = File.ReadAllLines(log)(0).Split("|"c)
                         ' Fields are counted from 0: field 2 holds the splash timeout set to 5,
                         ' and field 9 the 12 set in NumericUpDown2.
                         Assert.Equal(15, fields.Length)
                         Assert.Equal("5", fields(2))
                         Assert.Equal("12", fields(9))
                     Finally
                         File.Delete(log)
                     End Try

                     ' Yes answers the reset question. Afterwards str_db_path is empty and the
                     ' location label falls back to Application.StartupPath.
                     Using New Dialogs(DialogResult.Yes)
                         Handler(admin, "LinkReset_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                     End Using
                     Assert.Equal("", SlipChecks.My.MySettings.Default.str_db_path & "")
                     Assert.Equal(Application.StartupPath, admin.LblDBLoacation.Text)

                     ' The shortcut is looked for in the current user's desktop folder and is not
                     ' removed afterwards.
                     Handler(admin, "LinkShortCut_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                     Assert.True(File.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), "SlipChecks.url")))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    ''' <summary>
    ''' A malformed key is refused and product_key keeps the placeholder XXXX-XXXX-XXXX-XXXX. One
    ''' accepted key gives the trial version and shows MainMenu's activation link, and the other
    ''' gives the final version and hides it.
    ''' </summary>
    <Fact>
    Public Sub ProductKeyIsAcceptedAsTrialOrFinalAndAWrongOneRefused()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     Dim admin = Forms.FrmAdmin
                     admin.Show()
                     ' A fresh database with no key entered reads as the final version.
                     Assert.Equal("Version finale", admin.LblVersion.Text)
                     ' tall enough for its font: Mono draws nothing in a label too low for its text
                     Assert.True(admin.LblVersion.Height >= admin.LblVersion.PreferredHeight)
                     ' The refusal is looked for in Texts(1), not Texts(0), since the key entry
                     ' comes first in the answers.
                     Using answers As New Dialogs("AAAA-BBBB-CCCC-DDDD", DialogResult.OK)
                         Handler(admin, "LinkProductKey_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                         Assert.Contains("vérifier la clé de produit", answers.Texts(1))
                     End Using
                     Assert.Equal("XXXX-XXXX-XXXX-XXXX", SlipChecks.My.MySettings.Default.product_key)
                     Using New Dialogs("DC28-73CL-NTR9-L490", DialogResult.OK)
                         Handler(admin, "LinkProductKey_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                     End Using
                     Assert.Equal("Version d'essai", admin.LblVersion.Text)
                     Assert.True(Forms.MainMenu.LinkActivate.Visible)
                     Using New Dialogs("KM15-02KN-ZOR6-A732", DialogResult.OK)
                         Handler(admin, "LinkProductKey_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                     End Using
                     Assert.Equal("Version finale", admin.LblVersion.Text)
                     Assert.False(Forms.MainMenu.LinkActivate.Visible)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ActivationShowsThisMachineAndRefusesAWrongCode()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     Dim activation = Forms.FrmActivation
                     activation.Show()
                     Assert.Matches("^[A-Za-z]+[0-9A-F]{8}$", activation.TxtCodeMachine.Text)
                     Assert.Equal("SlipChecks", activation.TxtProductName.Text)
                     Assert.Equal(Environment.MachineName, activation.TxtMachine.Text)
                     ' A code of the wrong shape is refused and the stored product_key stays at
                     ' its placeholder.
                     activation.TxtProductCode.Text = "OSPOR-faux"
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(activation, "BtnActivation_Click")
                         Assert.Contains("vérifier la clé de produit", answers.Texts(0))
                     End Using
                     Assert.Equal("XXXX-XXXX-XXXX-XXXX", SlipChecks.My.MySettings.Default.product_key)

                     Dim mail = Forms.FrmMailAddress
                     mail.Show()
                     ' Two clicks take the two OK answers. The first, with no mailbox chosen, must
                     ' ask for the mailbox; the second, with item 0 chosen, must ask for the
                     ' address. Afterwards ClassCon.StrSMTP reads smtp.gmail.com.
                     Using answers As New Dialogs(DialogResult.OK, DialogResult.OK)
                         Handler(mail, "CmdOK_Click")
                         mail.CmbBoiteMail.SelectedIndex = 0
                         Handler(mail, "CmdOK_Click")
                         Assert.Contains("boîte aux lettres", answers.Texts(0))
                         Assert.Contains("l'adresse mail", answers.Texts(1))
                     End Using
                     Assert.Equal("smtp.gmail.com", ClassCon.StrSMTP)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
