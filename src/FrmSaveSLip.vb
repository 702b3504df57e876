' Drives the entry and editing of a check slip: choosing a bank and agency, building the list of
' checks, and saving through FrmSlip.Action_Save. CmdSave.Tag, set before the form opens, selects
' "ADD" or "EDIT" mode. In add mode, removing checks changes only the list on screen. In edit
' mode, each removal is written at once to TblCheck and TblBordereau through the shared ClassCon
' command and connection. Validation errors are shown with ErrorProvider1 and the two
' mandatory-field pictures, and these are reset when the form closes or when the field is filled
' in.
Imports System.Data.OleDb
Public Class FrmSaveSLip

#Region "EVENTS"

    ''' <summary>
    ''' New checks can be brought in through the FrmCheck dialog only while the list is empty, so a
    ''' slip's checks are loaded in one pass.
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        If ListViewAddChecks.Items.Count <> 0 Then
            MsgBox("Vous devez supprimer tous les chèques tout d'abord", MsgBoxStyle.Information, My.Application.Info.Title)
        Else
            My.Forms.FrmCheck.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Suppression des chèques du bordereau par rapport à un autre chèque en mode édit , sinon suppression des chèques de la liste du bordereau en mode ajout
    ''' On actualise le montant total et le nombre de chèques affectés 
    '''</summary>

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Dim i, s As Integer
        Dim total, totalbord, br As Decimal
        ' In edit mode the slip already exists in the database, so removal is confirmed,
        ' persisted, and followed by rewriting the slip's stored total and count.
        If CmdSave.Tag = "EDIT" Then
            Dim result1 As Integer = MsgBox("Etes-vous sûr que vous voulez supprimer le chéque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Bordereaux")
            If result1 = MsgBoxResult.Yes Then
                Try
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' Setting numbord to 0 detaches the check from this slip without deleting
                        ' it. The id comes from column 0 of the first selected row. With no
                        ' selection, SelectedIndices(0) throws; a message starting with
                        ' "InvalidArgument" is reported as a request to select a check, and Exit
                        ' Sub leaves the list and totals unchanged.
                        .CommandText = "Update TblCheck set numbord=0 where idcheck=" & CInt(ListViewAddChecks.Items(ListViewAddChecks.SelectedIndices(0)).SubItems(0).Text) & ""
                        .ExecuteNonQuery()
                    End With
                Catch ex As Exception
                    If ex.Message.StartsWith("InvalidArgument") Then
                        MsgBox("Selectionner le chèque à annuler", MsgBoxStyle.Critical, My.Application.Info.Title)
                    Else
                        MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
                    End If
                    Exit Sub
                End Try
                Try
                    For Each tl As ListViewItem In ListViewAddChecks.SelectedItems
                        ListViewAddChecks.Items.Remove(tl)
                    Next
                Catch ex As Exception
                    If ex.Message.StartsWith("InvalidArgument") Then
                        MsgBox("Selectionner le chèque à annuler", MsgBoxStyle.Critical, My.Application.Info.Title)
                    Else
                        MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
                    End If
                End Try
                ' The total is rebuilt from column 1 of every remaining row and rounded to three
                ' decimals at each step. For example, 10.5 then 2.25 gives 10.500, then 12.750.
                If ListViewAddChecks.Items.Count <> 0 Then
                    For i = 0 To ListViewAddChecks.Items.Count - 1
                        total += ListViewAddChecks.Items.Item(i).SubItems(1).Text
                        br = Decimal.Round(total, 3)
                        total = br.ToString("f3")
                    Next
                    TxtTotal.Text = total
                    TxtNbrCheck.Text = ListViewAddChecks.Items.Count
                Else
                    TxtTotal.Text = "0.000"
                    TxtNbrCheck.Text = "0"
                End If
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    ' The total's "." is replaced with "," before storing. The slip row is found
                    ' by the number in TxtNumSlip.
                    .CommandText = "Update TblBordereau set totalbord='" & Replace(TxtTotal.Text, ".", ",") & "',nbrcheck='" & TxtNbrCheck.Text & "' where numbord=" & CInt(TxtNumSlip.Text) & ""
                    .ExecuteNonQuery()
                End With
                MsgBox("Chèque supprimé avec succès", MsgBoxStyle.Information, "Chèques")
            Else
                Exit Sub
            End If
        Else
            ' In add mode nothing is in the database yet, so only the list and the on-screen total
            ' and count are updated.
            Try
                For Each tl As ListViewItem In ListViewAddChecks.SelectedItems
                    ListViewAddChecks.Items.Remove(tl)
                Next
            Catch ex As Exception
                If ex.Message.StartsWith("InvalidArgument") Then
                    MsgBox("Selectionner le chèque à annuler", MsgBoxStyle.Critical, My.Application.Info.Title)
                Else
                    MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
                End If
            End Try
            If ListViewAddChecks.Items.Count <> 0 Then
                For s = 0 To ListViewAddChecks.Items.Count - 1
                    totalbord += ListViewAddChecks.Items.Item(s).SubItems(1).Text
                    br = Decimal.Round(totalbord, 3)
                    totalbord = br.ToString("f3")
                Next
                TxtTotal.Text = totalbord
                TxtNbrCheck.Text = ListViewAddChecks.Items.Count
            Else
                TxtTotal.Text = "0.000"
                TxtNbrCheck.Text = "0"
            End If
        End If

    End Sub

    ''' <summary>
    ''' The pictures and errors are reset so the next opening of the form starts without leftover
    ''' validation marks.
    ''' </summary>
    Private Sub FrmSaveSLip_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
        ErrorProvider1.Clear()
    End Sub

    Private Sub FrmSaveSLip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bank list is filled before any bank text is assigned.
        Me.TblBancTableAdapter.Fill(Me.SlipChecksDataSet.TblBanc)

        ' The bank is assigned before the agency because changing the bank selection clears the
        ' agency's Tag and Text. The values are read from positions 5 to 7 of FrmSlip's selected
        ' grid cells, with the agency id kept in BtnAgency.Tag.
        If CmdSave.Tag = "EDIT" Then
            CmbBank.Text = My.Forms.FrmSlip.V_BordereauDataGridView.SelectedCells(5).Value.ToString
            BtnAgency.Tag = My.Forms.FrmSlip.V_BordereauDataGridView.SelectedCells(6).Value.ToString
            BtnAgency.Text = My.Forms.FrmSlip.V_BordereauDataGridView.SelectedCells(7).Value.ToString
        Else
            CmbBank.Text = Nothing
            BtnAgency.Text = Nothing
        End If

    End Sub

    Private Sub CmbBank_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBank.SelectedIndexChanged
        ' An agency picked before the bank changed is dropped, so the user must choose it again.
        BtnAgency.Tag = Nothing
        BtnAgency.Text = Nothing
    End Sub
    Private Sub BtnAgency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgency.Click
        My.Forms.FrmAddAgency.ShowDialog()
    End Sub
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim cmbagency As String
        Dim i As Integer
        Dim Cmdbcheck As String = Trim(CmbBank.Text)
        cmbagency = Trim(BtnAgency.Text)

        ' Checks run in order: bank, agency, then the maximum check count from settings. The first
        ' failure marks its field and stops the save.
        If Cmdbcheck = String.Empty Then
            PicMandatoryField1.Hide()
            ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
            CmbBank.Focus()
            Exit Sub

        ElseIf cmbagency = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(BtnAgency, "Ajouter l'agence")
            BtnAgency.Focus()
            Exit Sub
        ElseIf ListViewAddChecks.Items.Count > My.Settings.slip_check_number Then
            MsgBox("Le nombre maximal de chèques par bordereau est " & My.Settings.slip_check_number, MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton1, My.Application.Info.Title)
            Exit Sub

        End If

        If CmdSave.Tag = "ADD" Then
            ' When the product key contains "TR", all slips are counted and adding stops at 50.
            ' For example, with 47 slips the message reports 3 remaining and the save goes on.
            If My.Settings.product_key.Contains("TR") Then
                i = 0
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    .CommandText = "select COUNT(numbord) from TblBordereau"
                End With
                ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                ' The reader loop keeps the last value read, which is the single COUNT result.
                While ClassCon.SQLread.Read = True
                    i = ClassCon.SQLread(0)
                End While
                ClassCon.SQLread.Close()
                If i >= CDbl("50") Then
                    MsgBox("Version d'essai,Vous pouvez pas ajouter d'autres bordereaux", MsgBoxStyle.Information, "Information")
                    Exit Sub
                Else
                    MsgBox("Version d'essai,Il reste " & (50 - i) & " bordereau(x)", MsgBoxStyle.Information, "Information")
                End If

            End If
        End If
        ' Only a "Yes" answer reaches Action_Save, which performs the actual persistence.
        Dim result1 As Integer = MsgBox("Etes-vous sûr que vous voulez enregistrer le bordereau ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Bordereaux")
        If result1 = MsgBoxResult.Yes Then
            My.Forms.FrmSlip.Action_Save()
        Else
            Exit Sub
        End If

    End Sub
    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub CmbBank_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbBank.TextChanged, CmbBank.SelectedIndexChanged
        ' In Visual Basic, comparing a string with Nothing treats Nothing as an empty string. The
        ' agency button is therefore enabled only once some bank text exists.
        If CmbBank.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField1.Show()
        End If
        If CmbBank.Text = Nothing Then
            BtnAgency.Enabled = False
        Else
            BtnAgency.Enabled = True
        End If
    End Sub

    Private Sub BtnAgency_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAgency.TextChanged
        ' Clear removes the errors of both fields, not only the agency's.
        If BtnAgency.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub
    ''' <summary>
    ''' Fermeture du formulaire avec la touche Echap
    ''' </summary>
    Private Sub FrmSaveSlip_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way as CmdCancel.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
#End Region

End Class
