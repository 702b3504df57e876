' Stand-in for WMI (GetObject("winmgmts:...")), which does not exist under Mono: the unqualified
' GetObject call of FrmActivation binds to this module. It answers ExecQuery on Win32_Processor
' with the processors of this machine, read from /proc/cpuinfo.
Imports System.Collections.Generic
Imports System.IO

Public Module WmiStandIn

    Public Class Win32_Processor
        Public Property ProcessorId As String
    End Class

    Public Class WmiService
        Public Function ExecQuery(query As String) As List(Of Win32_Processor)
            If Not query.ToLower.Contains("win32_processor") Then Throw New NotSupportedException(query)
            Dim found As New Dictionary(Of String, Win32_Processor)
            Dim fields As New Dictionary(Of String, String)
            For Each line In File.ReadAllLines("/proc/cpuinfo").Concat({""})
                Dim parts = line.Split({":"c}, 2)
                If parts.Length = 2 Then
                    fields(parts(0).Trim) = parts(1).Trim
                ElseIf fields.Count > 0 Then
                    Dim physical As String = If(fields.ContainsKey("physical id"), fields("physical id"), "0")
                    If Not found.ContainsKey(physical) Then
                        Dim signature As Integer = (Val(fields.GetValueOrDefault("cpu family", "0")) << 8) Or (Val(fields.GetValueOrDefault("model", "0")) << 4) Or Val(fields.GetValueOrDefault("stepping", "0"))
                        ' ProcessorId here is the vendor name followed by eight hex digits built
                        ' from family, model and stepping, unlike WMI, whose ProcessorId is hex
                        ' digits only.
                        found(physical) = New Win32_Processor With {.ProcessorId = (If(fields.GetValueOrDefault("vendor_id", ""), "") & signature.ToString("X8")).ToUpper}
                    End If
                    fields.Clear()
                End If
            Next
            Return found.Values.ToList
        End Function
    End Class

    Public Function GetObject(pathName As String) As Object
        If Not pathName.StartsWith("winmgmts:") Then Throw New NotSupportedException(pathName)
        Return New WmiService
    End Function

    <Runtime.CompilerServices.Extension>
    Private Function GetValueOrDefault(fields As Dictionary(Of String, String), key As String, fallback As String) As String
        Return If(fields.ContainsKey(key), fields(key), fallback)
    End Function

End Module
