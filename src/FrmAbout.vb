''' <summary>
''' On load, the about box fills its caption and labels from the assembly information. OK closes it,
''' and each activation or deactivation calls SaveMemory and discards any exception it throws.
''' </summary>
Public NotInheritable Class FrmAbout

    Private Sub FrmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = String.Format("À propos de {0}", My.Application.Info.Title)
        Me.LabelProductName.Text = My.Application.Info.Title
        Me.LabelVersion.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
