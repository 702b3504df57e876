Imports System.Net.Mail
''' <summary>
''' Collects a mailbox provider, sender address and password, then emails an activation record built
''' from fields on FrmActivation over SMTP. Picking a provider in the combo box stores its host in
''' ClassCon.StrSMTP; OK checks the three inputs, stores address and password in ClassCon, and sends
''' using those shared values on port 587 with SSL. The other handlers check the sender address on
''' leaving its box, toggle password masking, and close the form on Escape or Exit.
''' </summary>
Public Class FrmMailAddress

    Private Sub CmbBoiteMail_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbBoiteMail.SelectedIndexChanged
        ' Only these three items change StrSMTP; any other selection keeps whatever host ClassCon
        ' already held.
        If CmbBoiteMail.SelectedItem = "Gmail" Then
            ClassCon.StrSMTP = "smtp.gmail.com"
        ElseIf CmbBoiteMail.SelectedItem = "Outlook" Then
            ClassCon.StrSMTP = "smtp.live.com"
        ElseIf CmbBoiteMail.SelectedItem = "Yahoo! Mail" Then
            ClassCon.StrSMTP = "smtp.mail.yahoo.fr"
        End If


    End Sub

    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click
        ' The checks run in order and stop at the first empty field, so only one prompt is shown
        ' per click.
        If CmbBoiteMail.Text = vbNullString Then
            MsgBox("Ajouter la boîte aux lettres", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
            Exit Sub
        End If
        If Txtuser.Text = vbNullString Then
            MsgBox("Ajouter l'adresse mail", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
            Exit Sub
        End If
        If Txtpass.Text = vbNullString Then
            MsgBox("Ajouter le mot de passe", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
            Exit Sub
        End If

        ' The wait cursor is reset at the end on both success and failure, because the Catch below
        ' absorbs every exception.
        Cursor = Cursors.WaitCursor
        ClassCon.StrMail = Txtuser.Text
        ClassCon.StrPass = Txtpass.Text
        Try
            Dim mailmessage As MailMessage
            Dim smtpclient As SmtpClient
            smtpclient = New SmtpClient
            mailmessage = New MailMessage
            smtpclient.UseDefaultCredentials = False
            smtpclient.Credentials = New System.Net.NetworkCredential(ClassCon.StrMail, ClassCon.StrPass)
            smtpclient.Port = 587
            smtpclient.EnableSsl = True
            ' The host comes only from the combo box handler, so typing a provider name without
            ' selecting it leaves the earlier host.
            smtpclient.Host = ClassCon.StrSMTP
            mailmessage = New MailMessage
            mailmessage.From = New MailAddress(ClassCon.StrMail)
            mailmessage.To.Add("activation@mail.example")
            mailmessage.Subject = "Activation e-mail"
            mailmessage.IsBodyHtml = False
            Dim msgBody As String
            ' The body joins eight values with "|": the five activation fields, then the date and
            ' time in the current culture's short formats, then the sender address.
            msgBody = FrmActivation.TxtCodeMachine.Text & "|" & FrmActivation.TxtProductName.Text & "|" & _
                      FrmActivation.TxtUsername.Text & "|" & FrmActivation.TxtMachine.Text & "|" & _
                      FrmActivation.TxtOS.Text & "|" & Today.ToShortDateString & "|" & TimeOfDay.ToShortTimeString & "|" & ClassCon.StrMail
            mailmessage.Body = msgBody
            smtpclient.Send(mailmessage)
            MsgBox("Mail envoyé avec succès", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
            Close()
        Catch ex As Exception
            MsgBox("Vérifier les données de connexion et l'internet", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Activation")

        End Try
        Cursor = Cursors.Default
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) _
                 Handles Me.Activated, Me.Deactivate
        'Reduce RAM Memory
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Txtuser_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txtuser.Leave
        ' The text is split on commas and each part is checked, so "a@x,b@y" tests both; focus
        ' returns to the box at the first failure.
        If sender.Text = Nothing Then Exit Sub
        Dim StrExpediteur As String
        For Each StrExpediteur In sender.text.ToString.Split(",")
            If Not Emailer.EmailAddressCheck(StrExpediteur) Then
                sender.Focus()
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ShowCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowCheckBox.CheckedChanged
        If ShowCheckBox.Checked Then
            ' A checked box shows the password in plain text; unchecking masks it again.
            Txtpass.UseSystemPasswordChar = False
        Else
            Txtpass.UseSystemPasswordChar = True
        End If

    End Sub

    Private Sub FrmMailAddress_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode

            Case Keys.Escape
                Close()

        End Select
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub
End Class
