Imports System.IO

Module DesktopShortcut

    ''' <summary>
    ''' Puts a shortcut to the program on the desktop when there is none: a plain Internet
    ''' shortcut file, which needs no COM.
    ''' </summary>
    Public Sub CheckShortcut()
        Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim shortcut As String = Path.Combine(desktop, My.Application.Info.Title & ".url")
        If File.Exists(shortcut) Then Exit Sub
        Directory.CreateDirectory(desktop)
        File.WriteAllText(shortcut, "[InternetShortcut]" & vbCrLf & "URL=" & New Uri(Application.ExecutablePath).AbsoluteUri & vbCrLf & "IconIndex=0" & vbCrLf & "IconFile=" & Application.ExecutablePath & vbCrLf)
    End Sub

End Module
