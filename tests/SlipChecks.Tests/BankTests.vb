Imports SlipChecks

Public Class BankTests

    <Fact>
    Public Sub BankAddedEditedAndDeletedInFrmBankReachesTheBankLists()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Dim banks = SlipChecks.My.MyProject.Forms.FrmBank
                 Try
                     banks.Show()
                     Using answers As New Dialogs()
                         ' Action_Save is called directly with the mode ("ADD" or "EDIT") and the
                         ' label, without going through the form's buttons.
                         banks.Action_Save("ADD", "BIAT")
                         Assert.Contains("Code Banque : 1", answers.Texts(0))
                     End Using
                     ' "de 1" is the navigator's count text, so exactly one bank row is bound.
                     Assert.Equal("de 1", banks.BindingNavigatorCountItem.Text)
                     Dim agency = SlipChecks.My.MyProject.Forms.FrmSaveAgency
                     agency.Show()
                     Assert.Equal("BIAT", CType(agency.CmbBank.Items(0), DataRowView)("libbanc"))
                     agency.Close()
                     Using answers As New Dialogs()
                         banks.Action_Save("EDIT", "BNA")
                     End Using
                     Dim check = SlipChecks.My.MyProject.Forms.FrmSaveCheck
                     check.Show()
                     Assert.Equal("BNA", CType(check.CmbBank.Items(0), DataRowView)("libbanc"))
                     check.Close()

                     ' Pending window messages are processed after the other forms were shown and
                     ' closed, before the default-bank handler runs.
                     Application.DoEvents()
                     Handler(banks, "CmdDefaultBank_Click")
                     Assert.Equal("BNA", SlipChecks.My.MySettings.Default.default_bank)

                     ' Yes confirms the deletion and OK takes the message that follows.
                     Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(banks, "CmdDelete_Click")
                     End Using
                     ' The count is compared as a Long; a boxed Integer 0 would not be equal to
                     ' it.
                     Assert.Equal(0L, Scalar("select count(*) from TblBanc"))
                     Assert.Equal("", SlipChecks.My.MySettings.Default.default_bank & "")
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyBankLabelIsRefused()
        OnUi(Sub()
                 FreshDatabase()
                 Dim banks = SlipChecks.My.MyProject.Forms.FrmBank
                 Try
                     banks.Show()
                     Using answers As New Dialogs()
                         banks.Action_Save("ADD", "  ")
                         Assert.Contains("obligatoire", answers.Texts(0))
                     End Using
                     Assert.Equal(0L, Scalar("select count(*) from TblBanc"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
