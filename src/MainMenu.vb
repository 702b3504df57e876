Public Class MainMenu

    Private Sub MainMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' A failed save or log write is shown, and Application.Exit still runs.
        Try

            '‹ Save All Parameters in File ›
            Call Sauve_Param_Global()

            '‹ Sauve La Liste des erreurs Dans le Fichier SauveParam.log  ›
            Dim SW As System.IO.StreamWriter
            ' The file is overwritten on each close, not appended to.
            SW = New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            SW.Write(strSauveParam.ToString & System.Environment.NewLine)
            SW.Close()

        Catch ex As Exception
            ' shown once: the pass from Application.Exit below repeats the same save
            If e.CloseReason <> CloseReason.ApplicationExitCall Then MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

        ' Mono raises FormClosing again from inside Application.Exit, so it is called once.
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()

    End Sub
    Private Sub MainMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '‹ Load Companies ›
        TblSocieteBindingSource.Filter = "Lib_Soc ='" & LoginForm.CmbCompany.Text.Replace("'", "''") & "'"

        Me.TblSocieteTableAdapter.Fill(Me.SlipChecksDataSet.TblSociete)

        '‹ Display Label Informations ›
        Me.Text = My.Application.Info.Title
        Me.TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        Me.TxtCopyright.Text = My.Application.Info.Copyright

        '‹ Show Hour On The View
        LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString

        '‹ Test if Software in Beta
        If My.Settings.product_key.Contains("TR") Then

            '‹ Trial Version ›
            PicBeta.Image = My.Resources.Vbeta
            LinkActivate.Show()
            PicBetaActivation.Show()

        Else

            '‹ Standart Version ›
            PicBeta.Image = My.Resources.Logo_Priteno
            ' With no activation link shown, the title picture takes the whole panel.
            PicPanelTitle.Dock = DockStyle.Fill

        End If

    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate

        Try
            Call SaveMemory()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The timer ticks every 1000 ms, but the label is only rewritten when the minute it shows
        ' has passed, so about once a minute.
        If Not LblDateTime.Text.EndsWith(" - " & TimeOfDay.ToShortTimeString) Then
            LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
        End If

    End Sub

    Private Sub CmdBank_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdBank.Click

        Call FrmBank.ShowDialog()

    End Sub
    Private Sub CmdAgency_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAgency.Click

        Call FrmAgency.ShowDialog()

    End Sub
    Private Sub CmdCompany_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCompany.Click

        Call FrmCompany.ShowDialog()

    End Sub
    Private Sub CmdSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSettings.Click

        Call FrmPrint.ShowDialog()

    End Sub
    Private Sub CmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCheck.Click

        Call FrmCheck.ShowDialog()

    End Sub
    Private Sub CmdUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUsers.Click

        Call FrmUsers.ShowDialog()

    End Sub
    Private Sub CmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAbout.Click

        Call FrmAbout.ShowDialog()

    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click

        Call Me.Close()

    End Sub
    Private Sub CmdAdmin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdmin.Click

        Call FrmConnection.ShowDialog()

    End Sub
    Private Sub LinkActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkActivate.LinkClicked

        Call FrmActivation.ShowDialog()

    End Sub

    Private Sub CmdSlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSlip.Click

        Call FrmSlip.ShowDialog()

    End Sub
End Class
