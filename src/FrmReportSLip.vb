' Builds and shows a printable cheque-deposit slip report for the slip selected in FrmSlip's grid,
' reading its number from cell 0, its amount from cell 2 and an account number from cell 8. On
' load it fills and filters the dataset tables to that slip, writes the image from the logo_banc
' column to Files-TMP\logo.jpg, turns the amount into words through Envoyer and Get_Dec, and joins
' the TblSociete fields into one labelled line. These strings go to the local report in
' ReportViewer1 as parameters, and all of that runs only when a logo was found. The other handlers
' set zoom, print, export to PDF and close the form.
Imports System.Data.OleDb
Imports System.IO

Public Class FrmReportSLip
    ' parametres pour conversion en lettres
    Dim Monnaie As Byte
    Dim Py As Byte
    Dim DCI As Byte
    ''' <summary>
    ''' Millimes suffix built by Get_Dec, reset to Nothing on each call and appended to the words
    ''' only when the mnt_ltr setting is empty.
    ''' </summary>
    Dim StrDec As String = Nothing
    ''' <summary>
    ''' Amount text taken from grid cell 2 with commas turned into dots, so Envoyer and Get_Dec can
    ''' split on ".".
    ''' </summary>
    Dim str_Mnt As String = Nothing
    ''' <summary>
    ''' Amount in words, sent to the report as the str_total parameter.
    ''' </summary>
    Dim str_total As String = Nothing

    Private Sub FrmReportSLip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.V_BordereauTableAdapter.Fill(Me.SlipChecksDataSet.V_Bordereau)
        Me.TblSocieteTableAdapter.Fill(Me.SlipChecksDataSet.TblSociete)
        Me.QueryCheckTableAdapter.Fill(Me.SlipChecksDataSet.QueryCheck)

        ' Both views keep only rows of the selected slip; the value is concatenated unquoted, so
        ' the filter is a numeric comparison.
        Me.SlipChecksDataSet.V_Bordereau.DefaultView.RowFilter = "numbord= " & FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value
        Me.SlipChecksDataSet.QueryCheck.DefaultView.RowFilter = "numbord= " & FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value

        ' cree un Datatable

        Dim dtb As New DataTable
        Dim sqlc As OleDbCommand
        Dim sqlda As OleDbDataAdapter
        Dim sqlcb As OleDbCommandBuilder

        ' charger le logo
        dtb.Clear()

        ' Only the first returned row is read below, so one slip number is expected to give one
        ' logo.
        sqlc = New OleDbCommand("select logo_banc from V_Bordereau where numbord =" & CInt(FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value), sqlcon)

        sqlda = New OleDbDataAdapter(sqlc)
        sqlcb = New OleDbCommandBuilder(sqlda)
        sqlda.Fill(dtb)

        'Current Path
        If Directory.Exists(AppDomain.CurrentDomain.BaseDirectory + "\Files-TMP") Then

        Else
            Directory.CreateDirectory(AppDomain.CurrentDomain.BaseDirectory + "\Files-TMP")
        End If

        Dim Logo As String

        Logo = Application.StartupPath & "\Files-TMP\" & "logo.jpg"

        ' A DBNull logo gives Nothing, which makes the handler beep and skip everything else,
        ' including report parameters and refresh.
        Dim ms As MemoryStream = If(IsDBNull(dtb.Rows.Item(0)("logo_banc")), Nothing, New MemoryStream(CType(dtb.Rows.Item(0)("logo_banc"), Byte()), True))
        If ms Is Nothing Then
            Beep()
        Else
            Dim fs As FileStream
            fs = New FileStream(Logo, FileMode.Create)
            Dim Lon As Long = ms.Length
            ' Copies byte by byte; Emp Mod 1000 = 1 is true at bytes 1, 1001, 2001 and so on, so
            ' DoEvents keeps the form responsive about once per thousand bytes.
            For Emp As Long = 1 To Lon
                fs.WriteByte(CType(ms.ReadByte(), Byte))
                If Emp Mod 1000 = 1 Then Application.DoEvents()
            Next
            fs.Close() : ms.Close() : ms.Dispose()

            ' ****************** conversion en lettres ***************************************************

            Sep = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator

            ' ***** Parametres de la fonction encodage
            Py = 0 ' Test des millions
            Monnaie = 2 ' monnaie , si 2 'Dinars et Millimes '
            DCI = 1 ' A mettre a 1
            ' TEST S'il y a virgule            
            str_Mnt = Replace(FrmSlip.V_BordereauDataGridView.SelectedCells(2).Value, ",", ".")


            ' An amount made of the separator alone becomes "0" plus the separator, giving a zero
            ' integer part.
            If str_Mnt = Sep Then str_Mnt = "0" + Sep

            ' Envoyer reads str_Mnt and the three parameters above, so they must be set first; it
            ' leaves its result in str_total.
            Call Envoyer()
            '''''''''''''' Fin conversion en lettres *********************************************************
            Dim strRS As String = Nothing
            Dim strFA As String = Nothing

            ' ************ recuperer les infos de la societe *************
            If My.Settings.infos_soc = Nothing Then

                ' The company line is rebuilt from the database only when the infos_soc setting is
                ' empty; otherwise strRS and strFA stay Nothing and become "" below.
                With mycommand
                    .Connection = sqlcon
                    .CommandText = "select Adr_Soc,ville_soc,Tin,Tel_Soc,Fax_Soc,Mail_Soc,Resp_Soc,Lib_Soc FROM TblSociete"
                End With

                SQLread = mycommand.ExecuteReader
                strRS = Nothing

                While SQLread.Read
                    ' *** Adresse
                    If Not SQLread.Item(0).ToString = Nothing Then
                        strRS = "Adresse : " + SQLread.Item(0).ToString
                        ' Each field's " -" separator is added only if some later field in the row
                        ' is non-empty, so the line never ends with a dash; for instance address
                        ' and phone only give "Adresse : X - Tel : Y".
                        If Not SQLread.Item(1).ToString = Nothing Or Not SQLread.Item(2).ToString = Nothing Or Not SQLread.Item(3).ToString = Nothing Or Not SQLread.Item(4).ToString = Nothing Or Not SQLread.Item(5).ToString = Nothing Or Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' ****** ville
                    If Not SQLread.Item(1).ToString = Nothing Then
                        strRS = strRS + " Ville : " + SQLread.Item(1).ToString
                        If Not SQLread.Item(2).ToString = Nothing Or Not SQLread.Item(3).ToString = Nothing Or Not SQLread.Item(4).ToString = Nothing Or Not SQLread.Item(5).ToString = Nothing Or Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' **** Matricule Fiscale 
                    If Not SQLread.Item(2).ToString = Nothing Then
                        strRS = strRS + " M.F : " + SQLread.Item(2).ToString
                        If Not SQLread.Item(3).ToString = Nothing Or Not SQLread.Item(4).ToString = Nothing Or Not SQLread.Item(5).ToString = Nothing Or Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' **** Tel
                    If Not SQLread.Item(3).ToString = Nothing Then
                        strRS = strRS + " Tel : " + SQLread.Item(3).ToString
                        If Not SQLread.Item(4).ToString = Nothing Or Not SQLread.Item(5).ToString = Nothing Or Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' **** Fax 
                    If Not SQLread.Item(4).ToString = Nothing Then
                        strRS = strRS + " Fax : " + SQLread.Item(4).ToString
                        If Not SQLread.Item(5).ToString = Nothing Or Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' *** Mail
                    If Not SQLread.Item(5).ToString = Nothing Then
                        strRS = strRS + " E-mail : " + SQLread.Item(5).ToString
                        If Not SQLread.Item(6).ToString = Nothing Then
                            strRS = strRS + " -"
                        End If
                    End If

                    ' ***** Responsable
                    If Not SQLread.Item(6).ToString = Nothing Then
                        strRS = strRS + " Responsable : " + SQLread.Item(6).ToString
                    End If
                    ' Column 7 (Lib_Soc) becomes the separate str_libsoc parameter rather than
                    ' part of the labelled line; with several rows the last one read wins.
                    strFA = SQLread.Item(7).ToString
                End While

                SQLread.Close()

            End If

            ' Guarantees the report parameters below receive empty strings rather than Nothing.
            If strRS = Nothing Then strRS = ""
            If strFA = Nothing Then strFA = ""


            ' Binding to the DefaultView objects carries the RowFilter set above into the report
            ' data.
            Me.QueryCheckBindingSource.DataSource = Me.SlipChecksDataSet.QueryCheck.DefaultView
            Me.V_BordereauBindingSource.DataSource = Me.SlipChecksDataSet.V_Bordereau.DefaultView
            Me.TblSocieteBindingSource.DataSource = Me.SlipChecksDataSet.TblSociete.DefaultView
            ' Under Mono a BindingSource that takes a view resets its RowFilter: filter again.
            Me.QueryCheckBindingSource.Filter = "numbord= " & FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value
            Me.V_BordereauBindingSource.Filter = "numbord= " & FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value

            ReportViewer1.ShowParameterPrompts = True

            ' Index 5 maps to 100 % in CmbZoom_SelectedIndexChanged, which this assignment raises.
            If CmbZoom.Text = Nothing Then
                CmbZoom.SelectedIndex = 5
            End If

            ' template du rib

            Dim rib As String = FrmSlip.V_BordereauDataGridView.SelectedCells(8).Value
            If Not rib = Nothing Then
                ' A 20-character value is split into groups of 2, 3, 5, 2, 5, 1 and 2;
                ' "12345678901234567890" becomes "12  |  345  |  67890  |  12  |  34567  |  8  |
                ' 90". Any other length is shown unchanged.
                If rib.Length = 20 Then
                    rib = rib.Substring(0, 2) + "  |  " + rib.Substring(2, 3) + "  |  " + rib.Substring(5, 5) + "  |  " + rib.Substring(10, 2) + "  |  " + rib.Substring(12, 5) + "  |  " + rib.Substring(17, 1) + "  |  " + rib.Substring(18, 2)
                End If
            End If

            Dim persl As String

            persl = "BORDEREAU REMISE DES CHÈQUES " + vbNewLine + "N° " & FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value()
            Dim pstot As New Microsoft.Reporting.WinForms.ReportParameter("str_total", str_total)
            Dim psrib As New Microsoft.Reporting.WinForms.ReportParameter("str_rib", rib)
            ' The same Files-TMP path the logo was written to; the external-image flag below lets
            ' the local report load an image from a file path.
            Dim psimg As New Microsoft.Reporting.WinForms.ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory + "\Files-TMP\logo.jpg")
            Dim pssoc As New Microsoft.Reporting.WinForms.ReportParameter("str_soc", strRS)
            Dim pslibsoc As New Microsoft.Reporting.WinForms.ReportParameter("str_libsoc", strFA)
            Dim pslp As New Microsoft.Reporting.WinForms.ReportParameter("str_slip", persl)
            ReportViewer1.LocalReport.EnableExternalImages = True
            ' Names must match the parameters declared in the report definition; all six are set
            ' in one call before the refresh.
            ReportViewer1.LocalReport.SetParameters(New Microsoft.Reporting.WinForms.ReportParameter() {psimg, pstot, psrib, pssoc, pslibsoc, pslp})
            ReportViewer1.RefreshReport()
        End If
    End Sub
    Private Sub FrmReportSlip_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    ''' <summary>
    ''' Runs SaveMemory on both activation and deactivation; any exception is swallowed so switching
    ''' windows never raises an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Activated
        Try
            ' **** Sauvegarde et réduction de la mémoire
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Without the mnt_ltr setting, only the part before the first dot is converted and Get_Dec
    ''' adds the millimes as digits; with it, the whole amount is passed with the dot replaced by
    ''' Sep. For instance "1250.5" without the setting gives EnTexte("1250") + " 500 MILLIMES".
    ''' </summary>
    Public Sub Envoyer()

        Dim MyMontant As String

        If My.Settings.mnt_ltr = Nothing Then
            ' supprimer les point 's'il en reste
            MyMontant = Replace(str_Mnt.Split(".")(0), ".", Sep)

        Else
            MyMontant = Replace(str_Mnt, ".", Sep)
        End If
        ' Any remaining comma is also turned into Sep, so EnTexte sees one culture separator.
        MyMontant = Replace(MyMontant, ",", Sep)

        If My.Settings.mnt_ltr = Nothing Then
            Call Get_Dec()
            str_total = EnTexte(MyMontant, Py, Monnaie, DCI) + StrDec
        Else
            str_total = EnTexte(MyMontant, Py, Monnaie, DCI)
        End If

        On Error Resume Next

    End Sub
    ''' <summary>
    ''' The fraction is right-padded to three digits and cut to three: "5" becomes "500 MILLIMES",
    ''' "001" becomes the singular "001 MILLIME", "23456" becomes "234". An empty fraction or one
    ''' whose value is zero, such as "00", leaves StrDec as Nothing.
    ''' </summary>
    Public Sub Get_Dec()

        StrDec = Nothing
        If str_Mnt.Contains(".") Then
            ' supprimer les point 's'il en reste
            Dim lsearch() As String = str_Mnt.Split(".")
            If Not lsearch(1) = Nothing AndAlso Not Val(lsearch(1)) = "0" Then
                If lsearch(1).PadRight(3, "0") = "001" Then
                    StrDec = " " + lsearch(1).PadRight(3, "0").Substring(0, 3) + " MILLIME"
                Else
                    StrDec = " " + lsearch(1).PadRight(3, "0").Substring(0, 3) + " MILLIMES"
                End If
            End If
        End If
    End Sub
    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        ReportViewer1.PrintDialog()
    End Sub

    Private Sub CmdPDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPDF.Click

        Dim Dialog As New SaveFileDialog
        Dialog.CreatePrompt = True
        ' Default file name is "Bordereau" followed by the slip number, for instance Bordereau42.
        Dialog.FileName = "Bordereau" & CInt(FrmSlip.V_BordereauDataGridView.SelectedCells(0).Value)
        Dialog.Filter = "Fichiers PDF (*.pdf) |*.pdf"

        If Dialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' The whole report is rendered to PDF in memory, then written in one call, replacing
            ' any existing file of that name.
            Dim Bytes As [Byte]() = ReportViewer1.LocalReport.Render(Format:="PDF", DeviceInfo:=Nothing)
            Dim Stream As New FileStream(Dialog.FileName, FileMode.Create)
            Stream.Write(Bytes, 0, Bytes.Length)
            Stream.Close()
        End If
    End Sub
    Private Sub CmbZoom_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbZoom.SelectedIndexChanged
        ' Index 0 fits the page width, 1 the whole page, and 2 to 8 set fixed percentages from 500
        ' down to 25; other indexes leave the zoom unchanged.
        Select Case CmbZoom.SelectedIndex
            Case 0
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
            Case 1
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.FullPage
            Case 2
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 500
            Case 3
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 200
            Case 4
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 150
            Case 5
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 100
            Case 6
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 75
            Case 7
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 50
            Case 8
                ReportViewer1.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.Percent
                ReportViewer1.ZoomPercent = 25
        End Select

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub
End Class
