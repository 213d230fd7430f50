' Stand-in for the outside downloader Bn.Classes.FileDownloader: a small working downloader that
' fetches each URL of Files into LocalDirectory on a worker thread, and raises its events on the
' thread that created it.
Imports System.Net
Imports System.Threading

Namespace Global.Bn.Classes

    Public Class FileDownloader
        Public Event StateChanged(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CalculationFileSizesStarted(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CalculatingFileSize(ByVal sender As Object, ByVal fileNumber As Integer)
        Public Event ProgressChanged(ByVal sender As Object, ByVal e As EventArgs)
        Public Event FileDownloadAttempting(ByVal sender As Object, ByVal e As EventArgs)
        Public Event FileDownloadStarted(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Completed(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CancelRequested(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DeletingFilesAfterCancel(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Canceled(ByVal sender As Object, ByVal e As EventArgs)

        Public Class FileInfo
            Public ReadOnly Property Path As String

            Public Sub New(ByVal path As String)
                Me.Path = path
            End Sub

            Public ReadOnly Property Name As String
                Get
                    Return Uri.UnescapeDataString(IO.Path.GetFileName(New Uri(Path).LocalPath))
                End Get
            End Property
        End Class

        Public ReadOnly Property Files As New List(Of FileInfo)
        Public Property LocalDirectory As String
        Public Property SupportsProgress As Boolean
        Public ReadOnly Property TotalSize As Long
        Public ReadOnly Property TotalProgress As Long
        Public ReadOnly Property IsBusy As Boolean
        Private ReadOnly context As SynchronizationContext = SynchronizationContext.Current
        Private ReadOnly running As New ManualResetEvent(True)
        Private cancel As Boolean

        Public Sub New(ByVal supportsProgress As Boolean)
            Me.SupportsProgress = supportsProgress
        End Sub

        Public ReadOnly Property CanStop As Boolean
            Get
                Return IsBusy AndAlso Not cancel
            End Get
        End Property

        ''' <summary>
        ''' The total progress in percent, rounded to the given decimals.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal decimals As Integer) As Double
            Get
                If TotalSize <= 0 Then Return 0
                Return Math.Round(TotalProgress * 100.0 / TotalSize, decimals)
            End Get
        End Property

        Public Shared Function FormatSizeBinary(ByVal size As Long, ByVal decimals As Integer) As String
            Dim units() As String = {"B", "KB", "MB", "GB", "TB"}
            Dim value As Double = size
            Dim unit As Integer = 0
            While value >= 1024 AndAlso unit < units.Length - 1
                value /= 1024
                unit += 1
            End While
            Return Math.Round(value, decimals).ToString() & " " & units(unit)
        End Function

        Private Sub Raise(ByVal raiser As Action)
            If context Is Nothing Then raiser() Else context.Post(Sub(state) raiser(), Nothing)
        End Sub

        Public Sub Start()
            If IsBusy Then Exit Sub
            _IsBusy = True
            cancel = False
            _TotalSize = 0
            _TotalProgress = 0
            running.Set()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            Dim worker As New Thread(AddressOf Download) With {.IsBackground = True}
            worker.Start(Files.ToList())
        End Sub

        Public Sub Pause()
            running.Reset()
        End Sub

        Public Sub [Resume]()
            running.Set()
        End Sub

        Public Sub [Stop]()
            If Not IsBusy Then Exit Sub
            cancel = True
            running.Set()
            RaiseEvent CancelRequested(Me, EventArgs.Empty)
        End Sub

        Private Sub Download(ByVal state As Object)
            Dim list As List(Of FileInfo) = CType(state, List(Of FileInfo))
            Dim written As New List(Of String)
            Try
                If SupportsProgress Then
                    Raise(Sub() RaiseEvent CalculationFileSizesStarted(Me, EventArgs.Empty))
                    For i As Integer = 0 To list.Count - 1
                        Dim n As Integer = i
                        Raise(Sub() RaiseEvent CalculatingFileSize(Me, n))
                        Dim head As WebRequest = WebRequest.Create(list(i).Path)
                        head.Method = "HEAD"
                        Using response As WebResponse = head.GetResponse()
                            _TotalSize += Math.Max(0, response.ContentLength)
                        End Using
                    Next
                End If
                Dim buffer(65535) As Byte
                For Each file As FileInfo In list
                    Raise(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                    Dim target As String = IO.Path.Combine(LocalDirectory, file.Name)
                    Using response As WebResponse = WebRequest.Create(file.Path).GetResponse(),
                          input As IO.Stream = response.GetResponseStream(),
                          output As New IO.FileStream(target, IO.FileMode.Create)
                        written.Add(target)
                        Raise(Sub() RaiseEvent FileDownloadStarted(Me, EventArgs.Empty))
                        Do
                            running.WaitOne()
                            If cancel Then Exit Do
                            Dim count As Integer = input.Read(buffer, 0, buffer.Length)
                            If count = 0 Then Exit Do
                            output.Write(buffer, 0, count)
                            _TotalProgress += count
                            Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                        Loop
                    End Using
                    If cancel Then Exit For
                Next
            Catch ex As Exception
                cancel = True
            End Try
            Raise(Sub() Finish(written))
        End Sub

        Private Sub Finish(ByVal written As List(Of String))
            _IsBusy = False
            If cancel Then
                RaiseEvent DeletingFilesAfterCancel(Me, EventArgs.Empty)
                For Each path As String In written
                    IO.File.Delete(path)
                Next
                RaiseEvent StateChanged(Me, EventArgs.Empty)
                RaiseEvent Canceled(Me, EventArgs.Empty)
            Else
                RaiseEvent StateChanged(Me, EventArgs.Empty)
                RaiseEvent Completed(Me, EventArgs.Empty)
            End If
        End Sub
    End Class

End Namespace
