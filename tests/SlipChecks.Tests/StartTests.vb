Imports SlipChecks

Public Class StartTests

    ''' <summary>MyApplication without its splash screen, so that OnInitialize can run in a test.</summary>
    Private Class NoSplashApplication
        Inherits SlipChecks.My.MyApplication
        ''' <summary>
        ''' An empty override leaves no splash screen to create. Initialize reaches the protected
        ''' OnInitialize with an empty argument list.
        ''' </summary>
        Protected Overrides Sub OnCreateSplashScreen()
        End Sub
        Public Function Initialize() As Boolean
            Return OnInitialize(New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(New List(Of String)))
        End Function
    End Class

    <Fact>
    Public Sub ParametersWrittenAreReadBackAtTheNextStart()
        OnUi(Sub()
                 FreshDatabase()
                 Dim s = SlipChecks.My.MySettings.Default
                 ' Non-default values are saved into strSauveParam and written to SauveParam.log
                 ' in the base directory. Reset brings back the defaults (splashscreen_timeout 3),
                 ' so any value found afterwards must come from reading that file during
                 ' Initialize. The file is deleted in Finally whether or not Initialize throws.
                 s.default_bank = "BIAT" : s.splashscreen_timeout = 5 : s.mnt_ltr = "mnt_ltr" : s.slip_check_number = 7
                 s.default_agency = "Centre" : s.infos_soc = "infos_soc" : s.default_company = "Ma Société" : s.str_startup_path = "C:\SLIPCHECKS"
                 Sauve_Param_Global()
                 File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log", strSauveParam & Environment.NewLine)
                 Dim saved = strSauveParam
                 s.Reset()
                 Assert.Equal(3, s.splashscreen_timeout)
                 Try
                     Call New NoSplashApplication().Initialize()
                 Finally
                     File.Delete(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                 End Try
                 ' The read-back restores the saved values and sets str_security to the current
                 ' year. Saving again must reproduce exactly the text first written, so writing
                 ' and reading round-trip.
                 Assert.Equal("BIAT", s.default_bank)
                 Assert.Equal(5, s.splashscreen_timeout)
                 Assert.Equal(7, s.slip_check_number)
                 Assert.Equal(Today.Year, s.str_security)
                 Assert.Equal("Ma Société", s.default_company)
                 Sauve_Param_Global()
                 Assert.Equal(saved, strSauveParam)
             End Sub)
    End Sub

    <Fact>
    Public Sub LoginRefusesAWrongOrEmptyPasswordAndOpensTheMainMenuOnTheFirstLogin()
        OnUi(Sub()
                 FreshDatabase()
                 Try
                     ' No answers are given. Each refused login shows one message, two in all, the
                     ' first saying the password is incorrect, and the main menu stays hidden.
                     Using answers As New Dialogs()
                         Login("admin", "wrong")
                         Login("admin", "")
                         Assert.False(SlipChecks.My.MyProject.Forms.MainMenu.Visible)
                         Assert.Equal(2, answers.Texts.Count)
                         Assert.Contains("incorrect", answers.Texts(0))
                     End Using
                     ' The default login opens the main menu. It shows the company label with its
                     ' code S01 in Tag, and the user and role.
                     Login()
                     Dim menu = SlipChecks.My.MyProject.Forms.MainMenu
                     Assert.True(menu.Visible)
                     Assert.Equal("Ma Société", menu.LblCompany.Text)
                     Assert.Equal("S01", menu.LblCompany.Tag)
                     Assert.Equal("admin", menu.LblUsername.Text)
                     Assert.Equal("Administrateur", menu.LblRole.Text)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramsInformation()
        OnUi(Sub()
                 Dim about = SlipChecks.My.MyProject.Forms.FrmAbout
                 about.Show()
                 Try
                     Assert.Equal("SlipChecks", about.LabelProductName.Text)
                     Assert.Equal("Version {1.0}", about.LabelVersion.Text)
                     Assert.Contains("Copyright", about.LabelCopyright.Text)
                     Assert.Equal("Bordereaux de remise de chèques", about.TextBoxDescription.Text)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
