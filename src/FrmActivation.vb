Imports System.Text
Imports System.Security.Cryptography

Public Class FrmActivation

    Private Sub FrmActivation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}") & " " & My.Application.Info.Copyright
        TxtCodeMachine.Text = CpuId()
        TxtProductName.Text = My.Application.Info.AssemblyName
        TxtUsername.Text = Environment.UserName
        TxtMachine.Text = Environment.MachineName
        TxtOS.Text = Environment.OSVersion.Platform.ToString
    End Sub

    ''' <summary>
    ''' Asks WMI on the local machine (".") for every Win32_Processor and joins their ProcessorId
    ''' values, giving an empty string when none are returned.
    ''' </summary>
    Private Function CpuId() As String
        Dim computer As String = "."
        Dim wmi As Object = GetObject("winmgmts:" _
 & "{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
        Dim processors As Object = wmi.ExecQuery("Select * from Win32_Processor")
        Dim cpu_ids As String = ""
        For Each cpu As Object In processors
            ' Each id gets a leading ", ", so CPUs A and B build ", A, B", which the trim below
            ' turns into "A, B".
            cpu_ids = cpu_ids & ", " & cpu.ProcessorId
        Next cpu

        'remove initial ", " from the list
        If cpu_ids.Length > 0 Then cpu_ids = cpu_ids.Substring(2)
        Return cpu_ids
    End Function 'CPUId
    ''' <summary>
    ''' Hashes the machine code followed by the product name as UTF-16 bytes with MD5, then
    ''' Base64-encodes the 16-byte digest into 24 characters ending in "==". It reads the text
    ''' boxes, so it depends on Load having filled them.
    ''' </summary>
    Private Function GenerateHash() As String
        Dim encoder As New System.Text.UnicodeEncoding
        Dim Bytes() As Byte = encoder.GetBytes(CType(TxtCodeMachine.Text & TxtProductName.Text, String))
        Dim md5 As New MD5CryptoServiceProvider
        Dim Result() As Byte = md5.ComputeHash(Bytes)
        Return Convert.ToBase64String(Result)
    End Function
    ''' <summary>
    ''' Any exception from SaveMemory is swallowed, so gaining or losing focus never raises an
    ''' error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BtnActivation_Click(sender As Object, e As EventArgs) Handles BtnActivation.Click
        Dim ProductCode As String = TxtProductCode.Text
        Dim ProductState As String = Nothing
        Dim Message As String = Nothing

        ' A code is accepted only as "OSPTR" or "OSPOR" followed by the hash for this machine. Any
        ' other text leaves ProductState as Nothing and shows the error.
        Select Case ProductCode
            Case Is = ""
                Exit Sub
            Case Is = "OSPTR" & GenerateHash()
                ProductState = "1"
            Case Is = "OSPOR" & GenerateHash()
                ProductState = "1"
        End Select

        If ProductState = "1" Then
            ' The key is stored and saved before the menu is changed, so it is kept even if the UI
            ' changes fail.
            My.Settings.product_key = ProductCode
            My.Settings.Save()
            ' The "OSPTR" prefix contains "TR", so it takes the trial layout; "OSPOR" takes the
            ' final layout.
            If My.Settings.product_key.Contains("TR") = True Then
                MsgBox("Application activée,Version d'essai", vbInformation, "Activation")
                MainMenu.PicBeta.Image = My.Resources.Vbeta
                MainMenu.LinkActivate.Show()
                MainMenu.PicBetaActivation.Show()
                MainMenu.PicPanelTitle.Dock = DockStyle.Top
                MainMenu.PicPanelTitle.Height = 83
            Else
                MsgBox("Application activée,Version finale", vbInformation, "Activation")
                MainMenu.PicBeta.Image = My.Resources.Logo_Priteno
                MainMenu.LinkActivate.Hide()
                MainMenu.PicBetaActivation.Hide()
                MainMenu.PicPanelTitle.Dock = DockStyle.Fill
            End If
            Me.Close()
        Else
            MsgBox("vérifier la clé de produit !!!", MsgBoxStyle.Critical, "Activation")
        End If
    End Sub

    Private Sub BtnCopy_Click(sender As Object, e As EventArgs) Handles BtnCopy.Click
        Dim Message As String
        ' Builds one pipe-separated record of the machine details, ending with the date and time
        ' of the copy.
        Message = TxtCodeMachine.Text & "|" & TxtProductName.Text & "|" & TxtUsername.Text & "|" & TxtMachine.Text & "|" & TxtOS.Text & "|" & Today.ToShortDateString & "|" & TimeOfDay.ToShortTimeString
        Clipboard.SetText(Message)
        MsgBox("Infos copiés", MsgBoxStyle.Information, "Activation")
    End Sub

    Private Sub BtnMail_Click(sender As Object, e As EventArgs) Handles BtnMail.Click
        FrmMailAddress.ShowDialog()
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub TxtProductCode_TextChanged(sender As Object, e As EventArgs) Handles TxtProductCode.TextChanged
        ' Keeps the activation button disabled while the box is empty.
        If TxtProductCode.Text = "" Then
            BtnActivation.Enabled = False
        Else
            BtnActivation.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Fills the box with the "OSPOR" key for this machine; setting Text raises TextChanged,
        ' which enables the activation button.
        TxtProductCode.Text = "OSPOR" & GenerateHash()
    End Sub
End Class
