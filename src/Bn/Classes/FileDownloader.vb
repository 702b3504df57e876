Imports System.IO
Imports System.Net
Imports System.Threading

Namespace Bn.Classes

    ''' <summary>
    ''' Downloads a list of files over HTTP into LocalDirectory on a background thread, and raises
    ''' its events on the thread that created it (the form's), waiting for their handlers.
    ''' </summary>
    Public Class FileDownloader

        Public Class FileInfo
            Public ReadOnly Property Path As String
            Public ReadOnly Property Name As String

            Public Sub New(ByVal path As String)
                Me.Path = path
                Name = IO.Path.GetFileName(Uri.UnescapeDataString(New Uri(path).AbsolutePath))
            End Sub
        End Class

        ''' <summary>
        ''' Events raised from Work go through Raise, so they run on the creating thread and the
        ''' worker waits for them; Pause, Resume and Stop raise theirs directly on whatever thread
        ''' calls them.
        ''' </summary>
        Public Event StateChanged As EventHandler
        Public Event CalculationFileSizesStarted As EventHandler
        Public Event CalculatingFileSize(ByVal sender As Object, ByVal fileNumber As Integer)
        Public Event ProgressChanged As EventHandler
        Public Event FileDownloadAttempting As EventHandler
        Public Event FileDownloadStarted As EventHandler
        Public Event Completed As EventHandler
        Public Event CancelRequested As EventHandler
        Public Event DeletingFilesAfterCancel As EventHandler
        Public Event Canceled As EventHandler

        ''' <summary>
        ''' Work walks this list on the worker thread, so adding or removing entries during a
        ''' download makes Work throw, and the catch turns that into a cancel.
        ''' </summary>
        Public ReadOnly Property Files As New List(Of FileInfo)
        Public Property LocalDirectory As String
        Public Property SupportsProgress As Boolean
        Public Property DeleteCompletedFilesAfterCancel As Boolean

        ''' <summary>
        ''' Written only by the worker; handlers read them while the worker is blocked in Raise.
        ''' CurrentFileSize stays 0 when the server sends no length.
        ''' </summary>
        Public ReadOnly Property CurrentFile As FileInfo
        Public ReadOnly Property CurrentFileSize As Long
        Public ReadOnly Property CurrentFileProgress As Long
        Public ReadOnly Property TotalSize As Long
        Public ReadOnly Property TotalProgress As Long
        ''' <summary>Bytes a second over the current file.</summary>
        Public ReadOnly Property DownloadSpeed As Long

        ''' <summary>
        ''' Captured in the constructor. When the creating thread has no context, the base
        ''' SynchronizationContext's Send runs each handler on the worker itself.
        ''' </summary>
        Private ReadOnly _context As SynchronizationContext
        ''' <summary>
        ''' Set by Start, Pause, Resume and Stop and polled by Work between reads; Work clears _busy
        ''' and _paused itself when it ends.
        ''' </summary>
        Private _busy, _paused, _cancel As Boolean

        Public Sub New(ByVal supportsProgress As Boolean)
            Me.SupportsProgress = supportsProgress
            _context = If(SynchronizationContext.Current, New SynchronizationContext)
        End Sub

        Public ReadOnly Property IsBusy As Boolean
            Get
                Return _busy
            End Get
        End Property
        Public ReadOnly Property CanStart As Boolean
            Get
                Return Not _busy
            End Get
        End Property
        Public ReadOnly Property CanStop As Boolean
            Get
                Return _busy
            End Get
        End Property
        Public ReadOnly Property CanPause As Boolean
            Get
                Return _busy And Not _paused
            End Get
        End Property
        Public ReadOnly Property CanResume As Boolean
            Get
                Return _busy And _paused
            End Get
        End Property

        Public ReadOnly Property CurrentFilePercentage As Integer
            Get
                ' Integer division truncates: 1,500 of 2,048 bytes gives 150000 \ 2048 = 73. Zero
                ' while the size is unknown.
                Return If(_CurrentFileSize > 0, CInt(_CurrentFileProgress * 100 \ _CurrentFileSize), 0)
            End Get
        End Property

        ''' <summary>The total percentage, rounded to that many decimals.</summary>
        Default Public ReadOnly Property TotalPercentage(ByVal decimals As Integer) As Double
            Get
                ' Example: 1,536 of 4,096 bytes with decimals 1 gives 37.5. Zero when
                ' SupportsProgress is off, since no sizes pass then runs and TotalSize stays 0.
                Return If(_TotalSize > 0, Math.Round(_TotalProgress * 100.0 / _TotalSize, decimals), 0)
            End Get
        End Property

        ''' <summary>
        ''' Divides by 1024 until the value is below 1024 or the unit is TiB, then shows exactly
        ''' that many decimals: 1536 with 2 gives 1.50 KiB, with the current culture's decimal
        ''' separator. Negative sizes scale by their magnitude.
        ''' </summary>
        Public Shared Function FormatSizeBinary(ByVal size As Long, ByVal decimals As Integer) As String
            Dim units() As String = {"B", "KiB", "MiB", "GiB", "TiB"}
            Dim value As Double = size
            Dim unit As Integer = 0
            While Math.Abs(value) >= 1024 And unit < units.Length - 1
                value /= 1024
                unit += 1
            End While
            Return Math.Round(value, decimals).ToString("F" & decimals) & " " & units(unit)
        End Function

        ''' <summary>
        ''' Ignored while busy. The flags are reset before the worker exists, so it never sees a
        ''' pause or cancel left over from the previous run.
        ''' </summary>
        Public Sub Start()
            If _busy Then Exit Sub
            _busy = True : _paused = False : _cancel = False
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
            ' A background thread does not keep the process alive, so closing the program
            ' mid-download ends it without the cleanup at the end of Work.
            Dim worker As New Thread(AddressOf Work) With {.IsBackground = True}
            worker.Start()
        End Sub

        ''' <summary>
        ''' The worker checks the flag only between 8 KiB reads, so a read already in progress still
        ''' finishes; it then sleeps in 50 ms steps until Resume or Stop.
        ''' </summary>
        Public Sub Pause()
            If Not CanPause Then Exit Sub
            _paused = True
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub [Resume]()
            If Not CanResume Then Exit Sub
            _paused = False
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' A second Stop while a cancel is pending does nothing. Work sees the flag before the next
        ''' file and before each read, even while paused; Canceled follows later through Raise.
        ''' </summary>
        Public Sub [Stop]()
            If Not _busy Or _cancel Then Exit Sub
            _cancel = True
            RaiseEvent CancelRequested(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Send blocks the worker until the handler returns, so the properties a handler reads
        ''' cannot change under it.
        ''' </summary>
        Private Sub Raise(ByVal action As Action)
            _context.Send(Sub(state) action(), Nothing)
        End Sub

        Private Sub Work()
            Dim written As New List(Of String)
            Try
                ' Totals restart at zero on each Start; CurrentFile keeps the last run's value
                ' until the first file begins.
                _TotalProgress = 0 : _TotalSize = 0
                ' The first pass requests each file only to read its length. A length of -1
                ' (unknown) is clamped to 0 so it adds nothing, and a failed request here lands in
                ' the catch and cancels before anything is written.
                If SupportsProgress Then
                    Raise(Sub() RaiseEvent CalculationFileSizesStarted(Me, EventArgs.Empty))
                    For i As Integer = 0 To Files.Count - 1
                        ' 1-based, so the handler receives 1 to Files.Count.
                        Dim number As Integer = i + 1
                        Raise(Sub() RaiseEvent CalculatingFileSize(Me, number))
                        Using response = WebRequest.Create(Files(i).Path).GetResponse()
                            _TotalSize += Math.Max(0, response.ContentLength)
                        End Using
                    Next
                End If
                For Each file In Files
                    If _cancel Then Exit For
                    _CurrentFile = file : _CurrentFileProgress = 0 : _CurrentFileSize = 0 : _DownloadSpeed = 0
                    Raise(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                    Using response = WebRequest.Create(file.Path).GetResponse(), input = response.GetResponseStream()
                        _CurrentFileSize = Math.Max(0, response.ContentLength)
                        Raise(Sub() RaiseEvent FileDownloadStarted(Me, EventArgs.Empty))
                        Dim target As String = Path.Combine(LocalDirectory, file.Name)
                        ' Recorded before the file is created, so a partial file is also deleted
                        ' after a cancel.
                        written.Add(target)
                        Using output = IO.File.Create(target)
                            Dim buffer(8191) As Byte
                            Dim clock = Diagnostics.Stopwatch.StartNew()
                            ' Starting at -1000 makes the first chunk report at once, since the
                            ' elapsed time minus -1000 is at least 100.
                            Dim lastReport As Long = -1000
                            Do
                                While _paused And Not _cancel
                                    Thread.Sleep(50)
                                End While
                                If _cancel Then Exit Do
                                Dim read As Integer = input.Read(buffer, 0, buffer.Length)
                                If read = 0 Then Exit Do
                                output.Write(buffer, 0, read)
                                _CurrentFileProgress += read : _TotalProgress += read
                                ' This is the average over the whole file, not over the last
                                ' chunk: 2,000,000 bytes after 4 s gives 500,000. The 0.001 s
                                ' floor avoids dividing by zero on the first read.
                                _DownloadSpeed = CLng(_CurrentFileProgress / Math.Max(0.001, clock.Elapsed.TotalSeconds))
                                ' Limits ProgressChanged to one every 100 ms, because each Raise
                                ' stops the worker until the form has handled it.
                                If clock.ElapsedMilliseconds - lastReport >= 100 Then
                                    lastReport = clock.ElapsedMilliseconds
                                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                                End If
                            Loop
                        End Using
                    End Using
                    ' Sent once per file after its streams close, so the last bytes show even
                    ' inside the 100 ms window, and also after a cancel has stopped the loop.
                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                Next
            Catch ex As Exception
                ' a file that cannot be had ends the downloads as a cancel does
                _cancel = True
            End Try
            ' Copied before the cleanup, and the deletion below does not change which final event
            ' is raised.
            Dim canceled As Boolean = _cancel
            ' Deletes every file written in this run, finished ones included, not only the one
            ' that was cut off.
            If canceled And DeleteCompletedFilesAfterCancel Then
                Raise(Sub() RaiseEvent DeletingFilesAfterCancel(Me, EventArgs.Empty))
                For Each target In written
                    If IO.File.Exists(target) Then IO.File.Delete(target)
                Next
            End If
            ' Cleared before StateChanged, so handlers already see CanStart true and CanStop
            ' false.
            _busy = False : _paused = False
            Raise(Sub() RaiseEvent StateChanged(Me, EventArgs.Empty))
            If canceled Then
                Raise(Sub() RaiseEvent Canceled(Me, EventArgs.Empty))
            Else
                Raise(Sub() RaiseEvent Completed(Me, EventArgs.Empty))
            End If
        End Sub

    End Class

End Namespace
