''' <summary>
''' Lets a user prove their current password and then change their login name and password in
''' TblUser. Every handler picks the target row the same way: the selected row of FrmUsers when that
''' form is visible (cell 0 is the id, cell 1 the login), otherwise MainMenu's username label (Text
''' for the name, Tag for the id). Typing the old password compares it with the stored pass and
''' enables the new-name and new-password boxes only on a match. Save relies on that enabled state,
''' validates both fields, rejects a login owned by another id, updates the row and refreshes
''' MainMenu and FrmUsers. Queries run through the shared mycommand, sqlcon and SQLread objects.
''' </summary>
Public Class FrmChangePass
    Private Sub FrmChangePass_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Resetting on close means a later showing of this form starts with empty password boxes,
        ' both mandatory markers visible and no error icons.
        TxtOldPass.Text = Nothing
        TxtNewPass.Text = Nothing
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
        ErrorProvider1.Clear()
    End Sub
    Private Sub FrmChangePass_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The current name is copied into the new-name box, so saving without editing it keeps the
        ' same login.
        Dim username As String = If(FrmUsers.Visible, FrmUsers.TblUserDataGridView.SelectedCells.Item(1).Value, MainMenu.LblUsername.Text)
        TxtUsername.Text = username
        TxtNewUser.Text = username
    End Sub
    Private Sub TxtOldPass_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtOldPass.TextChanged
        Try
            ' This query runs on every keystroke, and the reader is closed after each one so the
            ' shared reader can be reused.
            Dim id As Integer = If(FrmUsers.Visible, FrmUsers.TblUserDataGridView.SelectedCells.Item(0).Value, MainMenu.LblUsername.Tag)
            With mycommand
                .Connection = sqlcon
                .CommandText = "select pass from TblUser Where IDUser = " & id & ""
            End With
            SQLread = mycommand.ExecuteReader
            While SQLread.Read
                ' Only the whole typed text matching the stored pass enables the boxes. A partial
                ' entry such as the first letters disables them again, so they always reflect the
                ' current contents.
                If SQLread.GetString(0) = TxtOldPass.Text Then
                    TxtNewPass.Enabled = True
                    TxtNewPass.BackColor = Color.White
                    TxtNewUser.Enabled = True
                    TxtNewUser.BackColor = Color.White
                Else
                    TxtNewPass.Enabled = False
                    TxtNewPass.BackColor = SystemColors.Control
                    TxtNewUser.Enabled = False
                    TxtNewUser.BackColor = SystemColors.Control
                End If
            End While
            SQLread.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' TxtNewUser.Enabled is only set by the old-password check, so it stands as proof that the
        ' old password matched.
        If TxtOldPass.Text = String.Empty OrElse TxtNewUser.Enabled = False Then
            MsgBox("Tapez votre mot de passe SVP", MsgBoxStyle.Critical, "Attention")
            TxtOldPass.Focus()
            Exit Sub
        End If
        ' The trimmed copies only drive the emptiness checks. The update saves the untrimmed text,
        ' so "  bob " passes and is stored with its spaces.
        Dim username As String = Trim(TxtNewUser.Text)
        Dim password As String = Trim(Me.TxtNewPass.Text)
        If username = String.Empty Then
            ' The star is hidden while the ErrorProvider icon shows. The TextChanged handlers
            ' restore it once text is typed.
            PicMandatoryField1.Hide()
            ErrorProvider1.SetError(TxtNewUser, "Ajouter le nom d'utilisateur")
            TxtNewUser.Focus()
            Exit Sub
        End If
        If password = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtNewPass, "Ajouter le mot de passe")
            TxtNewPass.Focus()
            Exit Sub
        End If
        Dim id As Integer = If(FrmUsers.Visible, FrmUsers.TblUserDataGridView.SelectedCells.Item(0).Value, MainMenu.LblUsername.Tag)

        Try
            ' Excluding the current id means keeping your own login does not count as a duplicate.
            ' If this check throws, the message is shown and execution still goes on to the
            ' update.
            Dim command As New OleDb.OleDbCommand("SELECT count(*) as UNTOT FROM TblUser WHERE user_login = ?  And IDUser <> " & id & "", sqlcon)
            command.Parameters.AddWithValue("@user_login", TxtNewUser.Text)
            If command.ExecuteScalar > 0 Then
                MessageBox.Show("Nom d'utilisateur existe déja dans la table", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

        Try
            With mycommand
                .Connection = sqlcon
                .CommandText = "Update TblUser set user_login=?,pass=? where IDUser=" & id & ""
                ' Parameters are cleared first because mycommand is shared. OleDb binds ? by
                ' position, so login must be added before pass.
                .Parameters.Clear()
                .Parameters.AddWithValue("@user_login", TxtNewUser.Text)
                .Parameters.AddWithValue("@pass", TxtNewPass.Text)
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            ' The main menu label changes only when the edited account is the one shown there.
            If id = MainMenu.LblUsername.Tag Then MainMenu.LblUsername.Text = TxtNewUser.Text
            MessageBox.Show("Utilisateur modifié avec succès", "Changer mot de passe", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If FrmUsers.Visible Then
                ' Refilling the table adapter makes the FrmUsers grid show the new login.
                FrmUsers.TblUserTableAdapter.Fill(FrmUsers.SlipChecksDataSet.TblUser)
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub TxtNewUser_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNewUser.TextChanged
        ' Clear removes the errors on both fields, not just this one.
        If TxtNewUser.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField1.Show()
        End If
    End Sub
    Private Sub TxtNewPass_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtNewPass.TextChanged
        If TxtNewPass.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub
    Private Sub FrmChangePass_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtOldPass.Focus()
    End Sub
    Private Sub TxtNewUser_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNewUser.KeyPress
        ' Ctrl+A arrives in KeyPress as character code 1. Marking it handled stops the default
        ' beep after selecting all.
        If e.KeyChar = Convert.ToChar(1) Then   'CTRL-A
            Dim che As TextBox = DirectCast(sender, TextBox)
            che.SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub FrmChangePass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape behaves like Cancel, so the FormClosing reset still runs.
                Me.Close()
        End Select
    End Sub
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            ' This runs on both activation and deactivation. Any failure is swallowed so focus
            ' changes never show an error.
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
