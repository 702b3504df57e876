' Provides a company list window that shows the TblSociete table in a grid, filters it as the user
' types, and adds, edits or deletes companies through FrmSaveCompany. CmdAdd_Click and
' CmdEdit_Click fill that dialog and mark CmdSave.Tag as "ADD" or "EDIT"; Action_Save reads the
' dialog fields, runs the matching SQL through the shared mycommand and sqlcon, then reloads the
' grid. Grid actions read SelectedCells by position, with 0 as the code and 1 as the name. The
' default company setting stores a company name, so edits and deletes compare against the name as
' it was before the change. On closing, the main menu's own company table is refiltered and
' refilled.
Imports System.Data.OleDb
Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D
Imports System.IO


Public Class FrmCompany
    ''' <summary>
    ''' Refilters the main menu's binding source to the company code held in LblCompany.Tag, then
    ''' refills its table so that changes made here show there without restarting.
    ''' </summary>
    Private Sub FrmCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Charger les données dans la société 
        MainMenu.TblSocieteBindingSource.Filter = "cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        'Charger les données dans la société sélectionnée
        MainMenu.TblSocieteTableAdapter.Fill(MainMenu.SlipChecksDataSet.TblSociete)
    End Sub

    ''' <summary>
    ''' Modal_Load
    ''' Charger le modal
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The filter is cleared and the table reloaded before the search controls are reset, so
        ' the grid opens on the full list.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Load_Data
    ''' remplir la table avec les données
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Load_Data()
        ' The filter must be cleared before the fill, or the refreshed grid would still show only
        ' the last search matches.
        TblSocieteBindingSource.Filter = Nothing
        'Remplir la table
        TblSocieteTableAdapter.Fill(Me.SlipChecksDataSet.TblSociete)
    End Sub

    ''' <summary>
    ''' Action_Save
    ''' Enregistrer l'action
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Action_Save()
        ' Any failure in the insert or update is shown in a message box, and FrmSaveCompany.Close
        ' is skipped, so the dialog stays open with the user's input intact.
        Try
            'Transformer la valeur de la cellule en variable
            Dim Lib_Soc As String = FrmSaveCompany.Lib_SocTextBox.Text
            Dim Adr_Soc As String = FrmSaveCompany.Adr_SocTextBox.Text
            ' Holds the company name as it was before an edit; it is needed because the default
            ' company setting stores names, not codes.
            Dim Old_Company As String

            'Selon l'action (Add) on insert ou (Edit) on update les données
            Select Case FrmSaveCompany.CmdSave.Tag
                'enregistrer l'ajout des données dans la base de données
                Case "ADD"
                    ' mycommand is shared with the other actions, so its parameters are cleared
                    ' both before and after use to keep old values out of the next statement.
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        ' OleDb binds ? placeholders by position, not by name, so the AddWithValue
                        ' calls below must follow the column order of this statement exactly.
                        .CommandText = "Insert into TblSociete(cod_soc, Lib_Soc, Adr_Soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc)values(?, ?, ?, ?, ?, ?, ?, ?)"
                        .Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)
                        .Parameters.AddWithValue("@Lib_Soc", Lib_Soc)
                        .Parameters.AddWithValue("@Adr_Soc", Adr_Soc)
                        .Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                        .Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                        .Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                        .Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                        .Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    Dim title As String = "Société"
                    Dim msg As String = "Société ajoutée avec succès"
                    MessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Fermer le formulaire des actions (ajout, modification, ...) et bien sûre enregistrer les données dans la base de données
                    Load_Data()
                    ' Closing happens only after the grid is refilled, so the new row is already
                    ' visible when the dialog goes away.
                    FrmSaveCompany.Close()
                    '_____________________________________________________________________________________________________________________________________
                    'enregistrer la modification des données dans la base de données
                Case "EDIT"
                    ' Read before the update runs, because Load_Data below refills the grid and
                    ' the old name would be lost.
                    Old_Company = TblSocieteDataGridView.SelectedCells(1).Value
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        ' The code is the row key and cannot be changed here, since CmdEdit_Click
                        ' disables its text box; it is only used in the WHERE clause.
                        .CommandText = "Update TblSociete set" _
                        & " Lib_Soc=?,Adr_Soc=?" _
                        & ",Tin=?" _
                        & ",Tel_Soc=?" _
                        & ",Fax_Soc=?" _
                        & ",Mail_Soc=?" _
                        & ",Resp_Soc=?" _
                        & " where cod_soc=?"
                        .Parameters.AddWithValue("@Lib_Soc", Lib_Soc)
                        .Parameters.AddWithValue("@Adr_Soc", Adr_Soc)
                        .Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                        .Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                        .Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                        .Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                        .Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                        ' Added last because its ? is the last one in the statement, after the
                        ' seven SET values.
                        .Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    'Si la société modifiée est la société par défaut on change les changements
                    If My.Settings.default_company = Old_Company Then
                        My.Settings.default_company = FrmSaveCompany.Lib_SocTextBox.Text
                        My.Settings.Save()
                        CmdDefaultCompany.Text = FrmSaveCompany.Lib_SocTextBox.Text
                    End If

                    Dim title As String = "Société"
                    Dim msg As String = "Société modifiée avec succès"
                    MessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    'Fermer le formulaire des actions (ajout, modification, ...) et bien sûre enregistrer les données dans la base de données
                    Load_Data()
                    FrmSaveCompany.Close()
            End Select

        Catch ex As Exception
            ' A CmdSave.Tag other than "ADD" or "EDIT" matches no case, so nothing is written and
            ' no message is shown.
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' TxtSearch_TextChanged
    ''' lorsque le texte de recherche change
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        ' Rebuilds the grid filter on every keystroke from the search text, the column name in
        ' CmbSearchBy.Tag and the checked match mode.
        Try
            Dim newlikevalue As String
            ' In Visual Basic an empty string equals Nothing, so clearing the box takes the Else
            ' branch and shows the full list again.
            If TxtSearch.Text <> Nothing Then
                'Remplacer une string dans une autres qui existe par une autre 
                'par exemple: Banque de l'Afrique ==> Banque de l''Afrique
                newlikevalue = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    If StartWithRadioButton.Checked = True Then
                        ' Starts with: for Tag "Lib_Soc" and text "Ban" the filter is "Lib_Soc
                        ' like 'Ban%'".
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag _
                                             & " like '" _
                                             & newlikevalue & "%'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        ' Contains: the same input gives "Lib_Soc like '%Ban%'".
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag _
                        & " like '%" _
                        & newlikevalue & "%'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        ' Exact: no wildcard, so only a value equal to the whole text matches, for
                        ' example "Lib_Soc like 'Ban'".
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag _
                        & " like '" _
                        & newlikevalue & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        ' Ends with: the same input gives "Lib_Soc like '%Ban'".
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag _
                        & " like '%" _
                        & newlikevalue & "'"
                    End If
                Else
                    ' Typing before a search field is chosen shows this error on each keystroke
                    ' and leaves the current filter as it was.
                    Dim Title As String = "Société"
                    Dim msg As String = "Sélectionner un champ de recherche"
                    MessageBox.Show(msg, Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' cmbsearchby_selectedindexchanged
    ''' Lorsqu'on clique dans cmbsearchby sur une valeur données
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged

        ' Maps the chosen list position to a TblSociete column name, stored in Tag for
        ' TxtSearch_TextChanged, and resets the mode to Contains. Positions 0 to 7 follow the grid
        ' column order; -1 or any higher index matches no case and leaves Tag unchanged.
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "cod_soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 1
                CmbSearchBy.Tag = "Lib_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "Adr_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "Tin"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "Tel_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "Fax_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "Mail_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "Resp_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' cmdadd_click
    ''' Ajouter un nouvel élément
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' FrmSaveCompany is reused between openings, so every field is cleared here or it would
        ' still hold the last company viewed.
        FrmSaveCompany.CmdSave.Tag = "ADD"
        FrmSaveCompany.Icon = New Icon(Application.StartupPath & "\addico.ico")

        FrmSaveCompany.Cod_socTextBox.Text = Nothing
        ' The code can be typed only when adding; CmdEdit_Click disables it because the update
        ' uses it as the key.
        FrmSaveCompany.Cod_socTextBox.Enabled = True
        FrmSaveCompany.Lib_SocTextBox.Text = Nothing
        FrmSaveCompany.Adr_SocTextBox.Text = Nothing
        FrmSaveCompany.TinTextBox.Text = Nothing
        FrmSaveCompany.Tel_SocTextBox.Text = Nothing
        FrmSaveCompany.Fax_SocTextBox.Text = Nothing
        FrmSaveCompany.Mail_SocTextBox.Text = Nothing
        FrmSaveCompany.Resp_SocTextBox.Text = Nothing

        FrmSaveCompany.Text = "Ajouter"

        ' Shown modally, so this handler waits until the dialog closes.
        FrmSaveCompany.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cmdedit_click
    ''' Modifier un élement existant
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        ' Copies the selected row into the dialog by cell position. ToString turns a DBNull
        ' database value into an empty string, so companies with blank columns still open.
        FrmSaveCompany.Icon = New Icon(Application.StartupPath & "\editico.ico")
        'Désactiver la saisie du code de la société
        FrmSaveCompany.Cod_socTextBox.Enabled = False
        'Transférer les données des colonnes vers les zones de texte
        With TblSocieteDataGridView
            FrmSaveCompany.Cod_socTextBox.Text = .SelectedCells(0).Value.ToString
            FrmSaveCompany.Lib_SocTextBox.Text = .SelectedCells(1).Value.ToString
            FrmSaveCompany.Adr_SocTextBox.Text = .SelectedCells(2).Value.ToString
            FrmSaveCompany.TinTextBox.Text = .SelectedCells(3).Value.ToString
            FrmSaveCompany.Tel_SocTextBox.Text = .SelectedCells(4).Value.ToString
            FrmSaveCompany.Fax_SocTextBox.Text = .SelectedCells(5).Value.ToString
            FrmSaveCompany.Mail_SocTextBox.Text = .SelectedCells(6).Value.ToString
            FrmSaveCompany.Resp_SocTextBox.Text = .SelectedCells(7).Value.ToString
        End With
        ' Set last, once the fields are filled, so Action_Save will take its UPDATE branch.
        FrmSaveCompany.CmdSave.Tag = "EDIT"
        FrmSaveCompany.Text = "Modifier"
        FrmSaveCompany.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cmddelete_click
    ''' Supprimer un élement existant
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        ' Compares the code of the company currently in use, kept in LblCompany.Tag, with the
        ' selected code, so the active company can never be deleted from here.
        If MainMenu.LblCompany.Tag <> TblSocieteDataGridView.SelectedCells(0).Value Then
            Try
                If MsgBox("Etes-vous sûr que vous voulez supprimer la société ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Société") = vbYes Then
                    ' The name is read before the delete because Load_Data afterwards refills the
                    ' grid and the default setting is matched by name.
                    Dim Old_Company As String = TblSocieteDataGridView.SelectedCells(1).Value
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        .CommandText = "Delete from TblSociete where cod_soc=?"
                        .Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells(0).Value)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    'Si la société supprimée est la société par défaut on efface la société par défaut
                    If My.Settings.default_company = Old_Company Then
                        My.Settings.default_company = Nothing
                        My.Settings.Save()
                        CmdDefaultCompany.Text = Nothing
                    End If

                    MsgBox("Société supprimée avec succès", MsgBoxStyle.Information, "Société")
                    Load_Data()
                Else
                    ' Answering No leaves both the table and the setting untouched.
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
            End Try
        Else
            MsgBox("Vous n'avez pas le droit de supprimer la société actuelle", MsgBoxStyle.Exclamation, "Attention")
        End If
    End Sub


    ''' <summary>
    ''' cmdrefresh_click
    ''' Rafraichir le modal et la base de données
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Same reset steps as FrmCompany_Load, so the grid returns to the unfiltered list with
        ' empty search controls.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Cmdexit_click
    ''' fermer le modal
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    '--------
    'Modifier une société lorsqu'on double-clique dessus
    '--------

    ''' <summary>
    ''' TblSocieteDataGridView_CellDoubleClick
    ''' Lorsqu'on double clique sur l'une des sociétés
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TblSocieteDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblSocieteDataGridView.CellDoubleClick
        'si dataGrid n'est pas vide
        If BindingNavigatorCountItem.Text <> "de 0" Then
            ' Opens the edit dialog only when the grid has rows; CmdEdit_Click does not use its
            ' arguments, so Nothing is passed.
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' AnimationPendu
    ''' Animation d'etiquette
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        ' Each timer tick repaints the label and then advances the shared angle by one degree, so
        ' the next paint rotates the gradient a little further.
        EtiPendu.Refresh()
        ClassCon.TitleAngle += 1
    End Sub

    ''' <summary>
    ''' Rafraichisement
    ''' Rafraichir l'étiquette pendule
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Rafraichisement(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        'Dessiner un rectangle et le former par des coutours et des couleurs
        Dim rect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' Vertical white-to-red gradient sized to the label; its rotation by TitleAngle is what
        ' makes the caption shimmer as the timer runs.
        Dim LinGrBrush As New LinearGradientBrush(rect, Color.White, Color.Red, LinearGradientMode.Vertical)

        ' RotateTransform takes degrees, so after 90 ticks the gradient has turned by a quarter
        ' turn.
        LinGrBrush.RotateTransform(ClassCon.TitleAngle)
        Using titleFont As New Font("Calibri", 38, FontStyle.Bold)
            e.Graphics.DrawString("Société", titleFont, LinGrBrush, 0, 0)
        End Using
        ' A new brush is made on every paint, so it is disposed here to free its GDI+ resources at
        ' each repaint.
        LinGrBrush.Dispose()
        e.Graphics.RotateTransform(-90)
    End Sub

    '' Modifier l'état des boutons selon la longueur de la table
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' The navigator shows "de 0" when the bound list is empty; the buttons that act on the
        ' selected row are then disabled so they cannot index an empty selection.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultCompany.Enabled = False
            CmdLogo.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultCompany.Enabled = True
            CmdLogo.Enabled = True
        End If
    End Sub
#Region "Key Down"
    ''' <summary>
    ''' fermer le modal sur la clé echappe
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form, which also runs FrmCompany_FormClosing.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Runs Reduce_RAM_Memory.SaveMemory each time the form gains or loses focus; any exception it
    ''' raises is ignored so focus changes never show an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Lets the user pick an image, shows it in LOGOPictureBox and stores the file's bytes in the
    ''' Logo column of the selected company's row.
    ''' </summary>
    Private Sub CmdLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogo.Click
        Dim dia As New OpenFileDialog
        dia.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        dia.Title = "Ajouter un logo"
        dia.FileName = ""
        ' Filter entries come in label|pattern pairs; the first pair, all files, is the default
        ' selection.
        dia.Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
        dia.RestoreDirectory = True

        If dia.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' Building a Bitmap first makes a non-image file fail here and go to the Catch
                ' before anything is saved.
                Dim img As Image = New Bitmap(dia.FileName)
                LOGOPictureBox.Image = img

                'Enregistrer
                Dim table As DataTable
                Dim sqlcmd As OleDbCommand
                Dim adapter As OleDbDataAdapter
                Dim builder As OleDbCommandBuilder

                table = New DataTable
                ' Selects only the selected company's row, using the code in cell 0, so the
                ' adapter update touches that row alone.
                sqlcmd = New OleDbCommand("select * from TblSociete where cod_soc =?", sqlcon)
                sqlcmd.Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells(0).Value)
                adapter = New OleDbDataAdapter(sqlcmd)
                ' The command builder derives the UPDATE command from the SELECT, which
                ' adapter.Update needs in order to write the changed row.
                builder = New OleDbCommandBuilder(adapter)
                adapter.Fill(table)

                'Transformer l'image en bytes
                Dim imageData As Byte() = File.ReadAllBytes(dia.FileName)

                Dim r As DataRow
                'Enregistrer
                r = table.Rows(0)
                r("Logo") = imageData

                ' Lets pending window messages run, so the new image is drawn before the database
                ' write.
                Windows.Forms.Application.DoEvents()
                adapter.Update(table)

            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
            End Try
        End If
    End Sub

    Private Sub CmdDefaultCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultCompany.Click
        ' Stores the company name from cell 1, not its code, and saves it so it lasts across runs;
        ' Action_Save and CmdDelete_Click compare against this name.
        My.Settings.default_company = TblSocieteDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultCompany.Text = TblSocieteDataGridView.SelectedCells(1).Value
    End Sub
End Class
