''' <summary>
''' A form that closes from its exit button or the Escape key, and calls
''' Reduce_RAM_Memory.SaveMemory each time it gains or loses focus.
''' </summary>
Public Class FrmViewUsers

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub FrmViewUsers_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FrmViewUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves both Activated and Deactivate, so SaveMemory runs on every focus change
    ''' in either direction.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate, Me.Activated
        ' Any exception from SaveMemory is caught and discarded, so a failure there does not
        ' interrupt switching focus.
        Try
            ' Reduce Ram Memory
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
