' Password dialog: the validate button is enabled only while the box holds text, and Enter runs
' the same check. One password closes this form and opens FrmAdmin modally. Another bumps a stored
' counter, clears str_init_sec and saves settings. Anything else shows an error.
Imports System.Windows.Forms
Public Class FrmConnection

#Region "                     LORS DU CHARGEMENT DU FORMULAIRE                 "
    Private Sub FrmConnection_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        TxtPassword.Clear()
    End Sub

#End Region


#Region "                     RECUPERATION DE USER ET PASSWORD                 "

    Private Sub TxtPassword_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtPassword.TextChanged
        ' In VB, comparing a String to Nothing with = treats Nothing as an empty string, so this
        ' disables the button whenever the box is empty.
        If TxtPassword.Text = Nothing Then
            BtnValider.Enabled = False
        Else
            BtnValider.Enabled = True
        End If
    End Sub

#End Region

#Region "                     LORS DU CLIC SUR BOUTON VALIDER                  "
    Private Sub BtnValider_Click(sender As System.Object, e As System.EventArgs) Handles BtnValider.Click
        Try
            If TxtPassword.Text = "<ADMIN_PASSWORD>" Then
                Me.Close()
                ' Close runs first, so FrmAdmin opens modally while this form is closing; the
                ' handler returns once FrmAdmin is dismissed.
                FrmAdmin.ShowDialog()
            ElseIf TxtPassword.Text = "<SECURITY_RESET_PASSWORD>" Then
                ' Save persists the incremented counter and cleared value across restarts.
                My.Settings.str_security += 1
                My.Settings.str_init_sec = Nothing
                My.Settings.Save()
                Me.Close()
            Else
                MsgBox("Vérifier le mot de passe", MsgBoxStyle.Critical, "Administration")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Administration")
        End Try
    End Sub

#End Region

#Region "                            LORS DE L'ANNULATION "
    Private Sub BtnExit_Click(sender As System.Object, e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

#End Region

    Private Sub FrmConnection_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        TxtPassword.Focus()
    End Sub

    Private Sub TxtPassword_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TxtPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtPassword.Text <> Nothing Then
                    ' The handler ignores sender and e, so Nothing is enough; the empty check here
                    ' stands in for the button's Enabled state.
                    BtnValider_Click(Nothing, Nothing)
                Else
                    TxtPassword.Focus()
                End If
        End Select
    End Sub

#Region "                         LORS DE L'ACTIVATION DE LA FORME                   "
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Activated
        Try
            ' Runs on both activation and deactivation; any exception is swallowed.
            Call Reduce_RAM_Memory.SaveMemory()

        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
