' Lets the user pick an agency for the bank chosen on FrmSaveSLip and writes the choice back to
' that form's BtnAgency. The agency list is filtered by the bank's Tag and then filled;
' double-click or Enter copies the selected row and closes.
Imports System.Windows.Forms

Public Class FrmAddAgency

    Private Sub FrmAddAgency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The filter is built from CmbBank.Tag, so that Tag must hold the bank id before this form
        ' opens.
        VAgencyBindingSource.Filter = "idbanc = " & FrmSaveSLip.CmbBank.Tag
        V_AgencyTableAdapter.Fill(SlipChecksDataSet.V_Agency)
    End Sub

    Private Sub V_AgencyDataGridView_DoubleClick(sender As Object, e As EventArgs) _
     Handles V_AgencyDataGridView.DoubleClick
        ' With no rows there is nothing to pick, so BtnAgency keeps its old value.
        If Not V_AgencyDataGridView.RowCount <> 0 Then Exit Sub
        With V_AgencyDataGridView
            FrmSaveSLip.BtnAgency.Tag = Nothing
            FrmSaveSLip.BtnAgency.Text = Nothing
            ' Cell 0 goes to Tag and cell 1 to Text, so this depends on the order of the selected
            ' cells.
            FrmSaveSLip.BtnAgency.Tag = .SelectedCells.Item(0).Value
            FrmSaveSLip.BtnAgency.Text = .SelectedCells.Item(1).Value
        End With
        Me.Close()
    End Sub

    Private Sub FrmAddAgency_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        V_AgencyDataGridView.Focus()
    End Sub

    Private Sub FrmAddAgency_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    Private Sub V_AgencyDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles V_AgencyDataGridView.KeyDown
        Select Case e.KeyCode
            ' Reuses the double-click handler, which ignores both arguments.
            Case Keys.Enter : V_AgencyDataGridView_DoubleClick(Nothing, Nothing)
        End Select
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            ' Any exception from SaveMemory is swallowed on both activation and deactivation.
            Call SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
