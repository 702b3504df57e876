' Lists cheques in a grid bound to the QueryCheck table, always limited by a BindingSource filter
' to the company code held in MainMenu.LblCompany.Tag. The form has two modes, chosen by whether
' FrmSaveSLip is visible. In slip mode only cheques with numbord 0 are listed, extra select
' controls appear, and CmdValidate copies the ticked rows into FrmSaveSLip. Add and edit set
' CmdSave.Tag to "ADD" or "EDIT" and open FrmSaveCheck; the public Action_Save reads that form's
' fields, writes TblCheck through the shared mycommand and sqlcon, reloads the grid and closes
' FrmSaveCheck. Search text and the FrmFilter dates are turned into filter strings on the already
' filled view, not into database queries.
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports Microsoft.Reporting.WinForms

Public Class FrmCheck
    ''' <summary>
    ''' Shows the slip-selection controls and narrows four columns when FrmSaveSLip is open, or
    ''' hides the controls and restores the wider widths otherwise. It then loads the data and
    ''' clears any leftover search state.
    ''' </summary>
    Private Sub FrmCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If FrmSaveSLip.Visible = True Then
            SlectCheckBox.Visible = True
            SeparatorSlip.Visible = True
            CmdSelect.Visible = True
            CmdDeselect.Visible = True
            CmdDeselect.Visible = True
            CmdValidate.Visible = True


            ' Slip mode widths are 20 pixels smaller, or 20 for the third column, than the 100/90
            ' used in the other branch.
            localite.Width = 80
            transcheck.Width = 80
            DataGridViewTextBoxColumn2.Width = 70
            numbord.Width = 80
        Else
            SlectCheckBox.Visible = False
            SeparatorSlip.Visible = False
            CmdSelect.Visible = False
            CmdDeselect.Visible = False
            CmdDeselect.Visible = False
            CmdValidate.Visible = False

            localite.Width = 100
            transcheck.Width = 100
            DataGridViewTextBoxColumn2.Width = 90
            numbord.Width = 100
        End If
        ' If TxtSearch still held text, clearing it afterwards raises TextChanged, whose
        ' empty-text branch calls Load_Data again.
        Load_Data()
        TxtSearch.Text = Nothing
        ' With Tag and Text empty, the next keystroke in TxtSearch asks for a search field before
        ' building any filter.
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Sets the base filter before Fill, so the refilled rows show at once through the filtered
    ''' view. Filtering happens in the BindingSource view: Fill loads every row the adapter returns,
    ''' and the view hides other companies and, in slip mode, cheques already on a slip (numbord not
    ''' 0).
    ''' </summary>
    Private Sub Load_Data()
        If FrmSaveSLip.Visible = True Then
            QueryCheckBindingSource.Filter = "numbord=0 and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        Else
            QueryCheckBindingSource.Filter = "cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        End If
        Me.QueryCheckTableAdapter.Fill(Me.SlipChecksDataSet.QueryCheck)
    End Sub

    ''' <summary>
    ''' Reads the values from FrmSaveCheck and inserts or updates depending on CmdSave.Tag; any
    ''' other tag does nothing. Because Close comes after each statement runs, a database error
    ''' leaves FrmSaveCheck open and shows the message from the outer Catch.
    ''' </summary>
    Public Sub Action_Save()
        Try
            Dim Loc, Trans, Mnt As String
            Loc = FrmSaveCheck.TxtLoc.Text
            Trans = FrmSaveCheck.TxtTrans.Text

            ' Dots become commas, so a typed "12.500" is sent as "12,500". The amount goes to the
            ' database as a string, and the provider converts it. CmdEdit_Click does the reverse
            ' when it fills the box.
            Mnt = FrmSaveCheck.TxtMontant.Text.Replace(".", ",")
            If FrmSaveCheck.CmdSave.Tag = "ADD" Then

                'sauvegarde des données de chèque
                Dim myinst As OleDb.OleDbCommand
                ' mycommand is one shared command object, also used by the id lookup and the
                ' delete. Its parameters are cleared before and after each use so one statement's
                ' values do not carry into the next. Setting myinst to Nothing drops only this
                ' local reference.
                myinst = mycommand
                myinst.Connection = sqlcon
                ' numbord is written as 0, so a new cheque belongs to no slip and appears in slip
                ' mode. OleDb parameters are positional: the order of the AddWithValue calls must
                ' match the question marks. The @ names only label them.
                myinst.CommandText = "Insert into TblCheck(idbanc,localite,codagc,numcheck,transcheck,mntcheck,datecheck,numbord,iduser,cod_soc)values(?,?,?,?,?,?,?,0,?,?)"
                myinst.Parameters.Clear()
                myinst.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveCheck.CmbBank.Tag))
                myinst.Parameters.AddWithValue("@localite", Loc)
                myinst.Parameters.AddWithValue("@codagc", FrmSaveCheck.TxtCodAgc.Text)
                myinst.Parameters.AddWithValue("@numcheck", FrmSaveCheck.TxtNumCheck.Text)
                myinst.Parameters.AddWithValue("@transcheck", Trans)
                myinst.Parameters.AddWithValue("@mntcheck", Mnt)
                ' The date is passed as a short date string in the current culture's format.
                myinst.Parameters.AddWithValue("@datecheck", FrmSaveCheck.DTPDate.Value.ToShortDateString)
                myinst.Parameters.AddWithValue("@iduser", Convert.ToString(MainMenu.LblUsername.Tag))
                myinst.Parameters.AddWithValue("@cod_soc", Convert.ToString(MainMenu.LblCompany.Tag))

                myinst.ExecuteNonQuery()
                myinst.Parameters.Clear()
                myinst = Nothing

                'Récupération du code généré
                Dim num As String = Nothing
                ' Reads the highest idcheck to show the user the code just generated. Any failure
                ' here is swallowed, leaving num as Nothing, so the success message then shows an
                ' empty code.
                Try
                    Dim instance As OleDb.OleDbCommand
                    instance = mycommand
                    instance.Connection = sqlcon
                    instance.CommandText = "select max(idcheck) from TblCheck"
                    instance = Nothing
                    ' instance and mycommand are the same object, so the select text set above is
                    ' what this reader runs. Clearing the local variable first does not change it.
                    ' max returns one row, so the loop keeps that single value.
                    SQLread = mycommand.ExecuteReader
                    While SQLread.Read
                        num = SQLread(0).ToString
                    End While
                    SQLread.Close()
                Catch ex As Exception

                End Try

                MessageBox.Show("Chèque ajouté avec succès" & vbCrLf & "Code Chèque : " & num, "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Load_Data()

                FrmSaveCheck.Close()

            ElseIf FrmSaveCheck.CmdSave.Tag = "EDIT" Then

                'Modification des données de chèque
                Dim myinst As OleDb.OleDbCommand
                myinst = mycommand
                myinst.Connection = sqlcon
                ' The update leaves numbord, iduser and cod_soc untouched. idcheck is added last
                ' to match the final question mark in the WHERE clause.
                myinst.CommandText = "Update TblCheck set idbanc=?,localite=?,codagc=?,numcheck=?,transcheck=?,mntcheck=?,datecheck=? where idcheck=?"
                myinst.Parameters.Clear()
                myinst.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveCheck.CmbBank.Tag))
                myinst.Parameters.AddWithValue("@localite", Loc)
                myinst.Parameters.AddWithValue("@codagc", FrmSaveCheck.TxtCodAgc.Text)
                myinst.Parameters.AddWithValue("@numcheck", FrmSaveCheck.TxtNumCheck.Text)
                myinst.Parameters.AddWithValue("@transcheck", Trans)
                myinst.Parameters.AddWithValue("@mntcheck", Mnt)
                myinst.Parameters.AddWithValue("@datecheck", FrmSaveCheck.DTPDate.Value.ToShortDateString)
                ' In EDIT mode TxtCodeCheck holds the grid's idcheck. A non-numeric value makes
                ' CInt throw, and the outer Catch reports it.
                myinst.Parameters.AddWithValue("@idcheck", CInt(FrmSaveCheck.TxtCodeCheck.Text))

                myinst.ExecuteNonQuery()
                myinst.Parameters.Clear()
                myinst = Nothing

                MessageBox.Show("Chèque modifié avec succès", "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Load_Data()

                FrmSaveCheck.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Same reset as on load, without switching modes.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Close()
    End Sub
    ''' <summary>
    ''' Each timer tick adds one to TitleAngle and repaints the label. The paint handler uses that
    ''' angle, in degrees, to turn the gradient, so the title colours appear to rotate.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        TitleAngle = TitleAngle + 1
    End Sub

    ''' <summary>
    ''' Builds a vertical white-to-red gradient over the label's full size, rotated by TitleAngle,
    ''' and draws the title text with it. The brush is disposed after each paint, and the font is
    ''' released by its Using block.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim brush As LinearGradientBrush
        Dim rect As Rectangle = New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        brush = New LinearGradientBrush(rect, Color.White, Color.Red, LinearGradientMode.Vertical)
        brush.RotateTransform(TitleAngle)
        Using titleFont As New Font("Calibri", 38, FontStyle.Bold)
            e.Graphics.DrawString("Chèques", titleFont, brush, 0, 0)
        End Using
        brush.Dispose()
        e.Graphics.RotateTransform(-90)
    End Sub

    ''' <summary>
    ''' A key typed while a child control has focus reaches this handler only if the form's
    ''' KeyPreview is on.
    ''' </summary>
    Private Sub FrmCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Maps the combo position to the column name kept in Tag, which TxtSearch_TextChanged uses as
    ''' the left side of the filter. Positions 0, 1, 7 and 8 force exact match and disable the
    ''' partial-match choices. Positions 2 to 6 default to Contains. The indexes must follow the
    ''' order of the combo items. Changing the field does not refilter until the text changes again.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idcheck"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "idbanc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False

            Case 2
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

            Case 3
                CmbSearchBy.Tag = "localite"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

            Case 4
                CmbSearchBy.Tag = "codagc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

            Case 5
                CmbSearchBy.Tag = "numcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

            Case 6
                CmbSearchBy.Tag = "transcheck"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True

            Case 7
                CmbSearchBy.Tag = "mntcheck"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False

            Case 8
                CmbSearchBy.Tag = "numbord"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the whole filter on every keystroke. Single quotes are doubled, so typing a'b gives
    ''' 'a''b' inside the expression. For example, Tag localite with Contains and text "Tun" gives
    ''' "localite like '%Tun%' and cod_soc ='…'", plus " and numbord=0" in slip mode.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            If TxtSearch.Text <> Nothing Then
                Dim Filter As String = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' For these four positions the radio buttons are not read at all: the filter
                    ' is always an equality against the quoted text.
                    If CmbSearchBy.SelectedIndex = 0 Or _
                        CmbSearchBy.SelectedIndex = 1 Or _
                        CmbSearchBy.SelectedIndex = 7 Or _
                        CmbSearchBy.SelectedIndex = 8 Then
                        If FrmSaveSLip.Visible = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " = '" & Filter & "'" & " and numbord=0" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        Else
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " = '" & Filter & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        End If
                    ElseIf StartWithRadioButton.Checked = True Then
                        If FrmSaveSLip.Visible = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & Filter & "%'" & " and numbord=0" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        Else
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & Filter & "%'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        End If
                    ElseIf ContainsRadioButton.Checked = True Then
                        If FrmSaveSLip.Visible = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Filter & "%'" & " and numbord=0" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        Else
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Filter & "%'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        End If
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        If FrmSaveSLip.Visible = True Then
                            ' Without added wildcards this acts like equality, except that a * or
                            ' % typed by the user still works as a wildcard in the expression.
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & Filter & "'" & " and numbord=0" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        Else
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '" & Filter & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        End If
                    ElseIf EndWithRadioButton.Checked = True Then
                        If FrmSaveSLip.Visible = True Then
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Filter & "'" & " and numbord=0" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        Else
                            QueryCheckBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Filter & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                        End If
                    End If
                Else
                    ' No field chosen: the error appears again on each keystroke while the box is
                    ' not empty.
                    MessageBox.Show("Sélectionner un champ de recherche", "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Empty text puts back the base filter through Load_Data.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Public and driven from FrmFilter. It filters the view to cheques whose datecheck equals
    ''' DTP1's date, written as a short date string, then refills the table. The search box is not
    ''' reset here.
    ''' </summary>
    Public Sub Filter_Date()
        Dim date1 As DateTime = FrmFilter.DTP1.Value
        If FrmSaveSLip.Visible = True Then
            QueryCheckBindingSource.Filter = "numbord=0 and datecheck = '" + date1.ToShortDateString + "'" + " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        Else
            QueryCheckBindingSource.Filter = "datecheck = '" + date1.ToShortDateString + "'" + " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        End If
        Me.QueryCheckTableAdapter.Fill(Me.SlipChecksDataSet.QueryCheck)
    End Sub

    ''' <summary>
    ''' Keeps cheques from DTP1 to DTP2, including both ends. If DTP1 is later than DTP2, no row
    ''' matches.
    ''' </summary>
    Public Sub Filter_2_Dates()
        Dim date1 As DateTime = FrmFilter.DTP1.Value
        Dim date2 As DateTime = FrmFilter.DTP2.Value
        If FrmSaveSLip.Visible = True Then
            QueryCheckBindingSource.Filter = "numbord=0 and datecheck >= '" + date1.ToShortDateString + "' And datecheck <= '" + date2.ToShortDateString + "'" + " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        Else
            QueryCheckBindingSource.Filter = "datecheck >= '" + date1.ToShortDateString + "' And datecheck <= '" + date2.ToShortDateString + "'" + " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        End If
        Me.QueryCheckTableAdapter.Fill(Me.SlipChecksDataSet.QueryCheck)
    End Sub

    ''' <summary>
    ''' Opens FrmFilter modally; Filter_Date and Filter_2_Dates read its DTP1 and DTP2 pickers.
    ''' </summary>
    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        FrmFilter.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both gaining and losing activation call SaveMemory, and any exception it throws is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Activated
        Try
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Every FrmSaveCheck field is reset because the same form instance is referred to between
    ''' calls. The icon is loaded from a file in the startup folder, so a missing file throws here.
    ''' The "Code automatique" text is never parsed, because the ADD branch of Action_Save does not
    ''' read TxtCodeCheck.
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveCheck.CmdSave.Tag = "ADD"
        FrmSaveCheck.Icon = New Icon(Application.StartupPath + "\addico.ico")
        FrmSaveCheck.TxtCodeCheck.Text = "Code automatique"
        FrmSaveCheck.TxtLoc.Text = Nothing
        FrmSaveCheck.TxtCodAgc.Text = Nothing
        FrmSaveCheck.TxtNumCheck.Text = Nothing
        FrmSaveCheck.TxtTrans.Text = Nothing
        FrmSaveCheck.TxtMontant.Text = Nothing
        FrmSaveCheck.DTPDate.Value = Today.ToShortDateString
        FrmSaveCheck.Text = "Ajouter"
        FrmSaveCheck.ShowDialog()
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        ' Index 11 is the numbord column and 0 means the cheque is not on a slip. Every index used
        ' on SelectedCells and Cells assumes the designer column order: 0 idcheck, 3 localite, 4
        ' codagc, 5 numcheck, 6 transcheck, 7 mntcheck, 8 datecheck, 11 numbord, 12 the select
        ' box. Reordering the grid columns breaks all of them. With no row selected there is nothing
        ' to edit.
        If QueryCheckDataGridView.SelectedCells.Count = 0 Then Return
        If QueryCheckDataGridView.SelectedCells(11).Value.ToString <> "0" Then
            MsgBox("Vous pouvez pas modifier ce chèque car il appartient à un bordereau", MsgBoxStyle.Critical, "Chèques")
            Return
        End If

        ' Fills FrmSaveCheck from the selected row, using the column indexes listed above.
        FrmSaveCheck.Icon = New Icon(Application.StartupPath + "\editico.ico")
        With QueryCheckDataGridView
            FrmSaveCheck.TxtCodeCheck.Text = .SelectedCells(0).Value.ToString
            FrmSaveCheck.TxtLoc.Text = .SelectedCells(3).Value.ToString
            FrmSaveCheck.TxtCodAgc.Text = .SelectedCells(4).Value.ToString
            FrmSaveCheck.TxtNumCheck.Text = .SelectedCells(5).Value.ToString
            FrmSaveCheck.TxtTrans.Text = .SelectedCells(6).Value.ToString
            ' The cell text is converted to Decimal in the current culture, rounded to 3 places
            ' and formatted with "f3". Commas are then shown as dots. With a comma decimal
            ' separator, 12,5 becomes "12,500" and then "12.500"; Action_Save turns the dot back
            ' into a comma.
            Dim mnt As Decimal = .SelectedCells(7).Value.ToString
            mnt = CDec(Decimal.Round(mnt, 3).ToString("f3"))
            FrmSaveCheck.TxtMontant.Text = Replace(CStr(mnt), ",", ".")
            ' The date goes through its string form and back into the date picker, which keeps
            ' only the day.
            Dim date1 As DateTime = .SelectedCells(8).Value.ToString
            FrmSaveCheck.DTPDate.Value = date1.ToShortDateString
        End With
        FrmSaveCheck.CmdSave.Tag = "EDIT"
        FrmSaveCheck.Text = "Modifier"
        FrmSaveCheck.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks for confirmation before checking the slip number. Cheques on a slip (numbord not 0) are
    ''' refused. The raw value of the first selected cell, idcheck, is passed as the key, and the
    ''' same shared mycommand is cleared around the call.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer le chèque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Chèques") = MsgBoxResult.Yes Then
                If QueryCheckDataGridView.SelectedCells(11).Value.ToString <> "0" Then
                    MsgBox("Vous pouvez pas supprimer ce chèque car il appartient à un bordereau", MsgBoxStyle.Critical, "Chèques")
                    Return
                End If
                Dim cmdb As OleDb.OleDbCommand
                cmdb = mycommand
                cmdb.Connection = sqlcon
                cmdb.CommandText = "Delete from TblCheck where idcheck=?"
                cmdb.Parameters.Clear()
                cmdb.Parameters.AddWithValue("@idcheck", QueryCheckDataGridView.SelectedCells(0).Value)
                cmdb.ExecuteNonQuery()
                cmdb.Parameters.Clear()
                cmdb = Nothing

                MsgBox("Chèque supprimé avec succès", MsgBoxStyle.Information, "Chèques")
                Load_Data()
            Else
                Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub QueryCheckDataGridView_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QueryCheckDataGridView.CellClick
        ' A click on the column header comes with row index -1 and toggles nothing.
        If e.ColumnIndex = 12 And e.RowIndex >= 0 Then
            If SlectCheckBox.Visible = True Then
                ' A cell that was never set holds Nothing, which VB treats as equal to False, so
                ' the first click ticks it.
                If QueryCheckDataGridView.Rows(e.RowIndex).Cells(12).Value = False Then
                    QueryCheckDataGridView.Rows(e.RowIndex).Cells(12).Value = True
                Else
                    QueryCheckDataGridView.Rows(e.RowIndex).Cells(12).Value = False
                End If
            End If
        End If
    End Sub

    Private Sub CmdSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSelect.Click
        ' Works on the grid rows, which are the rows left visible by the current filter, so hidden
        ' cheques are never ticked.
        For i As Integer = 0 To QueryCheckDataGridView.Rows.Count - 1
            QueryCheckDataGridView.Rows(i).Cells(12).Value = True
        Next
    End Sub

    Private Sub CmdDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeselect.Click
        For i As Integer = 0 To QueryCheckDataGridView.Rows.Count - 1
            QueryCheckDataGridView.Rows(i).Cells(12).Value = False
        Next
    End Sub

    Private Sub QueryCheckDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles QueryCheckDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the view is empty; in that case there is no
        ' row to edit.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds FrmSaveSLip's list from the ticked rows: id, amount rounded to 3 places in "f3"
    ''' form, and date. It then sets the total and count and closes this form. CType turns an unset
    ''' (Nothing) cell into False, so such rows are skipped.
    ''' </summary>
    Private Sub CmdValidate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdValidate.Click
        FrmSaveSLip.ListViewAddChecks.Items.Clear()

        For i As Integer = 0 To QueryCheckDataGridView.Rows.Count - 1
            Dim r As Boolean = CType(QueryCheckDataGridView.Rows(i).Cells(12).Value, Boolean)
            If r = True Then
                With FrmSaveSLip
                    .ListViewAddChecks.Items.Add(QueryCheckDataGridView.Rows(i).Cells(0).Value)
                    .ListViewAddChecks.Items(.ListViewAddChecks.Items.Count - 1).SubItems.Add(Decimal.Round(CDec(QueryCheckDataGridView.Rows(i).Cells(7).Value), 3).ToString("f3"))
                    .ListViewAddChecks.Items(.ListViewAddChecks.Items.Count - 1).SubItems.Add(QueryCheckDataGridView.Rows(i).Cells(8).Value)
                End With
            End If
        Next

        If FrmSaveSLip.ListViewAddChecks.Items.Count <> 0 Then
            ' Nothing gives a Decimal zero. Each sub-item text is converted back to Decimal in the
            ' current culture, added, and rounded to 3 places. Ticked amounts of 10.5 and 2.25
            ' give a total of 12.75.
            Dim totalmnt As Decimal = Nothing
            For i As Integer = 0 To FrmSaveSLip.ListViewAddChecks.Items.Count - 1
                totalmnt = totalmnt + FrmSaveSLip.ListViewAddChecks.Items(i).SubItems(1).Text
                totalmnt = Decimal.Round(totalmnt, 3)
                totalmnt = totalmnt.ToString("f3")
            Next
            FrmSaveSLip.TxtTotal.Text = totalmnt
            FrmSaveSLip.TxtNbrCheck.Text = FrmSaveSLip.ListViewAddChecks.Items.Count
        Else
            ' With nothing ticked, the total and count are written as fixed zero strings.
            FrmSaveSLip.TxtTotal.Text = "0.000"
            FrmSaveSLip.TxtNbrCheck.Text = "0"
        End If
        Close()
    End Sub
End Class
