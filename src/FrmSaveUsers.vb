' Validates a user form (username, password, role) and, after a duplicate-login check in add mode
' and a Yes/No confirmation, hands saving to FrmUsers.Action_Save. Fields are checked in order, so
' only the first empty one is flagged: its mandatory picture is hidden, an ErrorProvider message
' is set and focus moves there. Typing clears the errors, and Enter moves between fields, ending
' in the same save path as the button.
Imports System.Data.OleDb

Public Class FrmSaveUsers

    ''' <summary>
    ''' Undoes what failed validation did, so no error marks or hidden pictures remain when the form
    ''' closes.
    ''' </summary>
    Private Sub FrmSaveUsers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorProvider1.Clear()
        PicMandatoryField2.Show()
        PicMandatoryField3.Show()
        PicMandatoryField4.Show()
    End Sub

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click

        ' Trimming turns input of only spaces, such as "   ", into an empty string, so it fails
        ' validation below.
        Dim Username As String = Trim(TxtUsername.Text)
        Dim Password As String = Trim(TxtPassword.Text)
        Dim Role As String = Trim(CmbRole.Text)

        If Username = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtUsername, "Ajouter le nom d'utilisateur")
            TxtUsername.Focus()
        ElseIf Password = String.Empty Then
            PicMandatoryField3.Hide()
            ErrorProvider1.SetError(TxtPassword, "Ajouter le mot de passe")
            TxtPassword.Focus()
        ElseIf Role = String.Empty Then
            PicMandatoryField4.Hide()
            ErrorProvider1.SetError(CmbRole, "Ajouter le type d'utilisateur")
            CmbRole.Focus()
        Else
            ' Only add mode requires the login to be new; any other Tag value goes straight to
            ' confirmation.
            If CmdSave.Tag = "ADD" Then
                ' The query runs on the shared connection sqlcon, which must already be open.
                ' OleDb binds ? parameters by position, so the @user_login name is only a label.
                Dim cmdadd As New OleDbCommand("SELECT count(*) as UNTOT FROM TblUser WHERE user_login = ?", sqlcon)
                cmdadd.Parameters.AddWithValue("@user_login", TxtUsername.Text)
                ' A count above zero means the login is taken; the method returns and nothing is
                ' saved.
                If cmdadd.ExecuteScalar > 0 Then
                    MessageBox.Show("Nom d'utilisateur existe déja dans la table", "Attention", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
            End If

            ' No returns with the form still open and its values kept.
            If MsgBox("Etes-vous sûr que vous voulez enregistrer l'utilisateur ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
                FrmUsers.Action_Save()
            Else
                Exit Sub
            End If
        End If
      
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        'Fermer le formulaire
        Close()
    End Sub

    Private Sub TxtUsername_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtUsername.TextChanged
        ' An empty string equals Nothing in VB, so deleting all text does nothing here. Any other
        ' text clears every field's error, not just this one, and restores this field's picture.
        If TxtUsername.Text = Nothing Then
        Else
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub TxtPassword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtPassword.TextChanged
        If TxtPassword.Text = Nothing Then
        Else
            ErrorProvider1.Clear()
            PicMandatoryField3.Show()
        End If
    End Sub

    Private Sub CmbRole_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbRole.TextChanged
        If CmbRole.Text = Nothing Then
        Else
            ErrorProvider1.Clear()
            PicMandatoryField4.Show()
        End If
    End Sub
    Private Sub FrmSaveUsers_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtUsername.Focus()
    End Sub

    Private Sub TxtUsername_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUsername.KeyPress
        ' Character 1 is what Ctrl+A sends; the whole text is selected and the key marked handled
        ' so it is not inserted.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtUsername_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtUsername.KeyDown

        Select Case e.KeyCode

            ' When the field is filled, Enter moves focus to the next field. When it is empty, the
            ' field is flagged the same way the save button does.
            Case Keys.Return
                If TxtUsername.Text = Nothing Then
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtUsername, "Ajouter le nom d'utilisateur")
                    TxtUsername.Focus()
                Else
                    TxtPassword.Focus()
                End If
        End Select

    End Sub

    Private Sub TxtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtPassword.KeyDown

        Select Case e.KeyCode

            Case Keys.Return
                If TxtPassword.Text = Nothing Then
                    PicMandatoryField3.Hide()
                    ErrorProvider1.SetError(TxtPassword, "Ajouter le mot de passe")
                    TxtPassword.Focus()
                Else
                    CmbRole.Focus()
                End If
        End Select

    End Sub

    Private Sub CmbRole_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbRole.KeyDown

        Select Case e.KeyCode

            Case Keys.Return
                If CmbRole.Text = Nothing Then
                    PicMandatoryField4.Hide()
                    ErrorProvider1.SetError(CmbRole, "Ajouter le type d'utilisateur")
                    CmbRole.Focus()
                Else
                    ' Both arguments are Nothing because CmdSave_Click reads neither, so the full
                    ' validation and save path runs as if the button were clicked.
                    CmdSave_Click(Nothing, Nothing)
                End If
        End Select

    End Sub

    Private Sub FrmSaveUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Escape closes the form just like CmdCancel.
            Case Keys.Escape
                Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Activated

        ' SaveMemory runs on both activation and deactivation. Any exception is caught and
        ' discarded, so switching windows is never interrupted.
        Try
            SaveMemory()
        Catch ex As Exception
        End Try

    End Sub
End Class
