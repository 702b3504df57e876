Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Bank list form. The grid shows TblBanc through the typed dataset, while each change is written
''' with commands on the shared ClassCon.sqlcon (opened at login) and followed by a refill. The code
''' takes the bank code from SelectedCells(0) and the label from SelectedCells(1).
''' </summary>
Public Class FrmBank

    Private Sub FrmBank_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
    End Sub

    ' loading banks
    Private Sub Load_Data()
        ' Refills the grid's table from the database; every change below ends by calling this.
        TblBancTableAdapter.Fill(SlipChecksDataSet.TblBanc)
    End Sub

    ' Adding ("ADD") or editing ("EDIT") the selected bank with this label
    Public Sub Action_Save(ByVal mode As String, ByVal label As String)
        Try
            If label Is Nothing OrElse label.Trim = "" Then
                MsgBox("Le libellé de la banque est obligatoire", MsgBoxStyle.Critical, "Banques")
                Exit Sub
            End If
            ' The command runs on the shared connection, which must already be open; any error is
            ' shown by the catch below.
            Dim sqlcom As New OleDbCommand
            sqlcom.Connection = ClassCon.sqlcon
            Select Case mode
                Case "ADD"
                    ' Jet binds ? markers by position and ignores the names given to AddWithValue,
                    ' so parameters must be added in marker order.
                    sqlcom.CommandText = "Insert into TblBanc(libbanc)values(?)"
                    sqlcom.Parameters.AddWithValue("@libbanc", label.Trim)
                    sqlcom.ExecuteNonQuery()
                    ' The new bank's code is read back as the largest idbanc.
                    sqlcom.CommandText = "select max(idbanc) from TblBanc"
                    ' Removes the label value, so the select runs with no parameter bound.
                    sqlcom.Parameters.Clear()
                    MessageBox.Show("Banque ajoutée avec succès" & vbNewLine & "Code Banque : " & sqlcom.ExecuteScalar.ToString, "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case "EDIT"
                    ' The old label is read before the update, so the default bank can be matched
                    ' against it.
                    Dim val As String = TblBancDataGridView.SelectedCells(1).Value.ToString
                    sqlcom.CommandText = "Update TblBanc set libbanc=? where idbanc=?"
                    sqlcom.Parameters.AddWithValue("@libbanc", label.Trim)
                    ' Added second, matching the idbanc marker that follows the libbanc one.
                    sqlcom.Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
                    sqlcom.ExecuteNonQuery()
                    ' The default bank is stored by its label, so it follows a rename.
                    If My.Settings.default_bank = val Then
                        My.Settings.default_bank = label.Trim
                        My.Settings.Save()
                        CmdDefaultBank.Text = label.Trim
                    End If
                    MessageBox.Show("Banque modifiée avec succès", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select
            Load_Data()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ' add a new bank
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' Cancel in the InputBox gives an empty string, which Action_Save refuses.
        Action_Save("ADD", InputBox("Libellé de la banque", "Ajouter"))
    End Sub

    ' update bank
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        ' The box opens with the current label as its default answer.
        Action_Save("EDIT", InputBox("Libellé de la banque", "Modifier", TblBancDataGridView.SelectedCells(1).Value.ToString))
    End Sub

    ' delete bank
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer la banque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Banques") = MsgBoxResult.Yes Then
                Dim val As String = TblBancDataGridView.SelectedCells(1).Value.ToString
                Dim sqlcom As New OleDbCommand("Delete from TblBanc where idbanc=?", ClassCon.sqlcon)
                sqlcom.Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
                sqlcom.ExecuteNonQuery()
                ' Deleting the default bank clears both the setting and the button caption.
                If My.Settings.default_bank = val Then
                    My.Settings.default_bank = Nothing
                    My.Settings.Save()
                    CmdDefaultBank.Text = Nothing
                End If
                MsgBox("Banque supprimée avec succès", MsgBoxStyle.Information, "Banques")
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ' logo of the selected bank, printed on the slip
    Private Sub CmdLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogo.Click
        Dim dia As New OpenFileDialog
        dia.Title = "Ajouter un logo"
        ' All files come first in the filter, so any file can be picked; Save_Logo refuses one
        ' that does not decode as a picture.
        dia.Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
        If dia.ShowDialog = Windows.Forms.DialogResult.OK Then
            Save_Logo(dia.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected bank's row into a table, puts the raw file bytes in logo_banc and lets
    ''' the command builder write the change. With no row selected, SelectedCells or Rows(0) throws
    ''' and only a message is shown.
    ''' </summary>
    Public Sub Save_Logo(ByVal fileName As String)
        Try
            ' decoded first, so that a file that is not a picture is refused
            Dim img As Image = New Bitmap(fileName)
            ' Disposed at once, because a Bitmap made from a file keeps that file locked until it
            ' is disposed.
            img.Dispose()
            Dim table As New DataTable
            Dim sqlcmd As New OleDbCommand("select * from TblBanc where idbanc =?", sqlcon)
            sqlcmd.Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
            Dim adapter As New OleDbDataAdapter(sqlcmd)
            ' The builder derives the UPDATE used by adapter.Update from this select, which needs
            ' a key column among the selected ones.
            Dim builder As New OleDbCommandBuilder(adapter)
            adapter.Fill(table)
            ' Stores the file's own bytes, not a re-encoded image, so the original format is kept.
            table.Rows(0)("logo_banc") = File.ReadAllBytes(fileName)
            adapter.Update(table)
            Load_Data()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Stores and shows the selected label with no confirmation; Action_Save and the delete keep
    ''' the setting in step with later renames and deletions.
    ''' </summary>
    Private Sub CmdDefaultBank_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdDefaultBank.Click
        ' The default bank is stored by its label, not by its code.
        My.Settings.default_bank = TblBancDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultBank.Text = TblBancDataGridView.SelectedCells(1).Value
    End Sub

    ' refresh
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
    End Sub

    ' exit
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblBancDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblBancDataGridView.CellDoubleClick
        ' "de 0" is the count text the navigator shows for an empty list, so double-clicking an
        ' empty grid does not open the edit box.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Edit, delete, logo and default all need a selected bank, so they follow the same
        ' empty-list test.
        Dim rows As Boolean = BindingNavigatorCountItem.Text <> "de 0"
        CmdEdit.Enabled = rows
        CmdDelete.Enabled = rows
        CmdLogo.Enabled = rows
        CmdDefaultBank.Enabled = rows
    End Sub

    ''' <summary>
    ''' Escape closes the form; keys pressed in child controls reach this handler only when
    ''' KeyPreview is set.
    ''' </summary>
    Private Sub FrmBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs SaveMemory whenever the form gains or loses focus; an error there is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate, Me.Activated
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
