''' <summary>
''' Checks a cheque entry form and, after a Yes/No confirmation, hands saving to
''' FrmCheck.Action_Save. On load the bank list is filled from TblBanc, and when CmdSave.Tag is
''' "EDIT" the bank is copied from cells 1 and 2 of FrmCheck's grid selection. Bank and amount are
''' required: a failed check hides that field's marker picture and sets its ErrorProvider message,
''' and typing text there restores the marker and clears the message. Enter moves focus through
''' CmbBank, TxtLoc, TxtCodAgc, TxtNumCheck, TxtTrans, TxtMontant and DTPDate, and Enter on the date
''' starts the save.
''' </summary>
Public Class FrmSaveCheck
    'FORM ENREGISTREMENT DES CHEQUES

    Private Sub FrmSaveCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TblBancTableAdapter.Fill(Me.SlipChecksDataSet.TblBanc)
        If CmdSave.Tag = "EDIT" Then
            ' The bank key goes into the combo's Tag and its display text into Text; if reading
            ' cell 2 throws, Text is left as it is and loading goes on.
            Me.CmbBank.Tag = FrmCheck.QueryCheckDataGridView.SelectedCells(1).Value.ToString
            Try
                Me.CmbBank.Text = FrmCheck.QueryCheckDataGridView.SelectedCells(2).Value.ToString
            Catch ex As Exception
            End Try
        Else
            ' Outside edit mode the bank box starts blank, so a bank must be chosen before saving.
            CmbBank.Text = Nothing
        End If
    End Sub

    Private Sub CmdSave_Click(sender As Object, e As EventArgs) Handles CmdSave.Click

        ' Both values are trimmed, so an entry of spaces only counts as empty below.
        Dim bankcheck As String = Trim(CmbBank.Text)
        Dim montant As String = Trim(TxtMontant.Text)

        ' Bank is checked first, so with both fields empty only the bank error shows and the
        ' amount is flagged on a later click.
        If bankcheck = String.Empty Then
            PicMandatoryField1.Hide()
            ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
            CmbBank.Focus()
            Exit Sub
        End If

        If montant = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtMontant, "Ajouter le montant")
            TxtMontant.Focus()
            Exit Sub
        End If

        ' Only a Yes answer reaches Action_Save; nothing here closes the form.
        If MsgBox("Etes-vous sûr que vous voulez enregistrer le chèque ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Chèques") = MsgBoxResult.Yes Then
            FrmCheck.Action_Save()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs each time the form is shown, so markers and errors left from an earlier use are reset.
    ''' </summary>
    Private Sub FrmSaveCheck_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        CmbBank.Focus()
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
        ErrorProvider1.Clear()
    End Sub

    Private Sub CmbBank_TextChanged(sender As Object, e As EventArgs) Handles CmbBank.TextChanged, CmbBank.SelectedIndexChanged
        ' Fires on typing and on picking a list item; an empty text leaves any error in place.
        If CmbBank.Text <> vbNullString Then
            ' Only this control's error goes; the amount's stays beside its empty box.
            ErrorProvider1.SetError(CmbBank, "")
            PicMandatoryField1.Show()
        End If
    End Sub

    Private Sub TxtMontant_TextChanged(sender As Object, e As EventArgs) Handles TxtMontant.TextChanged
        If TxtMontant.Text <> vbNullString Then
            ErrorProvider1.SetError(TxtMontant, "")
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub CmbBank_KeyDown(sender As Object, e As KeyEventArgs) Handles CmbBank.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Unlike the save check, this text is not trimmed, so spaces alone let focus move
                ' on.
                If CmbBank.Text <> vbNullString Then
                    TxtLoc.Focus()
                Else
                    PicMandatoryField1.Hide()
                    ErrorProvider1.SetError(CmbBank, "Ajouter la banque")
                    CmbBank.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtLoc_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtLoc.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtCodAgc.Focus()
        End Select
    End Sub

    Private Sub TxtCodAgc_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtCodAgc.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtNumCheck.Focus()
        End Select
    End Sub

    Private Sub TxtNumCheck_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtNumCheck.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtTrans.Focus()
        End Select
    End Sub

    Private Sub TxtTrans_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtTrans.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtMontant.Focus()
        End Select
    End Sub

    Private Sub TxtMontant_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtMontant.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtMontant.Text <> vbNullString Then
                    DTPDate.Focus()
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtMontant, "Ajouter le montant")
                    TxtMontant.Focus()
                End If
        End Select
    End Sub

    Private Sub DTPDate_KeyDown(sender As Object, e As KeyEventArgs) Handles DTPDate.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter on the date runs both checks and the confirmation exactly as a CmdSave
                ' click does; the handler ignores its arguments, so Nothing is passed.
                Call CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub TxtMontant_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtMontant.KeyPress
        Dim k As Short
        ' Ctrl+A arrives as character 1; it selects all the text and is swallowed.
        If e.KeyChar = Convert.ToChar(1) Then CType(sender, TextBox).SelectAll() : e.Handled = True
        k = CShort(Asc(e.KeyChar))
        ' Only digits, the dot and Backspace get through, so "12.50" can be typed but "12,50" or
        ' "-5" cannot; each key is judged alone, without looking at what is already typed.
        If InStr("0123456789." & vbBack, Chr(k)) = 0 Then e.Handled = True
    End Sub

    Private Sub FrmSaveCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        ' Runs on every activation and deactivation; any exception from SaveMemory is swallowed,
        ' so switching windows goes on.
        Try : Reduce_RAM_Memory.SaveMemory() : Catch ex As Exception : End Try
    End Sub
End Class
