' Stand-in for winrar.exe (not on this machine): "winrar x -y <archive> <folder>" unpacks the
' archive into the folder, overwriting, by handing the work on to unzip (a zip archive).
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 4 OrElse args(0) <> "x" OrElse args(1) <> "-y" Then
            Console.Error.WriteLine("usage: winrar x -y <archive> <folder>")
            Return 2
        End If
        Dim unzip As New Process
        unzip.StartInfo.FileName = "unzip"
        unzip.StartInfo.Arguments = "-o -q """ & args(2).Replace("\", "/") & """ -d """ & args(3).Replace("\", "/") & """"
        unzip.StartInfo.UseShellExecute = False
        unzip.Start()
        unzip.WaitForExit()
        Return unzip.ExitCode
    End Function

End Module
