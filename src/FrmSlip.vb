' Manages the slips (bordereaux) of the company whose code is in MainMenu.LblCompany.Tag. The
' upper grid lists that company's slips from V_Bordereau, and the lower grid lists the cheques of
' the selected slip from QueryCheck. The two are kept in step by re-filtering
' QueryCheckBindingSource on numbord whenever the selection, a search or a date filter changes.
' Adding or editing fills FrmSaveSLip and sets its CmdSave.Tag to ADD or EDIT; Action_Save reads
' that tag and the form's fields to insert or update TblBordereau and to write the slip number
' into the listed cheques in TblCheck. All SQL runs through the shared mycommand on sqlcon, so
' each use first resets CommandText and clears parameters. The navigator count text "de 0" serves
' throughout as the test for an empty slip list.
Imports System.Text.RegularExpressions
Public Class FrmSlip

    '============================================================================================
    '                    INITIALIZATION
    '============================================================================================
#Region "Load Screen"

    ''' <summary>
    ''' Loads the company's slips and the cheques of the first one, then blanks the search box and
    ''' search field so no earlier search applies; blanking TxtSearch reruns TxtSearch_TextChanged
    ''' only if it actually held text.
    ''' </summary>
    Private Sub FrmSlip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

#End Region

    '============================================================================================
    '                    DATA SECTION
    '============================================================================================
#Region "Data Section"

    ''' <summary>
    ''' Restores the company-only view. The filter is set before Fill so that only rows whose
    ''' cod_soc equals the current company show, and then the cheque grid is pointed at the selected
    ''' slip. It is called after each save, delete, refresh and cleared search.
    ''' </summary>
    Sub Load_Data()
        V_BordereauBindingSource.Filter = "cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        V_BordereauTableAdapter.Fill(SlipChecksDataSet.V_Bordereau)
        ' "de 0" is the navigator count text when the filtered list is empty, and reading
        ' SelectedCells(0) then would fail. The else branch filters on -1 rather than 0 because
        ' CmdDelete_Click sets released cheques to numbord 0 and Num_Slip numbers start at 1, so
        ' -1 leaves the cheque grid empty.
        If BindingNavigatorCountItem.Text <> "de 0" Then

            ' SelectedCells(0) is taken as the slip number, the same cell CmdEdit_Click copies
            ' into TxtNumSlip.
            QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
        Else
            QueryCheckBindingSource.Filter = "numbord=" & -1
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

        End If
    End Sub

    ''' <summary>
    ''' Proposes the next slip number as the highest numbord plus one and writes it into
    ''' FrmSaveSLip.TxtNumSlip; a maximum of 41 gives 42. The number is only computed here, and the
    ''' row is created later when Action_Save inserts it.
    ''' </summary>
    Private Sub Num_Slip()

        'get max
        mycommand.Connection = sqlcon
        mycommand.CommandText = "select max(numbord) from TblBordereau"
        SQLread = mycommand.ExecuteReader()
        While SQLread.Read = True
            Try
                ' On an empty table MAX returns DBNull, and adding 1 to it throws, so the catch
                ' starts numbering at 1.
                FrmSaveSLip.TxtNumSlip.Text = SQLread(0) + 1
            Catch ex As Exception
                FrmSaveSLip.TxtNumSlip.Text = "1"
            End Try
        End While
        ' Closing the reader frees the shared connection for the next command run on mycommand.
        SQLread.Close()
    End Sub
    '============================================================================================
    '                    FONCTION DES ENREGISTREMENTS NON AUTOMATIQUES DES BORDEREAUX
    '============================================================================================
    Sub Action_Save()

        ' Writes FrmSaveSLip's contents according to CmdSave.Tag, which CmdAdd_Click sets to ADD
        ' and CmdEdit_Click to EDIT; any other tag does nothing. Each statement runs on its own,
        ' so if one throws, the catch shows the message, the statements already run stay applied
        ' and FrmSaveSLip stays open.
        Try

            ' The total is sent as text with a comma as the decimal separator, so "125.500"
            ' becomes "125,500"; a value that already holds a comma passes through unchanged.
            Dim mntslip As String = FrmSaveSLip.TxtTotal.Text.Replace(".", ",")
            Select Case FrmSaveSLip.CmdSave.Tag

                '-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-
                '                                               'ENREGISTREMENT NORMAL DU BORDEREAU
                '-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-
                '
                Case "ADD"

                    mycommand.Connection = sqlcon
                    'ENREGISTREMENT DES ELEMENTS DU BORDEREAU
                    mycommand.CommandText = "Insert into TblBordereau(numbord,dateremise,totalbord,nbrcheck,idbanc,idagc,cod_soc)values(?,?,?,?,?,?,?)"
                    ' The ? placeholders are positional, so the AddWithValue calls must follow the
                    ' order of the column list, and the @ names only label them. Clearing first
                    ' drops any parameters left on the shared mycommand by an earlier command.
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.AddWithValue("@numbord", FrmSaveSLip.TxtNumSlip.Text)
                    mycommand.Parameters.AddWithValue("@dateremise", FrmSaveSLip.DTPDateRemise.Value.ToShortDateString())
                    mycommand.Parameters.AddWithValue("@totalbord", mntslip)
                    mycommand.Parameters.AddWithValue("@nbrcheck", FrmSaveSLip.TxtNbrCheck.Text)
                    ' The bank and agency ids are read from the Tag of FrmSaveSLip's bank combo
                    ' and agency button, not from their displayed text.
                    mycommand.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveSLip.CmbBank.Tag))
                    mycommand.Parameters.AddWithValue("@idagc", Convert.ToString(FrmSaveSLip.BtnAgency.Tag))
                    ' cod_soc ties the new slip to the current company, which is the column
                    ' Load_Data filters on; the EDIT branch never changes it.
                    mycommand.Parameters.AddWithValue("@cod_soc", Convert.ToString(MainMenu.LblCompany.Tag))
                    mycommand.ExecuteNonQuery()
                    mycommand.Parameters.Clear()
                    'MODIFICATION DES CHEQUES AJOUTES AU BORDEREAU
                    For Each currItem As ListViewItem In FrmSaveSLip.ListViewAddChecks.Items
                        mycommand.Connection = sqlcon
                        ' Each listed cheque is attached to the slip by writing the slip number
                        ' into its numbord. SubItems(0) is the item's own text, which
                        ' CmdEdit_Click fills with the cheque's idcheck, and CInt throws on text
                        ' that is not a whole number.
                        mycommand.CommandText = "Update TblCheck set numbord=? where idcheck=" & CInt(currItem.SubItems(0).Text) & ""
                        mycommand.Parameters.Clear()
                        mycommand.Parameters.AddWithValue("@numbord", FrmSaveSLip.TxtNumSlip.Text)
                        mycommand.ExecuteNonQuery()
                        mycommand.Parameters.Clear()
                    Next

                    MessageBox.Show("Bordereau ajouté avec succès", "Bordereaux", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Reloading before closing makes the new slip appear in the list with its
                    ' cheques.
                    Load_Data()
                    FrmSaveSLip.Close()

                    '-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-
                    '                                               'MODIFICATION DES ELEMENTS DU BORDEREAU
                    '-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-*-
                    '
                Case "EDIT"
                    ' Updates the slip named by TxtNumSlip, which CmdEdit_Click filled from the
                    ' selected row. numbord and cod_soc keep their values, so only the date,
                    ' total, count, bank and agency change.
                    mycommand.Connection = sqlcon
                    'MODIFICATION DES ELEMENTS CHANGES
                    mycommand.CommandText = ("Update TblBordereau set dateremise=?,totalbord=?,nbrcheck=?,idbanc=?,idagc=? where numbord=" & CInt(FrmSaveSLip.TxtNumSlip.Text) & "")
                    mycommand.Parameters.Clear()
                    mycommand.Parameters.AddWithValue("@dateremise", FrmSaveSLip.DTPDateRemise.Value.ToShortDateString())
                    mycommand.Parameters.AddWithValue("@totalbord", mntslip)
                    mycommand.Parameters.AddWithValue("@nbrcheck", FrmSaveSLip.TxtNbrCheck.Text)
                    mycommand.Parameters.AddWithValue("@idbanc", Convert.ToString(FrmSaveSLip.CmbBank.Tag))
                    mycommand.Parameters.AddWithValue("@idagc", Convert.ToString(FrmSaveSLip.BtnAgency.Tag))
                    mycommand.ExecuteNonQuery()
                    mycommand.Parameters.Clear()
                    ' Only cheques still in the list get the slip number written here; this loop
                    ' does not clear numbord on cheques that were taken out of the list.
                    For Each currItem As ListViewItem In FrmSaveSLip.ListViewAddChecks.Items
                        mycommand.Connection = sqlcon
                        mycommand.CommandText = "Update TblCheck set numbord=? where idcheck=" & CInt(currItem.SubItems(0).Text) & ""
                        mycommand.Parameters.Clear()
                        mycommand.Parameters.AddWithValue("@numbord", FrmSaveSLip.TxtNumSlip.Text)
                        mycommand.ExecuteNonQuery()
                        mycommand.Parameters.Clear()
                    Next
                    MessageBox.Show("Bordereau modifié avec succès", "Bordereaux", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveSLip.Close()
            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

#End Region

    '============================================================================================
    '                    BAR MANAGMENT
    '============================================================================================
#Region "Bar Managment"

    ''' <summary>
    ''' Re-reads the slips from the database and drops any search. If TxtSearch held text, blanking
    ''' it fires TxtSearch_TextChanged, whose empty-text branch calls Load_Data a second time.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

#End Region

    '============================================================================================
    '                    EFFET ANIME
    '============================================================================================
#Region "Animation"

    ''' <summary>
    ''' Each timer tick adds one to TitleAngle and repaints the title label, so the gradient inside
    ''' the text turns one degree per tick.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        TitleAngle = TitleAngle + 1
    End Sub

    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim RectangleAnime As Rectangle
        RectangleAnime = New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        Dim degrade As Drawing2D.LinearGradientBrush
        degrade = New Drawing2D.LinearGradientBrush(RectangleAnime, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical)
        ' Rotating the brush instead of the Graphics keeps the text in place while the
        ' white-to-red gradient turns by TitleAngle degrees.
        degrade.RotateTransform(TitleAngle)
        Using titleFont As New Font("Calibri", 38, FontStyle.Bold)
            e.Graphics.DrawString("Bordereaux", titleFont, degrade, 0, 0)
        End Using
        degrade.Dispose()
        e.Graphics.RotateTransform(-90.0F)
    End Sub

#End Region

    '============================================================================================
    '                    SHORTCUT KEY
    '============================================================================================
#Region "Shortcut Key Form"

    Private Sub FrmSlip_ShortcutKeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

#End Region

    '============================================================================================
    '                    MANAGE SEARCH SPACES
    '============================================================================================
#Region "Search List"

    ''' <summary>
    ''' Stores the view column for the chosen search field in CmbSearchBy.Tag, which
    ''' TxtSearch_TextChanged puts into the filter. Indices 0 to 3 and 5 (number, total, count and
    ''' ids) force an exact match and lock the other modes. The bank and agency name fields (4 and
    ''' 6) default to Contains and also allow starts-with and ends-with.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "numbord"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "totalbord"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 2
                CmbSearchBy.Tag = "nbrcheck"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 3
                CmbSearchBy.Tag = "idbanc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 4
                CmbSearchBy.Tag = "libbanc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "idagc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 6
                CmbSearchBy.Tag = "lib_agc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub
    ''' <summary>
    ''' Filters the slips already loaded as the user types, without going back to the database. The
    ''' company condition is appended to every filter, so a search never shows another company's
    ''' slips, and clearing the box restores the plain company view through Load_Data.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            If TxtSearch.Text <> Nothing Then
                Dim str As String
                ' Single quotes are doubled so they stay inside the filter's string literal;
                ' L'Union becomes L''Union.
                str = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' These indices use equality whatever the radio buttons say, matching the
                    ' exact-only mode set in CmbSearchBy_SelectedIndexChanged. For example, typing
                    ' 42 with numbord chosen gives numbord = '42' and cod_soc = the company tag.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 1 Or CmbSearchBy.SelectedIndex = 2 Or CmbSearchBy.SelectedIndex = 3 Or CmbSearchBy.SelectedIndex = 5 Then
                        V_BordereauBindingSource.Filter = CmbSearchBy.Tag & " = '" & str & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                    ElseIf StartWithRadioButton.Checked = True Then
                        V_BordereauBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "%'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        V_BordereauBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "%'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        V_BordereauBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        V_BordereauBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
                    End If

                    ' After filtering, the cheque grid is pointed at the selected slip in the new
                    ' result, or emptied with -1 when nothing matches.
                    If Me.BindingNavigatorCountItem.Text <> "de 0" Then
                        QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
                        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
                    Else
                        QueryCheckBindingSource.Filter = "numbord=" & -1
                        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

                    End If

                Else
                    ' With text typed but no field chosen there is no column to filter on, so the
                    ' user is told and the current filter stays as it was.
                    MessageBox.Show("Sélectionner un champ de recherche", "Chèques", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            Else
                Load_Data()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

#End Region

    '============================================================================================
    '                    MANAGE FILTER SPACES
    '============================================================================================
#Region "Filter List"

    ''' <summary>
    ''' Shows the company's slips whose dateremise equals FrmFilter.DTP1, compared as short date
    ''' text. Unlike a search, it refills V_Bordereau from the database after setting the filter and
    ''' then points the cheque grid at the result.
    ''' </summary>
    Sub Filter_Date()
        Dim dateremise As Date
        dateremise = FrmFilter.DTP1.Value
        V_BordereauBindingSource.Filter = "dateremise = '" & dateremise.ToShortDateString() & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"

        V_BordereauTableAdapter.Fill(SlipChecksDataSet.V_Bordereau)
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
        Else
            QueryCheckBindingSource.Filter = "numbord=" & -1
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

        End If
    End Sub

    ''' <summary>
    ''' Works like Filter_Date but over an inclusive range, with DTP1 as the lower bound and DTP2 as
    ''' the upper. If DTP1 is later than DTP2, no slip can meet both conditions and the list comes
    ''' up empty.
    ''' </summary>
    Sub Filter_2_Dates()
        Dim date1 As Date
        Dim date2 As Date
        date1 = FrmFilter.DTP1.Value
        date2 = FrmFilter.DTP2.Value
        V_BordereauBindingSource.Filter = "dateremise >= '" & date1.ToShortDateString() & "' And dateremise <= '" & date2.ToShortDateString() & "'" & " and cod_soc ='" & MainMenu.LblCompany.Tag & "'"
        V_BordereauTableAdapter.Fill(SlipChecksDataSet.V_Bordereau)
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
        Else
            QueryCheckBindingSource.Filter = "numbord=" & -1
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

        End If

    End Sub

    ''' <summary>
    ''' Opens FrmFilter modally; Filter_Date and Filter_2_Dates read their dates from its DTP1 and
    ''' DTP2 pickers.
    ''' </summary>
    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        FrmFilter.ShowDialog()
    End Sub

#End Region

    '============================================================================================
    '                     DO ACTION NORMAL BORDEREAU
    '============================================================================================
#Region "Actions Bordereaux Normaux"

    ''' <summary>
    ''' Prepares FrmSaveSLip for a new slip. The ADD tag must be set before ShowDialog because
    ''' Action_Save branches on it, the number comes from Num_Slip, and the total, count and cheque
    ''' list are reset so nothing from an earlier edit carries over.
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveSLip.CmdSave.Tag = "ADD"
        ' The icon is read from a file in the application's startup folder each time the button is
        ' clicked.
        FrmSaveSLip.Icon = New Icon(Application.StartupPath & "\addico.ico")
        Num_Slip()
        ' The short date text is converted back to a Date, which gives today at midnight.
        FrmSaveSLip.DTPDateRemise.Value = Today.ToShortDateString
        FrmSaveSLip.ListViewAddChecks.Items.Clear()
        FrmSaveSLip.TxtTotal.Text = "0.000"
        FrmSaveSLip.TxtNbrCheck.Text = "0"
        FrmSaveSLip.Text = "Ajouter"
        FrmSaveSLip.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies the selected slip into FrmSaveSLip, reading cells 0 to 3 as number, date, total and
    ''' cheque count, so the grid's column order must match. The Edit button is disabled while the
    ''' list is empty, which keeps SelectedCells(0) readable.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        FrmSaveSLip.Icon = New Icon(Application.StartupPath & "\editico.ico")
        With Me.V_BordereauDataGridView
            FrmSaveSLip.TxtNumSlip.Text = .SelectedCells(0).Value.ToString
            Dim dateremise As Date = CDate(.SelectedCells(1).Value.ToString)
            FrmSaveSLip.DTPDateRemise.Value = dateremise
            ' The total is rounded to three decimals and shown with three places, so 125.5 appears
            ' as 125.500 with the culture's separator.
            Dim soldeopen As Decimal = Decimal.Round(CDec(.SelectedCells(2).Value), 3).ToString("f3")
            FrmSaveSLip.TxtTotal.Text = soldeopen
            FrmSaveSLip.TxtNbrCheck.Text = .SelectedCells(3).Value.ToString
        End With

        ' Emptied first, so that a slip without cheques keeps none of an earlier slip's.
        FrmSaveSLip.ListViewAddChecks.Items.Clear()
        If QueryCheckDataGridView.Rows.Count <> 0 Then
            ' The cheques come from the lower grid, already filtered to this slip. Cell 0 becomes
            ' the item text, the idcheck that Action_Save reads back as SubItems(0); cell 7 is
            ' added as a three-decimal amount and cell 8 as a further column.
            For index As Integer = 0 To QueryCheckDataGridView.Rows.Count - 1
                FrmSaveSLip.ListViewAddChecks.Items.Add(QueryCheckDataGridView.Rows(index).Cells(0).Value)
                Dim mnt As Decimal = Decimal.Round(CDec(QueryCheckDataGridView.Rows(index).Cells(7).Value), 3).ToString("f3")
                FrmSaveSLip.ListViewAddChecks.Items(FrmSaveSLip.ListViewAddChecks.Items.Count - 1).SubItems.Add(mnt)
                FrmSaveSLip.ListViewAddChecks.Items(FrmSaveSLip.ListViewAddChecks.Items.Count - 1).SubItems.Add(QueryCheckDataGridView.Rows(index).Cells(8).Value)
            Next
        End If

        ' EDIT is set after the fields are filled and before ShowDialog, so Action_Save runs its
        ' update branch.
        FrmSaveSLip.CmdSave.Tag = "EDIT"
        FrmSaveSLip.Text = "Modifier"
        Try
            FrmSaveSLip.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' After confirmation, detaches the slip's cheques by setting their numbord to 0 and then
    ''' deletes the slip row, so no cheque keeps a deleted slip's number.
    ''' </summary>
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer le bordereau ?", vbYesNo + vbQuestion, "Bordereaux") = vbYes Then
                ' The loop runs once per row in the cheque grid and issues the same UPDATE each
                ' time; one run already resets every cheque of the slip. With an empty cheque grid
                ' the UPDATE is skipped and only the slip row is deleted.
                For index As Integer = 0 To QueryCheckDataGridView.Rows.Count - 1
                    mycommand.Connection = sqlcon
                    mycommand.CommandText = "Update TblCheck set numbord=0 where numbord=" & CInt(V_BordereauDataGridView.SelectedCells(0).Value) & ""
                    mycommand.ExecuteNonQuery()
                Next

                mycommand.Connection = sqlcon
                mycommand.CommandText = "Delete from TblBordereau where numbord=" & V_BordereauDataGridView.SelectedCells(0).Value & ""
                mycommand.ExecuteNonQuery()
                MsgBox("Bordereau supprimé avec succès", vbInformation, "Bordereaux")
                Load_Data()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub

    ''' <summary>
    ''' Clicking a slip points the cheque grid at it; the empty-list check keeps SelectedCells(0)
    ''' from being read when no slip is listed.
    ''' </summary>
    Private Sub V_BordereauDataGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles V_BordereauDataGridView.CellClick
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
        Else
            QueryCheckBindingSource.Filter = "numbord=" & -1
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

        End If
    End Sub
    ''' <summary>
    ''' A double-click opens the edit dialog only when a slip is listed, since CmdEdit_Click reads
    ''' SelectedCells without checking.
    ''' </summary>
    Private Sub V_BordereauDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles V_BordereauDataGridView.CellDoubleClick
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Edit, Delete and Print can be used only while the filtered list has slips. Each search,
    ''' filter or reload changes the count text and so runs this check again.
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False

            CmdPrint.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True

            CmdPrint.Enabled = True

        End If
    End Sub

    Private Sub FrmSlip_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

#End Region

    '============================================================================================
    '                    REDUIRE LA MEMOIRE VIVE
    '============================================================================================
#Region "Reduce RAM Price"

    ''' <summary>
    ''' Calls Reduce_RAM_Memory.SaveMemory each time the form gains or loses focus; the empty catch
    ''' swallows any exception, so switching windows never shows an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub

#End Region

    '============================================================================================
    '                    NAVIGATE ON DATAGRIDVIEW
    '============================================================================================
#Region "Shortcut DataGridView"
    ''' <summary>
    ''' Moving the selection with the keyboard raises no CellClick, so the cheque grid is also
    ''' refreshed when a key is released over the slip grid.
    ''' </summary>
    Private Sub V_BordereauDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles V_BordereauDataGridView.KeyUp
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
        Else
            QueryCheckBindingSource.Filter = "numbord=" & -1
            QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)

        End If
    End Sub

#End Region

    '============================================================================================
    '                    PRINT MANAGEMENT
    '============================================================================================

#Region "Normal Slip Checks Print"

    ''' <summary>
    ''' Opens the report form modally; the button is enabled only while slips are listed.
    ''' </summary>
    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        FrmReportSLip.ShowDialog()
    End Sub

#End Region

    '============================================================================================
    '                    NAVIGATION BAR
    '============================================================================================
#Region "CUSTOM EVENT OF NAVIGATION BAR"

    ''' <summary>
    ''' The navigator buttons change the current row without a CellClick, so each one points the
    ''' cheque grid at the slip now selected.
    ''' </summary>
    Private Sub BindingNavigatorMoveFirstItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveFirstItem.Click
        QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
    End Sub

    Private Sub BindingNavigatorMovePreviousItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMovePreviousItem.Click
        QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
    End Sub

    Private Sub BindingNavigatorMoveNextItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveNextItem.Click
        QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
    End Sub

    ''' <summary>
    ''' Does the same refresh after jumping to the last slip.
    ''' </summary>
    Private Sub BindingNavigatorMoveLastItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorMoveLastItem.Click
        QueryCheckBindingSource.Filter = "numbord=" & V_BordereauDataGridView.SelectedCells(0).Value
        QueryCheckTableAdapter.Fill(SlipChecksDataSet.QueryCheck)
    End Sub


#End Region

End Class
