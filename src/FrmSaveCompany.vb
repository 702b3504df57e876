''' <summary>
''' A data-entry form for a company record that checks its two mandatory fields, the code and the
''' label, before asking the user to confirm and handing the save to FrmCompany.Action_Save. A blank
''' mandatory field hides its marker picture and shows an ErrorProvider message. Typing into either
''' mandatory field restores the marker and clears every error. Pressing Enter walks focus through
''' the fields in a fixed order and, in the last field, triggers the same save path. Closing resets
''' the error state. Activating or deactivating the form calls SaveMemory.
''' </summary>
Public Class FrmSaveCompany
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim Cod_soc As String = Trim(Cod_socTextBox.Text)
        Dim Lib_Soc As String

        ' The code is trimmed before this check, so a code of only spaces counts as empty. Exit
        ' Sub stops before the label is read, so the code is always reported before the label.
        If Cod_soc = String.Empty Then
            PicMandatoryField1.Hide()
            ErrorProvider1.SetError(Cod_socTextBox, "Ajouter le code société")
            Cod_socTextBox.Focus()
            Exit Sub
        Else
            Lib_Soc = Trim(Lib_SocTextBox.Text)
        End If

        ' Lib_Soc is assigned only in the Else branch above, but the earlier Exit Sub guarantees
        ' it holds a value here.
        If Lib_Soc = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(Lib_SocTextBox, "Ajouter le libellé")
            Lib_SocTextBox.Focus()
            Exit Sub
        Else
            ' Answering No leaves the form open with its contents untouched. This handler does not
            ' close the form after saving.
            If MsgBox("Etes-vous sûr que vous voulez enregistrer la société ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Société") = MsgBoxResult.Yes Then
                FrmCompany.Action_Save()
            Else
                Exit Sub
            End If
        End If
    End Sub
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub
    Private Sub FrmSaveCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
    Handles Me.FormClosing
        ' Resetting here means the next time the form is shown, it starts with no error icons and
        ' both markers visible.
        ErrorProvider1.Clear()
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
    End Sub
    Private Sub Lib_SocTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Lib_SocTextBox.TextChanged
        ' VB compares a String with Nothing as if Nothing were an empty string, so any text, even
        ' spaces, passes. Clear removes the errors on both fields, not just this one.
        If Lib_SocTextBox.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub
    Private Sub FrmSaveCompany_Shown(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Shown
        ' The save button's Tag selects the starting field: "ADD" starts at the code box, and any
        ' other value starts at the label box.
        If CmdSave.Tag = "ADD" Then 'IF SAVING
            Cod_socTextBox.Focus()
        Else
            Lib_SocTextBox.Focus()
        End If
    End Sub
    Private Sub FrmSaveCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.Deactivate, Me.Activated
        ' Any exception from SaveMemory is swallowed, so switching focus between windows never
        ' raises an error from this form.
        Try
            Call SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Cod_socTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Cod_socTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' This check does not trim the text, so a code of spaces passes here and is
                ' rejected only when saving.
                If Cod_socTextBox.Text <> Nothing Then
                    Lib_SocTextBox.Focus()
                Else
                    PicMandatoryField1.Hide()
                    ErrorProvider1.SetError(Cod_socTextBox, "Ajouter le code société")
                    Cod_socTextBox.Focus()
                    Exit Sub
                End If
        End Select
    End Sub
    Private Sub Lib_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Lib_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Lib_SocTextBox.Text <> Nothing Then
                    Adr_SocTextBox.Focus()
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(Lib_SocTextBox, "Ajouter le libellé")
                    Lib_SocTextBox.Focus()
                    Exit Sub
                End If
        End Select
    End Sub
    Private Sub Adr_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Adr_SocTextBox.KeyDown
        ' The Enter chain continues Adr, Tin, Tel, Fax, Mail, Resp. Pressing Enter in Resp runs
        ' the save.
        Select Case e.KeyCode
            Case Keys.Enter
                TinTextBox.Focus()
        End Select
    End Sub
    Private Sub TinTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles TinTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Tel_SocTextBox.Focus()
        End Select
    End Sub
    Private Sub Tel_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Tel_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Fax_SocTextBox.Focus()
        End Select
    End Sub
    Private Sub Fax_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Fax_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Mail_SocTextBox.Focus()
        End Select
    End Sub
    Private Sub Mail_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Mail_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Resp_SocTextBox.Focus()
        End Select
    End Sub
    Private Sub Resp_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Resp_SocTextBox.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Nothing is passed for sender and e because the save handler uses neither. The
                ' full validation and confirmation still run.
                Call CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub
    Private Sub Cod_socTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Cod_socTextBox.TextChanged
        ' This mirrors the label handler, so fixing the code also clears a pending label error.
        If Cod_socTextBox.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField1.Show()
        End If
    End Sub
End Class
