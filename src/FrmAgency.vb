' Lists bank agencies from the V_Agency view through a binding source, lets the user filter that
' list by one chosen column, and adds, edits or deletes rows of TblAgency through the shared
' command and connection kept in ClassCon. Adding and editing go through FrmSaveAgency:
' CmdAdd_Click or CmdEdit_Click fill its fields and set its CmdSave.Tag to "ADD" or "EDIT" before
' showing it modally, and Action_Save reads those fields back and picks its statement from that
' tag. After every successful write, Load_Data clears the filter and refills the dataset. The
' default agency is kept by its label in My.Settings.default_agency and shown as the
' CmdDefaultAgency caption, and editing or deleting that agency updates both.
Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D

Public Class FrmAgency
    Private Sub FrmAgency_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        ' Clearing the search column leaves Tag empty, so a later search first asks the user to
        ' pick a field.
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    ' loading agency
    Private Sub Load_Data()
        ' The filter is dropped before the fill so the refreshed grid shows every row rather than
        ' the last search result.
        VAgencyBindingSource.Filter = Nothing
        V_AgencyTableAdapter.Fill(SlipChecksDataSet.V_Agency)
    End Sub
    ' Adding or editing agency
    Public Sub Action_Save()
        ' Any database error in either branch lands in the final catch, which skips
        ' FrmSaveAgency.Close, so the dialog stays open with its values for another try.
        Try
            Dim idb, [lib], adr, val As String
            [lib] = FrmSaveAgency.TxtLibelle.Text
            adr = FrmSaveAgency.TxtAdrAgency.Text
            Dim sqlcom As OleDb.OleDbCommand

            ' Only the tags "ADD" and "EDIT" do anything; any other tag leaves the method without
            ' a statement or message.
            Select Case FrmSaveAgency.CmdSave.Tag
                Case "ADD" ' Saisie d'une nouvelle agence
                    ' ClassCon.mycommand is one shared command, so its parameters are cleared
                    ' before use; OleDb binds the ? placeholders by position, so the AddWithValue
                    ' calls must follow the column order of the statement, whatever names they
                    ' carry.
                    sqlcom = ClassCon.mycommand : sqlcom.Connection = ClassCon.sqlcon
                    sqlcom.CommandText = "Insert into TblAgency(lib_agc,idbanc,adr_agc,cod_devise,rib)values(?,?,?,?,?)"
                    sqlcom.Parameters.Clear()
                    sqlcom.Parameters.AddWithValue("@lib_agc", [lib])
                    sqlcom.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveAgency.CmbBank.Tag))
                    sqlcom.Parameters.AddWithValue("@adr_agc", adr)
                    sqlcom.Parameters.AddWithValue("@cod_devise", FrmSaveAgency.TxtDevise.Text)
                    sqlcom.Parameters.AddWithValue("@rib", FrmSaveAgency.TxtRIB.Text)
                    sqlcom.ExecuteNonQuery() : sqlcom.Parameters.Clear() : sqlcom = Nothing
                    idb = Nothing
                    Try
                        sqlcom = ClassCon.mycommand : sqlcom.Connection = ClassCon.sqlcon
                        sqlcom.CommandText = "select max(idagc) from TblAgency" : sqlcom = Nothing
                        ' The reader runs on ClassCon.mycommand itself, whose text was just set;
                        ' sqlcom was only a local alias. The loop keeps the last row read, and
                        ' max() yields one row, so idb ends as the highest idagc, shown as the new
                        ' agency's code; if the lookup fails the message shows no code.
                        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                        While ClassCon.SQLread.Read
                            idb = ClassCon.SQLread.Item(0).ToString
                        End While
                        ClassCon.SQLread.Close()
                    Catch ex As Exception
                    End Try
                    MessageBox.Show("Agence ajoutée avec succès" & vbNewLine & "Code Agence : " & idb, "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Load_Data()
                    FrmSaveAgency.Close()
                Case "EDIT" ' Modification d'une agence

                    ' The label is read from the selected row before the update, so val holds the
                    ' old label that the default-agency check below compares against.
                    val = V_AgencyDataGridView.SelectedCells(1).Value

                    sqlcom = ClassCon.mycommand : sqlcom.Connection = ClassCon.sqlcon
                    ' The code is converted with CInt before being joined into the statement, so
                    ' text "12" gives "where idagc=12", and non-numeric text throws into the catch
                    ' before anything is written.
                    sqlcom.CommandText = "Update TblAgency set lib_agc=?,idbanc=?,adr_agc=?,cod_devise=?,rib=? where idagc=" & CInt(FrmSaveAgency.TxtCodeAgence.Text) & ""
                    sqlcom.Parameters.Clear()
                    sqlcom.Parameters.AddWithValue("@lib_agc", [lib])
                    sqlcom.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveAgency.CmbBank.Tag))
                    sqlcom.Parameters.AddWithValue("@adr_agc", adr)
                    sqlcom.Parameters.AddWithValue("@cod_devise", FrmSaveAgency.TxtDevise.Text)
                    sqlcom.Parameters.AddWithValue("@rib", FrmSaveAgency.TxtRIB.Text)
                    sqlcom.ExecuteNonQuery()
                    sqlcom.Parameters.Clear()
                    sqlcom = Nothing

                    ' Because the default is stored by label, a renamed default agency would stop
                    ' matching; rewriting the setting and the caption keeps them on the new label.
                    If My.Settings.default_agency = val Then ' si l'agence à modifier est l'agence par défaut?
                        My.Settings.default_agency = FrmSaveAgency.TxtLibelle.Text
                        My.Settings.Save()
                        CmdDefaultAgency.Text = FrmSaveAgency.TxtLibelle.Text
                    End If

                    MessageBox.Show("Agence modifiée avec succès", "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Load_Data()
                    FrmSaveAgency.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ' Performing search
    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            Dim str As String
            If TxtSearch.Text <> Nothing Then
                ' Quotes are doubled because the text sits inside a quoted literal of the filter
                ' expression: "l'agence" becomes 'l''agence'.
                str = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' Indexes 0 and 2 are the idagc and idbanc columns, which use plain equality;
                    ' the others use LIKE per radio button, e.g. Tag "lib_agc", text "Cen" and
                    ' starts-with give "lib_agc like 'Cen%'".
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 2 Then
                        VAgencyBindingSource.Filter = CmbSearchBy.Tag & " = '" & str & "'" ' égal à
                    Else
                        If StartWithRadioButton.Checked Then
                            VAgencyBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "%'" ' commence par (à droite)
                        ElseIf ContainsRadioButton.Checked Then
                            VAgencyBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "%'" ' Contient (au milieu)
                        ElseIf ContainsExactRadioButton.Checked Then
                            VAgencyBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "'" ' Contient exacte
                        ElseIf EndWithRadioButton.Checked Then
                            VAgencyBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "'" ' Finit par (à gauche)
                        End If
                    End If
                Else
                    ' This message appears on every keystroke while no search column is chosen.
                    MessageBox.Show("Sélectionner un champ de recherche", "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Emptying the search box resets the grid to all rows.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ' Choosing setting of search
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        ' Tag receives the column name that TxtSearch_TextChanged puts into the filter, so the
        ' combo's item order must match these cases. The two key columns force an exact match and
        ' lock the other modes; a new choice does not refilter until the search text changes.
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idagc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False : ContainsRadioButton.Enabled = False : EndWithRadioButton.Enabled = False
                Return
            Case 1
                CmbSearchBy.Tag = "lib_agc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
                Return
            Case 2
                CmbSearchBy.Tag = "idbanc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False : ContainsRadioButton.Enabled = False : EndWithRadioButton.Enabled = False
                Return
            Case 3
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
                Return
            Case 4
                CmbSearchBy.Tag = "adr_agc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
                Return
            Case 5
                CmbSearchBy.Tag = "cod_devise"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
                Return
            Case 6
                CmbSearchBy.Tag = "rib"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
                Return
        End Select
    End Sub
    ' add a new agency
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' This tag is what Action_Save reads to take the insert branch.
        FrmSaveAgency.CmdSave.Tag = "ADD"
        FrmSaveAgency.Icon = New Icon(Application.StartupPath & "\addico.ico")
        ' The placeholder is display only; the insert never reads TxtCodeAgence, and the database
        ' assigns idagc.
        FrmSaveAgency.TxtCodeAgence.Text = "Code automatique"
        FrmSaveAgency.TxtLibelle.Text = Nothing
        FrmSaveAgency.TxtAdrAgency.Text = Nothing
        FrmSaveAgency.TxtDevise.Text = Nothing
        FrmSaveAgency.TxtRIB.Text = Nothing
        FrmSaveAgency.Text = "Ajouter"
        FrmSaveAgency.ShowDialog()
    End Sub
    ' update agency
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        FrmSaveAgency.Icon = New Icon(Application.StartupPath & "\editico.ico")
        With V_AgencyDataGridView
            ' Cells 0, 1, 4, 5 and 6 of the selection fill the dialog; CmbBank is not set here.
            FrmSaveAgency.TxtCodeAgence.Text = .SelectedCells(0).Value.ToString
            FrmSaveAgency.TxtLibelle.Text = .SelectedCells(1).Value.ToString
            FrmSaveAgency.TxtAdrAgency.Text = .SelectedCells(4).Value.ToString
            FrmSaveAgency.TxtDevise.Text = .SelectedCells(5).Value.ToString
            FrmSaveAgency.TxtRIB.Text = .SelectedCells(6).Value.ToString
        End With
        ' The tag is set before ShowDialog, which blocks until the dialog closes, so Action_Save
        ' sees "EDIT" for this row.
        FrmSaveAgency.CmdSave.Tag = "EDIT"
        FrmSaveAgency.Text = "Modifier"
        FrmSaveAgency.ShowDialog()
    End Sub
    ' delete agency
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer l'agence ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Agences bancaires") = MsgBoxResult.Yes Then
                Dim sqlcom As OleDb.OleDbCommand
                Dim val As String
                ' The label is captured before the delete so the default-agency setting can still
                ' be matched after the row is gone.
                val = V_AgencyDataGridView.SelectedCells(1).Value
                sqlcom = ClassCon.mycommand : sqlcom.Connection = ClassCon.sqlcon
                ' The id from the first selected cell is joined into the statement text rather
                ' than passed as a parameter.
                sqlcom.CommandText = "Delete from TblAgency where idagc=" & V_AgencyDataGridView.SelectedCells(0).Value & ""
                sqlcom.ExecuteNonQuery() : sqlcom = Nothing

                ' When the deleted agency was the default, both the setting and the button caption
                ' are emptied.
                If My.Settings.default_agency = val Then
                    My.Settings.default_agency = Nothing
                    My.Settings.Save()
                    CmdDefaultAgency.Text = Nothing
                End If
                MsgBox("Agence supprimée avec succès", MsgBoxStyle.Information, "Agences bancaires")
                Load_Data()
            Else : Return
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ' refresh
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Same reset as on load: full list, empty search text and no search column.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    ' exit 
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub
    ' update
    Private Sub V_AgencyDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles V_AgencyDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text for an empty list; the check keeps a double-click
        ' from opening the edit dialog with no row.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each tick repaints the title label and adds one degree to the shared angle, so the gradient
    ''' turns a little further on every paint.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ClassCon.TitleAngle += 1
    End Sub

    Private Sub Rafraichisement(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim rec As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The gradient spans the whole label and is rotated by the current TitleAngle in degrees
        ' before the title text is drawn with it.
        Dim brush As New LinearGradientBrush(rec, Color.White, Color.Red, LinearGradientMode.Vertical)
        brush.RotateTransform(ClassCon.TitleAngle)
        Using titleFont As New Font("Calibri", 38, FontStyle.Bold)
            e.Graphics.DrawString("Agences", titleFont, brush, 0, 0)
        End Using
        brush.Dispose()
        e.Graphics.RotateTransform(-90)
    End Sub

    ''' <summary>
    ''' The same "de 0" text disables the buttons that act on a selected row, and any other count
    ''' enables them.
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultAgency.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultAgency.Enabled = True
        End If
    End Sub

    Private Sub FrmAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    Private Sub FrmAgency_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub CmdDefaultAgency_Click(sender As Object, e As EventArgs) Handles CmdDefaultAgency.Click
        ' The label, not the id, is stored, which is the value the edit and delete handlers
        ' compare with the setting.
        My.Settings.default_agency = V_AgencyDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultAgency.Text = V_AgencyDataGridView.SelectedCells(1).Value
    End Sub

    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Deactivate, Me.Activated
        Try
            ' Any exception from this call is discarded, so activating or leaving the form never
            ' shows an error from it.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
