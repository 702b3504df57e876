' Collects a bank agency's label, bank, address, currency and a 20-digit RIB, validates them, and
' after a Yes/No confirmation hands the save to FrmAgency.Action_Save. Pressing Enter moves focus
' from label to bank to address to currency to RIB, and Enter in the RIB field goes through the
' same save path as the Save button. Label and bank errors are shown by setting ErrorProvider1 and
' hiding the matching mandatory-field picture, and the TextChanged handlers reverse both once a
' value appears. The RIB length is mirrored as text in TxtRIBLength, and both save paths read that
' text rather than TxtRIB.
Option Explicit On
Public Class FrmSaveAgency

    ''' <summary>
    ''' Checks run in the order label, bank, RIB and stop at the first failure, focusing that
    ''' control; the confirmation is asked only when all pass. The RIB checks compare length
    ''' strings, so an empty RIB shows "0" and gets "Ajouter RIB", while 19 digits show "19" and get
    ''' "Vérifier RIB".
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim libelle, bank As String
        libelle = Trim(TxtLibelle.Text)
        bank = Trim(CmbBank.Text)
        If libelle = String.Empty Then
            ' The marker stays hidden while the error is set; TxtLibelle_TextChanged shows it
            ' again once text is typed.
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
            TxtLibelle.Focus()
            Exit Sub
        End If
        If bank = String.Empty Then
            PicMandatoryField3.Hide()
            ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
            CmbBank.Focus()
            Exit Sub
        End If
        If TxtRIBLength.Text = "0" Then
            MsgBox("Ajouter RIB", MsgBoxStyle.Critical, "Agences bancaires")
            TxtRIB.Focus()
            Exit Sub
        End If
        If TxtRIBLength.Text <> "20" Then
            MsgBox("Vérifier RIB", MsgBoxStyle.Critical, "Agences bancaires")
            TxtRIB.Focus()
            Exit Sub
        End If
        Dim reponse As Integer
        reponse = MsgBox("Etes-vous sûr que vous voulez enregistrer l'agence ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Agences bancaires")
        ' Answering No leaves the form open with its entries kept.
        If reponse = vbYes Then
            FrmAgency.Action_Save()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveAgency_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorProvider1.Clear()
        PicMandatoryField2.Show()
    End Sub

    Private Sub TxtLibelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLibelle.TextChanged
        ' ErrorProvider1.Clear removes the errors on every control, so typing a label also clears
        ' a pending bank error.
        If TxtLibelle.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub FrmSaveAgency_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtLibelle.Focus()
        PicMandatoryField2.Show()
        PicMandatoryField3.Show()
    End Sub

    Private Sub TxtLibelle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress
        ' Character code 1 is what Ctrl+A produces in KeyPress; marking it handled stops the
        ' control character from being processed further after the text is selected.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub FrmSaveAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub TxtLibelle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtLibelle.Text <> Nothing Then
                    CmbBank.Focus()
                    Exit Sub
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
                    TxtLibelle.Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs on both activation and deactivation; any exception from SaveMemory is discarded, so
    ''' switching windows never surfaces an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtRIB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtRIB.KeyPress
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
        ' InStr returns 0 when the character is absent, which equals False here, so only digits
        ' and backspace get through. The Ctrl+A character from above is also marked handled by
        ' this check.
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        If InStr("0123456789" & vbBack, Chr(KeyAscii)) = False Then
            ' Chr verifie les frappes saisies si elles sont dans l'intervalle dans 
            '     le cas ci-contre l'intervalle 0-9 sionon ça donne false          
            e.Handled = True
        End If
    End Sub

    Private Sub TxtRIB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRIB.TextChanged
        ' This count is what CmdSave_Click and TxtRIB_KeyDown compare against "0" and "20", so the
        ' save checks follow every edit; green marks exactly 20 characters.
        TxtRIBLength.Text = CStr(TxtRIB.TextLength)
        If TxtRIB.TextLength = 20 Then
            TxtRIBLength.ForeColor = Color.Green
        Else
            TxtRIBLength.ForeColor = Color.Red
        End If
    End Sub

    Private Sub TxtAdrAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdrAgency.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtDevise.Focus()
        End Select
    End Sub

    Private Sub TxtDevise_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDevise.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtRIB.Focus()
        End Select
    End Sub

    Private Sub TxtRIB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtRIB.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' These are the same RIB checks as the Save button, so a bad RIB is reported
                ' without leaving the field. A valid one goes on to the full validation in
                ' CmdSave_Click, which ignores its sender and e arguments.
                If TxtRIBLength.Text = "0" Then
                    MsgBox("Ajouter RIB", MsgBoxStyle.Critical, "Agences bancaires")
                    TxtRIB.Focus()
                    Exit Sub
                End If
                If TxtRIBLength.Text <> "20" Then
                    MsgBox("Vérifier RIB", MsgBoxStyle.Critical, "Agences bancaires")
                    TxtRIB.Focus()
                    Exit Sub
                End If
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub FrmSaveAgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblBancTableAdapter.Fill(Me.SlipChecksDataSet.TblBanc)
        ' In edit mode the bank text is taken from the selected cell at index 3 in FrmAgency's
        ' grid; otherwise the combo is cleared after Fill so no bank is preselected.
        If CmdSave.Tag = "EDIT" Then
            CmbBank.Text = FrmAgency.V_AgencyDataGridView.SelectedCells.Item(3).Value.ToString
        Else
            CmbBank.Text = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Handles both typing and picking from the list, so either one clears errors and restores the
    ''' bank marker.
    ''' </summary>
    Private Sub CmbBank_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbBank.TextChanged, CmbBank.SelectedIndexChanged
        If CmbBank.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField3.Show()
        End If
    End Sub

    Private Sub CmbBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbBank.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' An empty bank on Enter shows the same error as the save check and keeps focus
                ' here.
                If CmbBank.Text <> Nothing Then
                    TxtAdrAgency.Focus()
                    Exit Sub
                Else
                    PicMandatoryField3.Hide()
                    ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
                    CmbBank.Focus()
                End If
        End Select
    End Sub
End Class
