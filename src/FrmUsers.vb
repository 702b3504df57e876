Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D

Public Class FrmUsers

    ''' <summary>
    ''' Fills the grid first, then clears the search controls; clearing TxtSearch raises TextChanged
    ''' only if it held text, and the handler then reloads once more.
    ''' </summary>
    Private Sub FrmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Data()
        TxtSearch.Text = Nothing
        ' Tag holds the column name used in the filter, so it is cleared together with the text to
        ' leave no stale column behind.
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub Load_Data()
        ' The filter is cleared before the refill so the whole table shows, not only the rows that
        ' matched an earlier search.
        TblUserBindingSource.Filter = Nothing
        TblUserTableAdapter.Fill(SlipChecksDataSet.TblUser)
    End Sub

    ''' <summary>
    ''' Acts on FrmSaveUsers according to CmdSave.Tag: ADD inserts login, password and role, and
    ''' EDIT changes only the role of the code in TxtCodeUser. Any other Tag does nothing. An error
    ''' is shown by the outer Catch, and FrmSaveUsers stays open because Close is reached only after
    ''' success.
    ''' </summary>
    Sub Action_Save()
        Try
            Select Case FrmSaveUsers.CmdSave.Tag
                Case "ADD"
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' The ? markers are filled in the order the parameters are added, so
                        ' login, password and role must stay in this order.
                        .CommandText = "Insert into TblUser(user_login,pass,ty_pe)values(?,?,?)"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@user_login", FrmSaveUsers.TxtUsername.Text)
                        .Parameters.AddWithValue("@pass", FrmSaveUsers.TxtPassword.Text)
                        .Parameters.AddWithValue("@ty_pe", FrmSaveUsers.CmbRole.Text)
                        .ExecuteNonQuery()
                        ' Clearing again leaves the shared command with no parameters for the max
                        ' query below and for other users of ClassCon.mycommand.
                        .Parameters.Clear()
                    End With
                    Dim CodeUser As String = Nothing
                    ' A failure while reading the code is swallowed, so the success message still
                    ' appears, with an empty code.
                    Try
                        With ClassCon.mycommand
                            .Connection = ClassCon.sqlcon
                            ' The code reported is simply the largest IdUser in the table after
                            ' the insert.
                            .CommandText = "select max(IdUser) from tbluser" 'pour recuperer le dernier code utilisateur
                        End With
                        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                        While ClassCon.SQLread.Read
                            CodeUser = ClassCon.SQLread(0).ToString
                        End While
                        ClassCon.SQLread.Close()
                    Catch ex As Exception
                    End Try
                    MessageBox.Show("Utilisateur ajouté avec succès" & vbCrLf & "Code Utilisateur : " & CodeUser, "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveUsers.Close()
                Case "EDIT"
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' Login and password are disabled in the dialog for editing, so only the
                        ' role is written here.
                        .CommandText = "Update TblUser set ty_pe=? where IDUser=?"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@ty_pe", FrmSaveUsers.CmbRole.Text)
                        ' CInt throws on a non-numeric code, and the Catch below reports it before
                        ' anything is updated.
                        .Parameters.AddWithValue("@IDUser", CInt(FrmSaveUsers.TxtCodeUser.Text))
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    MessageBox.Show("Utilisateur modifié avec succès", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Call Load_Data()
                    FrmSaveUsers.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Builds TblUserBindingSource.Filter from the search text, the column in CmbSearchBy.Tag and
    ''' the checked match mode. It also handles SelectedIndexChanged because TxtSearch becomes a
    ''' drop-down list for the role field. Empty text removes the filter by reloading.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged, TxtSearch.SelectedIndexChanged
        Try
            If TxtSearch.Text <> Nothing Then
                ' Single quotes are doubled so the text stays inside the quoted literal of the
                ' filter, e.g. l'admin becomes l''admin.
                Dim rch As String = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' Code (index 0) and role (index 3) always use equality whatever button is
                    ' checked, e.g. Tag IDUser and text 5 give IDUser = '5'.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 3 Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " = '" & rch & "'"
                    ElseIf StartWithRadioButton.Checked Then
                        ' For Tag user_login and text ad the modes give: starts with user_login
                        ' like 'ad%', contains like '%ad%', exact like 'ad', ends with like '%ad'.
                        ' If no button is checked, the filter is left as it was.
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & rch & "%'"
                    ElseIf ContainsRadioButton.Checked Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & rch & "%'"
                    ElseIf ContainsExactRadioButton.Checked Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & rch & "'"
                    ElseIf EndWithRadioButton.Checked Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & rch & "'"
                    End If
                Else
                    ' Typing with no field chosen shows this warning on each change and leaves the
                    ' current filter untouched.
                    MessageBox.Show("Sélectionner un champ de recherche", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            Else
                Call Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the column name in Tag and adapts the search controls. Code and role allow only the
    ''' exact mode, while login and password enable all four modes with contains checked. Changing
    ''' these options does not rerun the filter until the search text changes.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "IDUser"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "user_login"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "pass"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "ty_pe"
                TxtSearch.Items.Clear()
                TxtSearch.Items.Add("Administrateur")
                TxtSearch.Items.Add("Utilisateur")
                ' DropDownList restricts the input to the two role names, so the equality filter
                ' compares against one of these exact values.
                TxtSearch.DropDownStyle = ComboBoxStyle.DropDownList
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Users whose role label reads Utilisateur are stopped here. For everyone else the dialog is
    ''' reset and shown modally, and Tag ADD makes Action_Save insert.
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        If MainMenu.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
            Exit Sub
        End If
        With FrmSaveUsers
            .CmdSave.Tag = "ADD"
            .Icon = New Icon(Application.StartupPath & "\addico.ico")
            ' No code is typed in; after inserting, Action_Save reports the largest IdUser
            ' instead.
            .TxtCodeUser.Text = "Code automatique"
            .TxtUsername.Text = Nothing
            .TxtPassword.Text = Nothing
            .TxtUsername.Enabled = True
            .TxtPassword.Enabled = True
            .CmbRole.Text = Nothing
            .CmbRole.Enabled = True
            .Text = "Ajouter"
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Reads SelectedCells 0, 1 and 3 as code, login and role, which relies on a whole row being
    ''' selected with the columns in that order.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        If MainMenu.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
            Exit Sub
        End If
        With FrmSaveUsers
            .Icon = New Icon(Application.StartupPath & "\editico.ico")
            With TblUserDataGridView
                FrmSaveUsers.TxtCodeUser.Text = .SelectedCells(0).Value.ToString
                FrmSaveUsers.TxtUsername.Text = .SelectedCells(1).Value.ToString
                ' A mask replaces the password and the box is disabled; the EDIT path never writes
                ' it.
                FrmSaveUsers.TxtPassword.Text = "*******"
                FrmSaveUsers.CmbRole.Text = .SelectedCells(3).Value.ToString
            End With
            .TxtUsername.Enabled = False
            .TxtPassword.Enabled = False
            ' Locks the role when the selected login equals the logged-in name, so a user cannot
            ' change their own role.
            If MainMenu.LblUsername.Text = TblUserDataGridView.SelectedCells(1).Value Then
                .CmbRole.Enabled = False
            Else
                .CmbRole.Enabled = True
            End If
            .CmdSave.Tag = "EDIT"
            .Text = "Modifier"
            .ShowDialog()
        End With
    End Sub

    Private Sub CmdChangePass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChangePass.Click
        ' No row data is passed here; FrmChangePass is only opened modally.
        Call FrmChangePass.ShowDialog()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        If MainMenu.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
            Exit Sub
        End If
        ' Refuses to delete the account shown in MainMenu.LblUsername, comparing it with the login
        ' cell of the selection.
        If MainMenu.LblUsername.Text <> TblUserDataGridView.SelectedCells(1).Value Then
            Try
                If MsgBox("Etes-vous sûr que vous voulez supprimer l'utilisateur ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        .CommandText = "Delete from TblUser where IDUser=?"
                        .Parameters.Clear()
                        ' The code cell's value is passed as it is, without conversion.
                        .Parameters.AddWithValue("@IDUser", TblUserDataGridView.SelectedCells(0).Value)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    MsgBox("Utilisateur supprimé avec succès", MsgBoxStyle.Information, "Gestion d'utilisateurs")
                    Call Load_Data()
                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End Try
        Else
            MsgBox("Vous n'avez pas le droit de supprimer l'utilisateur actuel", MsgBoxStyle.Exclamation, "Attention")
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected row into FrmViewUsers. Any error, such as a missing selection, is shown
    ''' rather than opening the dialog.
    ''' </summary>
    Private Sub CmdInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInfos.Click
        Try
            With TblUserDataGridView
                FrmViewUsers.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtCodeUser.Text = .SelectedCells(0).Value
                FrmViewUsers.TxtUsername.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtType.Text = .SelectedCells(3).Value
            End With
            ' Joins position and count texts, e.g. 3 and de 10 give 3 de 10.
            FrmViewUsers.LblNumberCount.Text = BindingNavigatorPositionItem.Text & " " & BindingNavigatorCountItem.Text
            FrmViewUsers.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblUserDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblUserDataGridView.CellDoubleClick
        ' The count text de 0 means the grid is empty, so details open only when there are rows.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdInfos_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each tick repaints the title and then adds one degree, so the next paint turns the gradient
    ''' a little further.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ClassCon.TitleAngle = ClassCon.TitleAngle + 1
    End Sub

    ''' <summary>
    ''' Draws the word Utilisateurs with a vertical white-to-red gradient rotated by
    ''' ClassCon.TitleAngle.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim grad As LinearGradientBrush
        Dim r As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        grad = New LinearGradientBrush(r, Color.White, Color.Red, LinearGradientMode.Vertical)
        grad.RotateTransform(ClassCon.TitleAngle)
        Using titleFont As New Font("Calibri", 38, FontStyle.Bold)
            e.Graphics.DrawString("Utilisateurs", titleFont, grad, 0, 0)
        End Using
        grad.Dispose()
        e.Graphics.RotateTransform(-90)
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' With no rows, every button that needs a selected row is disabled; any other count
        ' enables them all again.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdChangePass.Enabled = False
            CmdDelete.Enabled = False
            CmdInfos.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdChangePass.Enabled = True
            CmdDelete.Enabled = True
            CmdInfos.Enabled = True
        End If
    End Sub

    Private Sub FrmUsers_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on both activation and deactivation, and any exception from SaveMemory is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate, MyBase.Activated
        Try
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
