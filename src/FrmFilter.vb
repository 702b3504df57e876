''' <summary>
''' Lets the user filter records either by a single date or by a range between two dates, and
''' applies that choice to one of two other forms. Each radio button's change handler enables only
''' the date pickers its mode uses: DTP1 alone for a single date, DTP1 and DTP2 for a range. On OK,
''' the checked mode picks the filter method, and the target form is FrmCheck when it is visible,
''' otherwise FrmSlip. Escape and the exit button both close the dialog, and every activation or
''' deactivation calls SaveMemory.
''' </summary>
Public Class FrmFilter

    '##############################################################################################################################################################################################
    '#################################################################################### RADIOBUTTON FILTRAGE ####################################################################################
    '##############################################################################################################################################################################################

    '################################### LA DATE ###################################
    Private Sub DateRadioButton_CheckedChanged(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) _
                                              Handles DateRadioButton.CheckedChanged
        ' A single-date filter reads only the first picker, so the second is disabled to show it
        ' is ignored.
        DTP1.Enabled = True
        DTP2.Enabled = False
    End Sub

    '################################### ENTRE DEUX DATES ###################################
    Private Sub BetweenDatesRadioButton_CheckedChanged(ByVal sender As System.Object, _
                                                       ByVal e As System.EventArgs) _
                                                       Handles BetweenDatesRadioButton.CheckedChanged
        ' A range needs both bounds, so both pickers stay editable.
        DTP1.Enabled = True
        DTP2.Enabled = True
    End Sub

    '##############################################################################################################################################################################################
    '############################################################################################# CMD ############################################################################################
    '##############################################################################################################################################################################################

    '################################### OK ###################################
    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click

        ' Both checked states are read up front; if neither radio button is checked, both tests
        ' below fail and the click does nothing.
        Dim optionSelectedIsDate As Boolean = DateRadioButton.Checked
        Dim optionSelectedIsBetweenDates As Boolean = BetweenDatesRadioButton.Checked


        ' The single-date test comes first, so with radio buttons in the same group only one
        ' branch can run.
        If optionSelectedIsDate = True Then

            'filter par Date
            If FrmCheck.Visible = True Then
                ' FrmCheck takes priority whenever it is visible; the filter method is called with
                ' no arguments, so the target form must read the dates itself.
                FrmCheck.Filter_Date()
            Else
                ' Any other case, including FrmCheck being hidden, sends the filter to FrmSlip
                ' without checking whether FrmSlip is shown.
                FrmSlip.Filter_Date()
            End If

        ElseIf optionSelectedIsBetweenDates = True Then

            'filter par Dates
            If FrmCheck.Visible = True Then
                FrmCheck.Filter_2_Dates()
            Else
                FrmSlip.Filter_2_Dates()
            End If

        End If

    End Sub


    '##################################### EXIT #####################################
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        ' OK leaves the dialog open after filtering, so this button or Escape is the way to
        ' dismiss it.
        Me.Close()
    End Sub


    '##############################################################################################################################################################################################
    '############################################# GESTION SHORTCUTS, METHODS, SUBROUTINES ET EVENEMENTS DONT GESTION DE LA MEMOIRE RAM #############################################
    '##############################################################################################################################################################################################

    '############################################### KEYS SHORTCUTS ###############################################
    Private Sub FrmFilter_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Escape is the only key handled here, and any other key passes through unchanged.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub


    '############################# MANAGE RAM MEMORY WHEN ACTIVATED OR DESACTIVATED THE FORM #############################

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate

        ' Any exception from SaveMemory is caught and discarded, so switching focus to or away
        ' from this form never raises an error to the user.
        Try
            SaveMemory()
        Catch ex As Exception
        End Try

    End Sub

End Class
