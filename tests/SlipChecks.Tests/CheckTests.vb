Imports SlipChecks

Public Class CheckTests

    <Fact>
    Public Sub ChequeAddedInFrmSaveCheckReadsBackWithItsAmountAndDate()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     AddBank("BIAT")
                     Dim texts = AddCheck("BIAT", "1250.5", New Date(2026, 12, 3))
                     ' The message with the new cheque's code is the second text AddCheck returns.
                     Assert.Contains("Code Chèque : 1", texts(1))
                     Dim table As New SlipChecksDataSet.QueryCheckDataTable
                     Call New SlipChecksDataSetTableAdapters.QueryCheckTableAdapter().Fill(table)
                     Assert.Equal(1250.5D, table(0).mntcheck)
                     Assert.Equal(New Date(2026, 12, 3), table(0).datecheck)
                     Assert.Equal("BIAT", table(0).libbanc)
                     Assert.Equal("S01", table(0).cod_soc)
                     Assert.Equal(0, table(0).numbord)
                     Dim grid = SlipChecks.My.MyProject.Forms.FrmCheck.QueryCheckDataGridView
                     Assert.Equal(1, grid.Rows.Count)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ChequeNeedsABankAndAnAmount()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     AddBank("BIAT")
                     AddCheck("", "10", Today)
                     AddCheck("BIAT", "", Today)
                     Assert.Equal(0L, Scalar("select count(*) from TblCheck"))
                     Assert.Equal("Ajouter le montant", SlipChecks.My.MyProject.Forms.FrmSaveCheck.ErrorProvider1.GetError(SlipChecks.My.MyProject.Forms.FrmSaveCheck.TxtMontant))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ChequesOfTheCurrentCompanyAreListedSearchedAndFilteredByDate()
        OnUi(Sub()
                 FreshDatabase()
                 Scalar("insert into TblSociete(cod_soc, Lib_Soc) values ('S02', 'Autre')")
                 Scalar("insert into TblCheck(idbanc, numcheck, mntcheck, datecheck, numbord, cod_soc) values (1, '999', '5', '01/12/2026', 0, 'S02')")
                 Login()
                 Try
                     AddBank("BIAT")
                     AddCheck("BIAT", "100", New Date(2026, 12, 1), "A-100")
                     AddCheck("BIAT", "200", New Date(2026, 12, 5), "B-200")
                     ' The apostrophe in O'300 checks that searching copes with a quote in the
                     ' typed text.
                     AddCheck("BIAT", "300", New Date(2026, 12, 9), "O'300")
                     Dim checks = SlipChecks.My.MyProject.Forms.FrmCheck
                     Assert.Equal(3, checks.QueryCheckBindingSource.Count)

                     ' On search column 5, "O'3" finds only O'300. With StartWithRadioButton
                     ' checked, "B" finds only B-200.
                     checks.CmbSearchBy.SelectedIndex = 5
                     checks.TxtSearch.Text = "O'3"
                     Assert.Equal(1, checks.QueryCheckBindingSource.Count)
                     checks.StartWithRadioButton.Checked = True
                     checks.TxtSearch.Text = "B"
                     Assert.Equal(1, checks.QueryCheckBindingSource.Count)
                     ' Modifier with nothing listed opens nothing
                     checks.TxtSearch.Text = "zz"
                     Handler(checks, "CmdEdit_Click")
                     Assert.False(SlipChecks.My.MyProject.Forms.FrmSaveCheck.Visible)
                     ' Clearing the search text lists all three cheques again.
                     checks.TxtSearch.Text = ""
                     Assert.Equal(3, checks.QueryCheckBindingSource.Count)

                     Dim filter = SlipChecks.My.MyProject.Forms.FrmFilter
                     ' Filter_Date keeps the cheques of DTP1's day only (5 Dec gives B-200).
                     ' Filter_2_Dates keeps 1 to 5 Dec with both ends included, giving A-100 and
                     ' B-200.
                     filter.DTP1.Value = New Date(2026, 12, 5)
                     checks.Filter_Date()
                     Assert.Equal(1, checks.QueryCheckBindingSource.Count)
                     filter.DTP1.Value = New Date(2026, 12, 1)
                     filter.DTP2.Value = New Date(2026, 12, 5)
                     checks.Filter_2_Dates()
                     Assert.Equal(2, checks.QueryCheckBindingSource.Count)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub ChequeOnASlipCanNeitherBeEditedNorDeleted()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     AddBank("BIAT")
                     AddCheck("BIAT", "100", Today)
                     Scalar("update TblCheck set numbord = 7")
                     Dim checks = SlipChecks.My.MyProject.Forms.FrmCheck
                     ' The refresh reloads the list after the direct SQL update, so the form sees
                     ' the new numbord.
                     Handler(checks, "CmdRefresh_Click")
                     ' Yes answers the delete question, then OK takes each refusal, so Texts(1)
                     ' and Texts(2) hold the delete and edit refusals.
                     Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK, DialogResult.OK)
                         Handler(checks, "CmdDelete_Click")
                         Handler(checks, "CmdEdit_Click")
                         Assert.Contains("supprimer ce chèque", answers.Texts(1))
                         Assert.Contains("modifier ce chèque", answers.Texts(2))
                     End Using
                     Assert.Equal(1L, Scalar("select count(*) from TblCheck"))

                     Scalar("update TblCheck set numbord = 0")
                     Handler(checks, "CmdRefresh_Click")
                     ' Now Yes confirms the deletion and OK takes the message that follows.
                     Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(checks, "CmdDelete_Click")
                     End Using
                     Assert.Equal(0L, Scalar("select count(*) from TblCheck"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
