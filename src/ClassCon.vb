Imports System.Data.OleDb

Module ClassCon

    ' Connexion et commande partagées par les formulaires
    Public sqlcon As New OleDbConnection
    Public mycommand As New OleDbCommand
    Public SQLread As OleDbDataReader

    ' Angle de rotation des titres animés
    Public TitleAngle As Integer

    ' Boîte aux lettres de FrmMailAddress
    Public StrSMTP As String
    Public StrMail As String
    Public StrPass As String

    ' Paramètres sauvegardés dans SauveParam.log
    Public strSauveParam As String

    ' Séparateur décimal de la conversion en lettres
    Public Sep As String = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator

    ''' <summary>
    ''' The database file: the folder str_db_path when it is set, else the program folder.
    ''' </summary>
    Public Function DatabasePath() As String
        If My.Settings.str_db_path = Nothing Then
            Return AppDomain.CurrentDomain.BaseDirectory & "SlipChecks.mdb"
        End If
        Return IO.Path.Combine(My.Settings.str_db_path, "SlipChecks.mdb")
    End Function

    Public Function ConnectionString() As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatabasePath()
    End Function

    ''' <summary>
    ''' Joins the fifteen parameters in the order MyApplication.OnInitialize reads them back.
    ''' </summary>
    Public Sub Sauve_Param_Global()
        With My.Settings
            strSauveParam = String.Join("|", New String() {.str_db_path, .default_bank, CStr(.splashscreen_timeout), .product_key, .edit_db_location, .mnt_ltr, .printer_default, .agency_list, .default_agency, CStr(.slip_check_number), .infos_soc, CStr(.str_security), .str_init_sec, .default_company, .str_startup_path})
        End With
    End Sub

    ''' <summary>
    ''' Time left as hours, minutes and seconds; "--:--:--" while the speed is still unknown.
    ''' </summary>
    Public Function GetTime(ByVal seconds As Double) As String
        If Double.IsNaN(seconds) OrElse Double.IsInfinity(seconds) OrElse seconds < 0 Then Return "--:--:--"
        Dim t As TimeSpan = TimeSpan.FromSeconds(Math.Round(seconds))
        Return String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(t.TotalHours), t.Minutes, t.Seconds)
    End Function

#Region " Conversion en lettres "

    Private ReadOnly Unites() As String = {"", "UN", "DEUX", "TROIS", "QUATRE", "CINQ", "SIX", "SEPT", "HUIT", "NEUF", "DIX", "ONZE", "DOUZE", "TREIZE", "QUATORZE", "QUINZE", "SEIZE", "DIX-SEPT", "DIX-HUIT", "DIX-NEUF"}
    Private ReadOnly Dizaines() As String = {"", "", "VINGT", "TRENTE", "QUARANTE", "CINQUANTE", "SOIXANTE", "SOIXANTE", "QUATRE-VINGT", "QUATRE-VINGT"}

    ' 0 à 999; "final" quand rien ne suit (quatre-vingts prend alors un s)
    Private Function Centaine(ByVal n As Integer, ByVal final As Boolean) As String
        Dim c As Integer = n \ 100
        Dim r As Integer = n Mod 100
        Dim mots As String = ""
        If c = 1 Then
            mots = "CENT"
        ElseIf c > 1 Then
            mots = Unites(c) & " CENT" & If(r = 0 And final, "S", "")
        End If
        If r = 0 Then Return mots
        Dim d As Integer = r \ 10
        Dim u As Integer = r Mod 10
        Dim dz As String
        If r < 20 Then
            dz = Unites(r)
        Else
            If d = 7 Or d = 9 Then u += 10
            If u = 0 Then
                dz = Dizaines(d) & If(d = 8 And final, "S", "")
            ElseIf (u = 1 Or u = 11) And d < 8 Then
                dz = Dizaines(d) & " ET " & Unites(u)
            Else
                dz = Dizaines(d) & "-" & Unites(u)
            End If
        End If
        Return (mots & " " & dz).Trim
    End Function

    Private Function Nombre(ByVal n As Long) As String
        If n = 0 Then Return "ZÉRO"
        Dim mots As New List(Of String)
        Dim milliards As Integer = CInt(n \ 1000000000L)
        Dim millions As Integer = CInt((n \ 1000000L) Mod 1000)
        Dim milliers As Integer = CInt((n \ 1000L) Mod 1000)
        Dim reste As Integer = CInt(n Mod 1000)
        If milliards > 0 Then mots.Add(Centaine(milliards, True) & " MILLIARD" & If(milliards > 1, "S", ""))
        If millions > 0 Then mots.Add(Centaine(millions, True) & " MILLION" & If(millions > 1, "S", ""))
        If milliers = 1 Then
            mots.Add("MILLE")
        ElseIf milliers > 1 Then
            mots.Add(Centaine(milliers, False) & " MILLE")
        End If
        If reste > 0 Then mots.Add(Centaine(reste, True))
        Return String.Join(" ", mots)
    End Function

    ''' <summary>
    ''' The amount in French words, upper case. Monnaie 2: dinars and millimes (the decimals after
    ''' Sep, three digits). Py and DCI are the caller's fixed options (0 and 1) for that form.
    ''' </summary>
    Public Function EnTexte(ByVal Montant As String, ByVal Py As Byte, ByVal Monnaie As Byte, ByVal DCI As Byte) As String
        Dim parts() As String = Montant.Trim.Split(CChar(Sep))
        Dim dinars As Long = If(parts(0) = "", 0, CLng(parts(0)))
        Dim millimes As Integer = 0
        If parts.Length > 1 AndAlso parts(1) <> "" Then millimes = CInt(parts(1).PadRight(3, "0"c).Substring(0, 3))

        Dim texte As String = ""
        If dinars > 0 Or millimes = 0 Then
            texte = Nombre(dinars) & If(dinars > 0 And dinars Mod 1000000 = 0, " DE", "") & If(dinars > 1, " DINARS", " DINAR")
        End If
        If millimes > 0 Then
            texte = (texte & If(texte = "", "", " ET ") & Nombre(millimes) & If(millimes > 1, " MILLIMES", " MILLIME"))
        End If
        Return texte
    End Function

#End Region

End Module

Module Reduce_RAM_Memory

    Private Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal hProcess As IntPtr, ByVal dwMinimumWorkingSetSize As IntPtr, ByVal dwMaximumWorkingSetSize As IntPtr) As Integer

    ''' <summary>
    ''' Collects, then asks Windows to trim the working set; where that call does not exist, the
    ''' callers ignore the error.
    ''' </summary>
    Public Sub SaveMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        SetProcessWorkingSetSize(Process.GetCurrentProcess.Handle, New IntPtr(-1), New IntPtr(-1))
    End Sub

End Module
