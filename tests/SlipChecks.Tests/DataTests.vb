Imports SlipChecks

''' <summary>Agencies, companies and users, through their own forms.</summary>
Public Class DataTests

    ''' <summary>
    ''' Returns the project's My.Forms collection, so each Forms.FrmX below is the same default
    ''' instance that the application's own code reaches.
    ''' </summary>
    Private Shared Function Forms() As SlipChecks.My.MyProject.MyForms
        Return SlipChecks.My.MyProject.Forms
    End Function

    ''' <summary>
    ''' Returns its argument unchanged; wrapping a multi-line lambda in it gives the lambda the
    ''' Action(Of Form) type where it is passed to Dialogs.
    ''' </summary>
    Private Shared Function Confirm(ByVal work As Action(Of Form)) As Action(Of Form)
        Return work
    End Function

    <Fact>
    Public Sub AgencyAddedEditedMadeDefaultAndDeleted()
        ' Each test runs inside OnUi on a fresh database after logging in, and CloseAll sits in
        ' Finally so it is reached even when an assertion throws.
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     AddBank("BIAT")
                     AddBank("BNA")
                     ' The second text AddAgency returns reports the new agency's code, which is 1
                     ' on a fresh database.
                     Assert.Contains("Code Agence : 1", AddAgency("Centre", "BIAT", "08123456789012345678")(1))
                     Dim agencies = Forms.FrmAgency
                     agencies.Show()
                     ' After Show, the binding source holds only the agency just added, and cell 3
                     ' of its selected row holds the bank name.
                     Assert.Equal(1, agencies.VAgencyBindingSource.Count)
                     Assert.Equal("BIAT", agencies.V_AgencyDataGridView.SelectedCells(3).Value)

                     ' Making the selected agency the default writes its label, not its code, into
                     ' the default_agency setting.
                     Handler(agencies, "CmdDefaultAgency_Click")
                     Assert.Equal("Centre", SlipChecks.My.MySettings.Default.default_agency)
                     ' The action handles the edit form once it opens. It checks that the form was
                     ' loaded with the agency's bank and RIB, renames the agency to Lac, moves it
                     ' to BNA and saves. The Yes and OK answers are for the prompts raised during
                     ' that save.
                     Using New Dialogs(Confirm(Sub(f)
                                                   Dim save = CType(f, FrmSaveAgency)
                                                   Assert.Equal("BIAT", save.CmbBank.Text)
                                                   Assert.Equal("08123456789012345678", save.TxtRIB.Text)
                                                   save.TxtLibelle.Text = "Lac"
                                                   save.CmbBank.Text = "BNA"
                                                   Handler(save, "CmdSave_Click")
                                               End Sub), DialogResult.Yes, DialogResult.OK)
                         Handler(agencies, "CmdEdit_Click")
                     End Using
                     ' Renaming the default agency also rewrites default_agency from Centre to
                     ' Lac, so the setting follows the label.
                     Assert.Equal("BNA", agencies.V_AgencyDataGridView.SelectedCells(3).Value)
                     Assert.Equal("Lac", SlipChecks.My.MySettings.Default.default_agency)

                     ' With the search criterion at index 1, "ac" matches the one agency, now
                     ' named Lac, and "zz" matches none. The text is cleared afterwards so the
                     ' delete below works on the full list.
                     agencies.CmbSearchBy.SelectedIndex = 1
                     agencies.TxtSearch.Text = "ac"
                     Assert.Equal(1, agencies.VAgencyBindingSource.Count)
                     agencies.TxtSearch.Text = "zz"
                     Assert.Equal(0, agencies.VAgencyBindingSource.Count)
                     agencies.TxtSearch.Text = ""

                     ' Deleting takes a Yes to confirm and an OK. It removes the row and clears
                     ' default_agency. Appending "" turns Nothing into an empty string, so the
                     ' assertion holds whichever of the two the setting was cleared to.
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(agencies, "CmdDelete_Click")
                     End Using
                     Assert.Equal(0L, Scalar("select count(*) from TblAgency"))
                     Assert.Equal("", SlipChecks.My.MySettings.Default.default_agency & "")
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub AgencyRibMustHaveTwentyDigits()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     AddBank("BIAT")
                     ' A 19-digit RIB gets the check message and an empty one gets the add
                     ' message, both as the first text. Neither adds a row, as the count below
                     ' confirms.
                     Assert.Contains("Vérifier RIB", AddAgency("Centre", "BIAT", "0812345678901234567")(0))
                     Assert.Contains("Ajouter RIB", AddAgency("Centre", "BIAT", "")(0))
                     ' The RIB box's KeyPress handler marks a letter as Handled, so it never
                     ' reaches the box, and leaves a digit unhandled so it is typed.
                     Dim key As New KeyPressEventArgs("a"c)
                     Handler(Forms.FrmSaveAgency, "TxtRIB_KeyPress", key)
                     Assert.True(key.Handled)
                     Dim digit As New KeyPressEventArgs("7"c)
                     Handler(Forms.FrmSaveAgency, "TxtRIB_KeyPress", digit)
                     Assert.False(digit.Handled)
                     Assert.Equal(0L, Scalar("select count(*) from TblAgency"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    ''' <summary>
    ''' Drives FrmSaveCompany in add mode. The ADD tag on CmdSave is set before Show. Then the code,
    ''' the label and a tax number built from the code (for example "MF-S02") are typed, and the
    ''' save is answered with Yes and OK.
    ''' </summary>
    Private Shared Sub SaveCompany(ByVal code As String, ByVal label As String)
        Dim save = Forms.FrmSaveCompany
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.Cod_socTextBox.Text = code
        save.Lib_SocTextBox.Text = label
        save.TinTextBox.Text = "MF-" & code
        Using New Dialogs(DialogResult.Yes, DialogResult.OK)
            Handler(save, "CmdSave_Click")
        End Using
    End Sub

    <Fact>
    Public Sub CompanyAddedSearchedWithItsLogoAndTheCurrentOneKept()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     Dim companies = Forms.FrmCompany
                     companies.Show()
                     ' The save of S03 with an empty label adds nothing: the count of 2 is the S01
                     ' row of the fresh database plus S02. The already open FrmCompany shows both
                     ' rows, so its list reloads after a save.
                     SaveCompany("S02", "Banque de l'Est")
                     SaveCompany("S03", "")
                     Assert.Equal(2L, Scalar("select count(*) from TblSociete"))
                     Assert.Equal(2, companies.TblSocieteBindingSource.Count)

                     ' Search index 1 looks in the label. "de l'E" contains a quote and still
                     ' matches one row. "Est" ends "Banque de l'Est", so ends-with finds it and
                     ' starts-with finds nothing. The text is cleared before each change of mode.
                     companies.CmbSearchBy.SelectedIndex = 1
                     companies.ContainsRadioButton.Checked = True
                     companies.TxtSearch.Text = "de l'E"
                     Assert.Equal(1, companies.TblSocieteBindingSource.Count)
                     companies.EndWithRadioButton.Checked = True
                     companies.TxtSearch.Text = "Est"
                     Assert.Equal(1, companies.TblSocieteBindingSource.Count)
                     companies.TxtSearch.Text = ""
                     companies.StartWithRadioButton.Checked = True
                     companies.TxtSearch.Text = "Est"
                     Assert.Equal(0, companies.TblSocieteBindingSource.Count)
                     companies.TxtSearch.Text = ""

                     ' the current company (S01, first row) is never deleted
                     SelectRow(companies.TblSocieteDataGridView, 0, "S01")
                     ' Only one OK is given. Deleting the current company shows a refusal message
                     ' and asks no confirmation.
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(companies, "CmdDelete_Click")
                         Assert.Contains("supprimer la société actuelle", answers.Texts(0))
                     End Using
                     ' Once S02 is made the default, default_company holds its label. Deleting S02
                     ' then clears that setting and leaves only S01.
                     SelectRow(companies.TblSocieteDataGridView, 0, "S02")
                     Handler(companies, "CmdDefaultCompany_Click")
                     Assert.Equal("Banque de l'Est", SlipChecks.My.MySettings.Default.default_company)
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(companies, "CmdDelete_Click")
                     End Using
                     Assert.Equal(1L, Scalar("select count(*) from TblSociete"))
                     Assert.Equal("", SlipChecks.My.MySettings.Default.default_company & "")
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub CompanyLogoIsStoredThroughTheCommandBuilder()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 ' A 4 by 4 PNG is written to a uniquely named temp file, and closed by the Using,
                 ' before it is read back as the logo bytes.
                 Dim logo = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".png")
                 Using picture As New Drawing.Bitmap(4, 4)
                     picture.Save(logo, Drawing.Imaging.ImageFormat.Png)
                 End Using
                 Try
                     ' the statements of FrmCompany.CmdLogo_Click, past its file dialog
                     Dim table As New DataTable
                     ' Assembly.GetType searches only ClassCon's assembly, so these are the OleDb
                     ' types found there. They are created with Activator and the adapter is held
                     ' as Object, so Fill and Update below bind late.
                     Dim adapter As Object = Activator.CreateInstance(GetType(ClassCon).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), Activator.CreateInstance(GetType(ClassCon).Assembly.GetType("System.Data.OleDb.OleDbCommand"), "select * from TblSociete where cod_soc = 'S01'", ClassCon.sqlcon))
                     ' The builder is created only for its effect on the adapter. Update relies on
                     ' it to write the changed row back, since the adapter was given only a select
                     ' command.
                     Activator.CreateInstance(GetType(ClassCon).Assembly.GetType("System.Data.OleDb.OleDbCommandBuilder"), adapter)
                     adapter.Fill(table)
                     ' Row 0 is S01, the only row the select returns. The bytes read back must
                     ' equal the file's bytes exactly.
                     table.Rows(0)("Logo") = File.ReadAllBytes(logo)
                     adapter.Update(table)
                     Assert.Equal(File.ReadAllBytes(logo), CType(Scalar("select Logo from TblSociete where cod_soc = 'S01'"), Byte()))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    ''' <summary>
    ''' Fills FrmSaveUsers in add mode like SaveCompany, but answers no dialogs itself; the caller's
    ''' Dialogs supplies the answers for every save.
    ''' </summary>
    Private Shared Sub SaveUser(ByVal login As String, ByVal pass As String, ByVal role As String)
        Dim save = Forms.FrmSaveUsers
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.TxtUsername.Text = login
        save.TxtPassword.Text = pass
        save.CmbRole.Text = role
        Handler(save, "CmdSave_Click")
    End Sub

    <Fact>
    Public Sub UsersAreAddedChangedShownAndDeletedButNeverOneself()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     Dim users = Forms.FrmUsers
                     users.Show()
                     ' Three answers cover two saves. The first save takes Yes and OK, and its
                     ' second text reports user code 2, since admin is the only user on a fresh
                     ' database. The duplicate login then takes one OK for the "existe déja"
                     ' message and adds no row.
                     Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK, DialogResult.OK)
                         SaveUser("karim", "k1", "Utilisateur")
                         Assert.Contains("Code Utilisateur : 2", answers.Texts(1))
                         SaveUser("karim", "k2", "Utilisateur")
                         Assert.Contains("existe déja", answers.Texts(2))
                     End Using
                     Assert.Equal(2L, Scalar("select count(*) from TblUser"))
                     Forms.FrmSaveUsers.Close()

                     ' the role search, picked in its list as a click does
                     users.CmbSearchBy.SelectedIndex = 3
                     ' TxtSearch is a list here, and setting SelectedIndex filters just as a click
                     ' does. Single throws unless exactly one row remains, so each role must match
                     ' one user. Refresh clears the filter before rows are selected below.
                     users.TxtSearch.SelectedIndex = users.TxtSearch.FindStringExact("Utilisateur")
                     Assert.Equal("karim", users.TblUserBindingSource.Cast(Of DataRowView).Single()("User_Login"))
                     users.TxtSearch.SelectedIndex = users.TxtSearch.FindStringExact("Administrateur")
                     Assert.Equal("admin", users.TblUserBindingSource.Cast(Of DataRowView).Single()("User_Login"))
                     Handler(users, "CmdRefresh_Click")

                     ' SelectRow picks karim's row by its login in column 1. The edit form must
                     ' open on karim, and it is saved with the role changed to Administrateur.
                     SelectRow(users.TblUserDataGridView, 1, "karim")
                     Using New Dialogs(Confirm(Sub(f)
                                                   Dim save = CType(f, FrmSaveUsers)
                                                   Assert.Equal("karim", save.TxtUsername.Text)
                                                   save.CmbRole.Text = "Administrateur"
                                                   Handler(save, "CmdSave_Click")
                                               End Sub), DialogResult.Yes, DialogResult.OK)
                         Handler(users, "CmdEdit_Click")
                     End Using
                     Assert.Equal("Administrateur", Scalar("select Ty_pe from TblUser where User_Login = 'karim'"))

                     ' karim's password changed by the administrator, who stays the one logged in
                     SelectRow(users.TblUserDataGridView, 1, "karim")
                     ' For a user chosen from the list, the change form asks for that user's old
                     ' password. After the save only karim's password changes, and the main menu
                     ' still shows admin as the user logged in.
                     Using New Dialogs(Confirm(Sub(f)
                                                   Dim change = CType(f, FrmChangePass)
                                                   change.TxtOldPass.Text = "k1"
                                                   change.TxtNewPass.Text = "k2"
                                                   Handler(change, "CmdSave_Click")
                                               End Sub), DialogResult.OK)
                         Handler(users, "CmdChangePass_Click")
                     End Using
                     Assert.Equal("k2", Scalar("select Pass from TblUser where User_Login = 'karim'"))
                     Assert.Equal("admin", Forms.MainMenu.LblUsername.Text)

                     ' shown is set inside the action while FrmViewUsers is open;
                     ' "karim/Administrateur" proves the form shows the edited role.
                     Dim shown As String = Nothing
                     SelectRow(users.TblUserDataGridView, 1, "karim")
                     Using New Dialogs(Confirm(Sub(f) shown = CType(f, FrmViewUsers).TxtUsername.Text & "/" & CType(f, FrmViewUsers).TxtType.Text))
                         Handler(users, "CmdInfos_Click")
                     End Using
                     Assert.Equal("karim/Administrateur", shown)

                     ' Deleting admin, the user logged in, gets a single OK with no confirmation
                     ' and leaves both rows. Deleting karim takes Yes and OK and leaves one row.
                     SelectRow(users.TblUserDataGridView, 1, "admin")
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(users, "CmdDelete_Click")
                     End Using
                     Assert.Equal(2L, Scalar("select count(*) from TblUser"))
                     SelectRow(users.TblUserDataGridView, 1, "karim")
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(users, "CmdDelete_Click")
                     End Using
                     Assert.Equal(1L, Scalar("select count(*) from TblUser"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub PasswordIsChangedOnlyAfterTheOldOneAndAUserMayNotChangeUsers()
        OnUi(Sub()
                 FreshDatabase()
                 ' karim is inserted directly as a plain user and logs in. The change form then
                 ' fills its user name from that session.
                 Scalar("insert into TblUser(User_Login, Pass, Ty_pe) values ('karim', 'k1', 'Utilisateur')")
                 Login("karim", "k1")
                 Try
                     Dim change = Forms.FrmChangePass
                     change.Show()
                     Assert.Equal("karim", change.TxtUsername.Text)
                     ' The new-password box is enabled only while the typed old password matches
                     ' the stored one: "wrong" disables it and "k1" enables it.
                     change.TxtOldPass.Text = "wrong"
                     Assert.False(change.TxtNewPass.Enabled)
                     change.TxtOldPass.Text = "k1"
                     Assert.True(change.TxtNewPass.Enabled)
                     change.TxtNewPass.Text = "k2"
                     ' the old password made wrong again after the new one was typed
                     change.TxtOldPass.Text = "k1x"
                     ' Save checks the old password again rather than relying on the box state.
                     ' "k1x" typed after the new password is refused with a message and leaves k1
                     ' stored.
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(change, "CmdSave_Click")
                         Assert.Contains("Tapez votre mot de passe", answers.Texts(0))
                     End Using
                     Assert.Equal("k1", Scalar("select Pass from TblUser where User_Login = 'karim'"))
                     change.TxtOldPass.Text = "k1"
                     Using New Dialogs(DialogResult.OK)
                         Handler(change, "CmdSave_Click")
                     End Using
                     Assert.Equal("k2", Scalar("select Pass from TblUser where User_Login = 'karim'"))

                     Dim users = Forms.FrmUsers
                     users.Show()
                     ' As a plain user, add, edit and delete on the users list each show the
                     ' administrators-only message, three in all, and no confirmation is asked.
                     Using answers As New Dialogs(DialogResult.OK, DialogResult.OK, DialogResult.OK)
                         Handler(users, "CmdAdd_Click")
                         Handler(users, "CmdEdit_Click")
                         Handler(users, "CmdDelete_Click")
                         Assert.Equal(3, answers.Texts.Where(Function(t) t.Contains("Seuls les administrateurs")).Count)
                     End Using
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
