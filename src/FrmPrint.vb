' Lets the user pick a printer and a company-info option, saving each choice to application
' settings as soon as it changes. On load, the installed printers fill the list, the saved printer
' is reselected if it is still installed, and the checkbox is set from the stored option. The
' checkbox stores its state inverted: checked clears infos_soc, unchecked writes a fixed string.
Imports System.Drawing.Printing

Public Class FrmPrint
#Region "Evènements"
    Private Sub FrmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            CmbPrinters.Items.Clear()
            Dim Printer As String
            For Each Printer In PrinterSettings.InstalledPrinters
                CmbPrinters.Items.Add(Printer)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        If My.Settings.printer_default <> Nothing Then
            If CmbPrinters.Items.Contains(My.Settings.printer_default) Then
                ' Setting SelectedItem raises SelectedIndexChanged, which saves the same printer
                ' again.
                CmbPrinters.SelectedItem = My.Settings.printer_default
            End If
        End If
        ' This is the inverse of the checkbox handler below, so a cleared setting shows as
        ' checked.
        If My.Settings.infos_soc = Nothing Then
            InfosSocCheckBox.Checked = True
        Else
            InfosSocCheckBox.Checked = False
        End If
    End Sub
    Private Sub CmbPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPrinters.SelectedIndexChanged
        Try
            ' With no printers listed, the saved default is left untouched rather than
            ' overwritten.
            If CmbPrinters.Items.Count <> 0 Then
                My.Settings.printer_default = CStr(CmbPrinters.SelectedItem)
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LinkDownloadAgencyList_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDownloadAgencyList.LinkClicked

    End Sub
    ''' <summary>
    ''' Runs the memory trim on every activation and deactivation; any exception is ignored so focus
    ''' changes never show an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub InfosSocCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfosSocCheckBox.CheckedChanged
        If InfosSocCheckBox.Checked = True Then
            My.Settings.infos_soc = Nothing
            My.Settings.Save()
        Else
            My.Settings.infos_soc = "infos_soc"
            My.Settings.Save()
        End If
    End Sub
    Private Sub LinkUpdates_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdates.LinkClicked
        ' Users with the "Utilisateur" role are refused. Others get the update checker when the
        ' main menu's caption equals the application title, and the downloader otherwise.
        If MainMenu.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, My.Application.Info.Title)
        ElseIf MainMenu.Text = My.Application.Info.Title Then
            FrmCheckUpdates.ShowDialog()
        Else
            FrmDownloader.ShowDialog()
        End If
    End Sub
#End Region

End Class
