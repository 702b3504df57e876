Imports SlipChecks

Public Class SlipTests

    Private Shared Function Forms() As SlipChecks.My.MyProject.MyForms
        Return SlipChecks.My.MyProject.Forms
    End Function

    <Fact>
    Public Sub SlipAddedWithItsChequesIsListedAndPrinted()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     ' On a fresh database the new slip takes number 1. Its agency button is
                     ' enabled and shows Centre Urbain, and it lists three cheques with a total of
                     ' 600.75.
                     SlipData()
                     Dim save = NewSlip()
                     Assert.Equal("1", save.TxtNumSlip.Text)
                     Assert.True(save.BtnAgency.Enabled)
                     Assert.Equal("Centre Urbain", save.BtnAgency.Text)
                     Assert.Equal(3, save.ListViewAddChecks.Items.Count)
                     Assert.Equal(600.75D, CDec(save.TxtTotal.Text))
                     Assert.Equal("3", save.TxtNbrCheck.Text)
                     ' a click on the select column's header, raised as Windows raises it (row -1)
                     Forms.FrmCheck.Show()
                     ' Column 12 with row -1 is a header click. The handler must take the negative
                     ' row index without throwing. FrmCheck is then disposed so that the next
                     ' access creates a new default instance.
                     Handler(Forms.FrmCheck, "QueryCheckDataGridView_CellClick", New DataGridViewCellEventArgs(12, -1))
                     Forms.FrmCheck.Dispose()
                     ' Saving binds all three cheques to slip 1. FrmSlip then lists one slip with
                     ' its three cheques and shows the total in cell 2 of the selected row.
                     Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(save, "CmdSave_Click")
                     End Using
                     Assert.Equal(3L, Scalar("select count(*) from TblCheck where numbord = 1"))
                     Dim slips = Forms.FrmSlip
                     Assert.Equal(1, slips.V_BordereauBindingSource.Count)
                     Assert.Equal(3, slips.QueryCheckBindingSource.Count)
                     Assert.Equal(600.75D, CDec(slips.V_BordereauDataGridView.SelectedCells(2).Value))

                     ' a second slip, at a bank with no logo, with a cheque of its own
                     AddBank("STB")
                     ' FrmCheck is disposed after AddCheck, so that the next slip's form sees the
                     ' new cheque C4. NewSlip is given STB so that this slip takes that cheque.
                     AddAgency("Lac", "STB", "10123456789012345678")
                     AddCheck("STB", "50", New Date(2026, 12, 5), "C4")
                     Forms.FrmCheck.Dispose()
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(NewSlip(bank:="STB"), "CmdSave_Click")
                     End Using
                     Assert.Equal(2, slips.V_BordereauBindingSource.Count)

                     ' the Down key, sent to the grid as the keyboard sends it, moves to slip 2 and shows its cheque
                     SelectRow(slips.V_BordereauDataGridView, 0, 1)
                     ' The cell click on slip 1 loads its cheques first. The two messages,
                     ' key-down and key-up, are passed straight to the grid's protected WndProc by
                     ' reflection. The grid then handles Down as it would from the keyboard: it
                     ' moves to slip 2, and the cheque list follows to C4 alone.
                     Handler(slips, "V_BordereauDataGridView_CellClick", New DataGridViewCellEventArgs(0, 0))
                     For Each message In {&H100, &H101}
                         Dim key = Windows.Forms.Message.Create(slips.V_BordereauDataGridView.Handle, message, New IntPtr(Keys.Down), IntPtr.Zero)
                         GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(slips.V_BordereauDataGridView, {key})
                     Next
                     Assert.Equal(2, slips.V_BordereauDataGridView.SelectedCells(0).Value)
                     Assert.Equal(1, slips.QueryCheckBindingSource.Count)
                     Assert.Equal("C4", slips.QueryCheckBindingSource(0)("numcheck"))

                     ' The form writes the logo under the program folder, which a test host does not have.
                     Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Files-TMP"))
                     ' Slip 2's bank has no logo. Whatever the form reports on
                     ' Application.ThreadException while it is shown is caught in failure, which
                     ' must stay Nothing. The handler is removed right after Show, so it covers
                     ' only that call.
                     SelectRow(slips.V_BordereauDataGridView, 0, 2)
                     Dim failure As Exception = Nothing
                     Dim onFailure As Threading.ThreadExceptionEventHandler = Sub(sender, e) failure = e.Exception
                     AddHandler Application.ThreadException, onFailure
                     Forms.FrmReportSLip.Show()
                     RemoveHandler Application.ThreadException, onFailure
                     Assert.Null(failure)
                     Forms.FrmReportSLip.Dispose()
                     ' Slip 1's report lists C1 but neither C4 nor the other slip's agency, Lac.
                     ' By default the total gives the dinars in words and the millimes as three
                     ' digits. The 20-digit RIB is printed in groups of 2, 3, 5, 2, 5, 1 and 2
                     ' digits.
                     SelectRow(slips.V_BordereauDataGridView, 0, 1)
                     Forms.FrmReportSLip.Show()
                     Dim report = Forms.FrmReportSLip.ReportViewer1.LocalReport.ToText()
                     Assert.Contains("| C1 |", report)
                     Assert.DoesNotContain("| C4 |", report)
                     Assert.DoesNotContain("Lac", report)
                     Assert.Contains("str_total : SIX CENTS DINARS 750 MILLIMES", report)
                     Assert.Contains("str_rib : 08  |  123  |  45678  |  90  |  12345  |  6  |  78", report)
                     Assert.Contains("N° 1", report)
                     Assert.Contains("str_libsoc : Ma Société", report)
                     ' The zoom starts at 100 percent, and index 3 of CmbZoom sets it to 200.
                     Assert.Equal(100, Forms.FrmReportSLip.ReportViewer1.ZoomPercent)
                     Forms.FrmReportSLip.CmbZoom.SelectedIndex = 3
                     Assert.Equal(200, Forms.FrmReportSLip.ReportViewer1.ZoomPercent)

                     ' The report is reopened after the setting changes, since the form reads
                     ' mnt_ltr when it builds the report. With mnt_ltr set, the 750 millimes are
                     ' written in words as well. The PDF render must begin with the "%PDF" header.
                     Forms.FrmReportSLip.Dispose()
                     SlipChecks.My.MySettings.Default.mnt_ltr = "mnt_ltr"
                     Forms.FrmReportSLip.Show()
                     Assert.Contains("str_total : SIX CENTS DINARS ET SEPT CENT CINQUANTE MILLIMES", Forms.FrmReportSLip.ReportViewer1.LocalReport.ToText())
                     Dim pdf = Forms.FrmReportSLip.ReportViewer1.LocalReport.Render("PDF", Nothing)
                     Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(pdf, 0, 4))
                 Finally
                     CloseAll()
                     ' The folder is deleted only if it exists, so teardown does not throw when
                     ' its creation failed.
                     If Directory.Exists(Path.Combine(Application.StartupPath, "Files-TMP")) Then Directory.Delete(Path.Combine(Application.StartupPath, "Files-TMP"), True)
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub SlipChequeRemovedAndSlipDeletedFreeTheirCheques()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     SlipData()
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(NewSlip(), "CmdSave_Click")
                     End Using
                     Dim slips = Forms.FrmSlip
                     ' The edit form is set up by hand: the EDIT tag and slip number 1 are set
                     ' before Show. Its list is then refilled from FrmSlip's cheque grid, with the
                     ' cheque number from cell 0 and the amount from cell 7, rounded and written
                     ' with three decimals.
                     Dim edit = Forms.FrmSaveSLip
                     edit.CmdSave.Tag = "EDIT"
                     edit.TxtNumSlip.Text = "1"
                     edit.Show()
                     edit.ListViewAddChecks.Items.Clear()
                     For index = 0 To slips.QueryCheckDataGridView.Rows.Count - 1
                         Dim item = edit.ListViewAddChecks.Items.Add(CStr(slips.QueryCheckDataGridView.Rows(index).Cells(0).Value))
                         item.SubItems.Add(Decimal.Round(CDec(slips.QueryCheckDataGridView.Rows(index).Cells(7).Value), 3).ToString("f3"))
                     Next
                     ' Removing the first cheque frees it, leaving two on slip 1. The stored total
                     ' drops from 600.75 to "500,250", so the removed cheque was 100.5.
                     edit.ListViewAddChecks.Items(0).Selected = True
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(edit, "CmdDelete_Click")
                     End Using
                     Assert.Equal(2L, Scalar("select count(*) from TblCheck where numbord = 1"))
                     Assert.Equal("500,250", Scalar("select totalbord from TblBordereau"))
                     Assert.Equal("2", edit.TxtNbrCheck.Text)
                     edit.Dispose()

                     ' slip 1 opened in Modifier and left, then slip 2 (no cheques) opened and saved
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(NewSlip(False), "CmdSave_Click")
                     End Using
                     ' listed starts at -1, so the assertion fails if the form action never runs.
                     ' Slip 1 opens with its two cheques and no dialog. Slip 2 then opens with
                     ' none, and saving it leaves slip 1's cheques where they were.
                     Dim listed As Integer = -1
                     SelectRow(slips.V_BordereauDataGridView, 0, 1)
                     Handler(slips, "V_BordereauDataGridView_CellClick", New DataGridViewCellEventArgs(0, 0))
                     Using New Dialogs(New Action(Of Form)(Sub(f) listed = CType(f, FrmSaveSLip).ListViewAddChecks.Items.Count))
                         Handler(slips, "CmdEdit_Click")
                     End Using
                     Assert.Equal(2, listed)
                     SelectRow(slips.V_BordereauDataGridView, 0, 2)
                     Handler(slips, "V_BordereauDataGridView_CellClick", New DataGridViewCellEventArgs(0, 1))
                     Using New Dialogs(New Action(Of Form)(Sub(f)
                                                               listed = CType(f, FrmSaveSLip).ListViewAddChecks.Items.Count
                                                               Handler(f, "CmdSave_Click")
                                                           End Sub), DialogResult.Yes, DialogResult.OK)
                         Handler(slips, "CmdEdit_Click")
                     End Using
                     Assert.Equal(0, listed)
                     Assert.Equal(2L, Scalar("select count(*) from TblCheck where numbord = 1"))

                     ' After a refresh, deleting slip 1 removes it and frees its cheques, so no
                     ' cheque keeps a slip number other than 0.
                     Handler(slips, "CmdRefresh_Click")
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(slips, "CmdDelete_Click")
                     End Using
                     Assert.Equal(0L, Scalar("select count(*) from TblBordereau where numbord = 1"))
                     Assert.Equal(0L, Scalar("select count(*) from TblCheck where numbord <> 0"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub SlipRefusesTooManyChequesAndTheTrialLimit()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     SlipData()
                     ' With a limit of 2 per slip, saving three cheques gets one OK for the
                     ' message naming that limit.
                     SlipChecks.My.MySettings.Default.slip_check_number = 2
                     Using answers As New Dialogs(DialogResult.OK)
                         Handler(NewSlip(), "CmdSave_Click")
                         Assert.Contains("nombre maximal de chèques par bordereau est 2", answers.Texts(0))
                     End Using
                     ' Slips 10 to 59, fifty rows, are inserted directly. The new slip takes 60,
                     ' one past the highest. With this product key its save is refused with one
                     ' message and binds no cheque.
                     SlipChecks.My.MySettings.Default.slip_check_number = 10
                     SlipChecks.My.MySettings.Default.product_key = "DC28-73CL-NTR9-L490"
                     For number = 10 To 59
                         Scalar("insert into TblBordereau(numbord, cod_soc) values (" & number & ", 'S01')")
                     Next
                     Using answers As New Dialogs(DialogResult.OK)
                         Dim save = NewSlip()
                         Assert.Equal("60", save.TxtNumSlip.Text)
                         Handler(save, "CmdSave_Click")
                         Assert.Contains("Vous pouvez pas ajouter d'autres bordereaux", answers.Texts(0))
                     End Using
                     Assert.Equal(0L, Scalar("select count(*) from TblCheck where numbord <> 0"))
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub SlipsAreSearchedAndFilteredByDate()
        OnUi(Sub()
                 FreshDatabase()
                 Login()
                 Try
                     SlipData()
                     ' Two slips without cheques are saved, dated 4 and 8 December. Search index 0
                     ' with "2" keeps one.
                     Dim save = NewSlip(False)
                     save.DTPDateRemise.Value = New Date(2026, 12, 4)
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(save, "CmdSave_Click")
                     End Using
                     save = NewSlip(False)
                     save.DTPDateRemise.Value = New Date(2026, 12, 8)
                     Using New Dialogs(DialogResult.Yes, DialogResult.OK)
                         Handler(save, "CmdSave_Click")
                     End Using
                     Dim slips = Forms.FrmSlip
                     Assert.Equal(2, slips.V_BordereauBindingSource.Count)
                     slips.CmbSearchBy.SelectedIndex = 0
                     slips.TxtSearch.Text = "2"
                     Assert.Equal(1, slips.V_BordereauBindingSource.Count)
                     slips.TxtSearch.Text = ""
                     ' Filter_Date reads FrmFilter's first date and keeps only the slip of 8
                     ' December. Filter_2_Dates keeps both, since both fall between 1 and 9
                     ' December.
                     Forms.FrmFilter.DTP1.Value = New Date(2026, 12, 8)
                     slips.Filter_Date()
                     Assert.Equal(1, slips.V_BordereauBindingSource.Count)
                     Forms.FrmFilter.DTP1.Value = New Date(2026, 12, 1)
                     Forms.FrmFilter.DTP2.Value = New Date(2026, 12, 9)
                     slips.Filter_2_Dates()
                     Assert.Equal(2, slips.V_BordereauBindingSource.Count)
                 Finally
                     CloseAll()
                 End Try
             End Sub)
    End Sub

End Class
