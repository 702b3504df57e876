Imports System.Threading
Imports SlipChecks

''' <summary>
''' Runs each test on one UI thread (My.Forms keeps its forms per thread) against a fresh copy of
''' the bundled database, with the licence state the test needs set in its own settings.
''' </summary>
Public Module TestApp

    Private ReadOnly Queue As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread

    ''' <summary>Runs the body on the single UI thread and rethrows what it threw.</summary>
    Public Sub OnUi(ByVal body As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(Sub()
                                      For Each work In Queue.GetConsumingEnumerable()
                                          work()
                                      Next
                                  End Sub) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Queue.Add(Sub()
                          Try
                              body()
                          Catch ex As Exception
                              failure = ex
                          Finally
                              done.Set()
                          End Try
                      End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>A fresh database in its own folder, the licence of this year, the settings' defaults.</summary>
    Public Function FreshDatabase() As String
        ' The forms read their icons and write the report's logo beside the program, which here
        ' is the test host's folder.
        For Each icon In {"addico.ico", "editico.ico"}
            If Not File.Exists(Path.Combine(Application.StartupPath, icon)) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, icon), Path.Combine(Application.StartupPath, icon))
        Next
        Dim folder = Path.Combine(Path.GetTempPath(), "slipchecks-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, "SlipChecks.mdb"), SlipChecks.My.Resources.SlipChecks)
        Dim s = SlipChecks.My.MySettings.Default
        For Each p As Configuration.SettingsProperty In s.Properties
            s(p.Name) = Convert.ChangeType(p.DefaultValue, p.PropertyType)
        Next
        s.str_db_path = folder
        s.str_security = Today.Year
        s.product_key = "XXXX-XXXX-XXXX-XXXX"
        s.str_startup_path = folder
        s.Save()
        If ClassCon.sqlcon.State <> ConnectionState.Closed Then ClassCon.sqlcon.Close()
        ClassCon.sqlcon.ConnectionString = ClassCon.ConnectionString()
        ClassCon.sqlcon.Open()
        Return folder
    End Function

    ''' <summary>Logs in through LoginForm as the first login, which opens the main menu.</summary>
    Public Sub Login(Optional ByVal user As String = "admin", Optional ByVal pass As String = "admin")
        SlipChecks.My.MyProject.Forms.LoginForm = Nothing
        Dim login = SlipChecks.My.MyProject.Forms.LoginForm
        login.Show()
        login.CmbCompany.Text = "Ma Société"
        login.TxtUsername.Text = user
        login.TxtPassword.Text = pass
        Handler(login, "OK_Click")
    End Sub

    ''' <summary>Closes every form the test opened, so that the next test gets new ones.</summary>
    Public Sub CloseAll()
        Dim forms = SlipChecks.My.MyProject.Forms
        For Each p In forms.GetType().GetProperties().Where(Function(x) GetType(Form).IsAssignableFrom(x.PropertyType))
            Dim instance = forms.GetType().GetField("m_" & p.Name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic).GetValue(forms)
            If instance IsNot Nothing Then p.SetValue(forms, Nothing)
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Calls a form's own event handler (most are private), as a click does.</summary>
    Public Sub Handler(ByVal target As Object, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        Dim m = target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        Try
            m.Invoke(target, New Object() {Nothing, If(e, EventArgs.Empty)})
        Catch ex As Reflection.TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    ''' <summary>Clicks the row of the grid whose cell in that column holds the value.</summary>
    Public Sub SelectRow(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As Object)
        Application.DoEvents()
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) Equals(r.Cells(column).Value, value))
        grid.CurrentCell = row.Cells(column)
        row.Selected = True
    End Sub

    ''' <summary>Reads or writes a form's private field.</summary>
    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(target)
    End Function

    Public Function Scalar(ByVal sql As String) As Object
        ' the program's own OleDb stand-in (System.Data has a type of the same name)
        Dim c As Object = Activator.CreateInstance(GetType(ClassCon).Assembly.GetType("System.Data.OleDb.OleDbCommand"), sql, ClassCon.sqlcon)
        Return c.ExecuteScalar()
    End Function

End Module

''' <summary>
''' Answers the modal dialogs (message boxes, input boxes) that the code under test opens, in
''' order, and keeps their texts.
''' </summary>
Public Class Dialogs
    Implements IDisposable

    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly _answers As Queue(Of Object)
    Private WithEvents _timer As New System.Windows.Forms.Timer With {.Interval = 50}

    ''' <param name="answers">a DialogResult for a message box, a String for an input box, an
    ''' Action(Of Form) for one of the program's own dialogs</param>
    Public Sub New(ParamArray answers() As Object)
        _answers = New Queue(Of Object)(answers)
        _timer.Start()
    End Sub

    Private ReadOnly _handled As New HashSet(Of Form)

    Private Sub Tick(sender As Object, e As EventArgs) Handles _timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.IsDisposed OrElse Not f.Visible OrElse Not f.Modal OrElse _handled.Contains(f) Then Continue For
            Dim own = f.GetType().Assembly Is GetType(ClassCon).Assembly
            If own AndAlso Not (_answers.Count > 0 AndAlso TypeOf _answers.Peek() Is Action(Of Form)) Then Continue For
            _handled.Add(f)
            Dim answer As Object = If(_answers.Count > 0, _answers.Dequeue(), DialogResult.OK)
            Dim message = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Texts.Add(f.Text & ": " & If(message IsNot Nothing, CStr(message.GetValue(f)), String.Join(" ", f.Controls.Cast(Of Control).Select(Function(c) c.Text))))
            If TypeOf answer Is Action(Of Form) Then
                ' one of the program's own dialogs: the test works in it, then it is closed
                Dim work = CType(answer, Action(Of Form))
                f.BeginInvoke(Sub()
                                  work(f)
                                  If Not f.IsDisposed AndAlso f.Visible Then f.Close()
                              End Sub)
            ElseIf TypeOf answer Is String Then
                Dim box = AllControls(f).OfType(Of TextBox).First()
                box.Text = CStr(answer)
                f.DialogResult = DialogResult.OK
                Dim ok = AllControls(f).OfType(Of Button).FirstOrDefault(Function(b) b.DialogResult = DialogResult.OK OrElse b.Text.Replace("&", "") = "OK")
                If ok IsNot Nothing Then ok.PerformClick() Else f.Close()
            Else
                f.DialogResult = CType(answer, DialogResult)
                f.Close()
            End If
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Stop()
        _timer.Dispose()
    End Sub
End Class

''' <summary>Data entered through the program's own forms, as a user enters it.</summary>
Public Module Entry

    Public Sub AddBank(ByVal label As String)
        Using New Dialogs()
            SlipChecks.My.MyProject.Forms.FrmBank.Action_Save("ADD", label)
        End Using
        SlipChecks.My.MyProject.Forms.FrmBank.Dispose()
    End Sub

    ''' <summary>Adds a cheque in FrmSaveCheck (FrmCheck open), confirmed; returns the dialogs' texts.</summary>
    Public Function AddCheck(ByVal bank As String, ByVal amount As String, ByVal day As Date, Optional ByVal number As String = "0001") As List(Of String)
        Dim list = SlipChecks.My.MyProject.Forms.FrmCheck
        If Not list.Visible Then list.Show()
        Dim save = SlipChecks.My.MyProject.Forms.FrmSaveCheck
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.CmbBank.Text = bank
        save.TxtNumCheck.Text = number
        save.TxtMontant.Text = amount
        save.DTPDate.Value = day
        Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
            Handler(save, "CmdSave_Click")
            Return answers.Texts
        End Using
    End Function

End Module

''' <summary>The bank, agency, cheques and slips that the slip and report tests start from.</summary>
Public Module SlipEntry

    ''' <summary>Adds an agency in FrmSaveAgency, confirmed; returns the dialogs' texts.</summary>
    Public Function AddAgency(ByVal label As String, ByVal bank As String, ByVal rib As String) As List(Of String)
        Dim save = SlipChecks.My.MyProject.Forms.FrmSaveAgency
        save.CmdSave.Tag = "ADD"
        save.Show()
        save.TxtLibelle.Text = label
        save.CmbBank.Text = bank
        save.TxtRIB.Text = rib
        Using answers As New Dialogs(DialogResult.Yes, DialogResult.OK)
            Handler(save, "CmdSave_Click")
            Return answers.Texts
        End Using
    End Function

    ''' <summary>A bank with a logo, an agency and three cheques of 100.5, 200 and 300.25.</summary>
    Public Sub SlipData()
        AddBank("BIAT")
        Dim logo = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".png")
        Using picture As New Drawing.Bitmap(8, 8)
            picture.Save(logo, Drawing.Imaging.ImageFormat.Png)
        End Using
        SlipChecks.My.MyProject.Forms.FrmBank.Show()
        SlipChecks.My.MyProject.Forms.FrmBank.Save_Logo(logo)
        SlipChecks.My.MyProject.Forms.FrmBank.Dispose()
        AddAgency("Centre Urbain", "BIAT", "08123456789012345678")
        SlipChecks.My.MyProject.Forms.FrmSaveAgency.Dispose()
        AddCheck("BIAT", "100.5", New Date(2026, 12, 1), "C1")
        AddCheck("BIAT", "200", New Date(2026, 12, 2), "C2")
        AddCheck("BIAT", "300.25", New Date(2026, 12, 3), "C3")
        SlipChecks.My.MyProject.Forms.FrmCheck.Dispose()
        SlipChecks.My.MyProject.Forms.FrmSaveCheck.Dispose()
    End Sub

    ''' <summary>
    ''' Fills a new slip as FrmSlip.CmdAdd does: the next number, the bank, the agency picked in
    ''' FrmAddAgency and the cheques picked in FrmCheck; returns the open FrmSaveSLip.
    ''' </summary>
    Public Function NewSlip(Optional ByVal pick As Boolean = True, Optional ByVal bank As String = "BIAT") As SlipChecks.FrmSaveSLip
        Dim slips = SlipChecks.My.MyProject.Forms.FrmSlip
        If Not slips.Visible Then slips.Show()
        Dim save = SlipChecks.My.MyProject.Forms.FrmSaveSLip
        save.CmdSave.Tag = "ADD"
        slips.GetType().GetMethod("Num_Slip", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(slips, Nothing)
        save.ListViewAddChecks.Items.Clear()
        save.TxtTotal.Text = "0.000"
        save.TxtNbrCheck.Text = "0"
        save.Show()
        ' picked in the list, as a click does (a drop-down list raises no TextChanged under Mono)
        save.CmbBank.SelectedIndex = save.CmbBank.FindStringExact(bank)
        Dim agencies = SlipChecks.My.MyProject.Forms.FrmAddAgency
        agencies.Show()
        Handler(agencies, "V_AgencyDataGridView_DoubleClick")
        If pick Then
            Dim checks = SlipChecks.My.MyProject.Forms.FrmCheck
            checks.Show()
            Handler(checks, "CmdSelect_Click")
            Handler(checks, "CmdValidate_Click")
        End If
        Return save
    End Function

End Module
