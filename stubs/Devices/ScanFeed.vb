' Stands in for the scan engine that the Honeywell, Intermec and Symbol scanner SDKs share on a
' handheld: the trigger and the decoder. A read is a line appended to the feed file (setting
' ALDADOR_SCAN_FEED, default scanfeed.txt in the working folder); each SDK stand-in raises it
' through its own event.
Imports System.IO
Imports System.Text
Imports System.Windows.Forms

Namespace DeviceStubs

    ''' <summary>A reader that takes the reads of the feed while it is the one reading.</summary>
    Friend Interface IScanSink
        Sub Deliver(ByVal text As String)
    End Interface

    ''' <summary>
    ''' Polls the feed file on the UI thread (a Windows Forms timer, 100 ms) and hands each new
    ''' line to the reader that most recently started reading. A reader that starts begins at the
    ''' file's end, so only lines appended after it started count. A reader that stops and starts
    ''' again while it handles a read (as the forms do around a submit) keeps the lines already
    ''' read for the reader that is reading afterwards.
    ''' </summary>
    Friend NotInheritable Class ScanFeed

        Private Shared ReadOnly s_readers As New List(Of IScanSink)
        Private Shared ReadOnly s_pending As New Queue(Of String)
        Private Shared ReadOnly s_partial As New List(Of Byte)
        Private Shared s_position As Long
        Private Shared s_timer As Timer
        Private Shared s_timerThread As Integer
        Private Shared s_delivering As Boolean

        Private Sub New()
        End Sub

        ''' <summary>The feed file's full path.</summary>
        Friend Shared ReadOnly Property FeedPath As String
            Get
                Return Path.GetFullPath(Setting("ALDADOR_SCAN_FEED", "scanfeed.txt"))
            End Get
        End Property

        ''' <summary>Makes the reader the one that takes the next reads.</summary>
        Friend Shared Sub Start(ByVal reader As IScanSink)
            s_readers.Remove(reader)
            s_readers.Add(reader)
            If Not s_delivering Then
                s_position = FeedLength()
                s_partial.Clear()
                s_pending.Clear()
            End If
            EnsureTimer()
        End Sub

        ''' <summary>The reader takes no more reads; the one that started before it takes them again.</summary>
        Friend Shared Sub [Stop](ByVal reader As IScanSink)
            s_readers.Remove(reader)
            If s_readers.Count = 0 AndAlso Not s_delivering Then s_pending.Clear()
        End Sub

        ''' <summary>One timer, on the thread whose message loop runs the readers' forms.</summary>
        Private Shared Sub EnsureTimer()
            Dim thread As Integer = System.Threading.Thread.CurrentThread.ManagedThreadId
            If s_timer IsNot Nothing AndAlso s_timerThread = thread Then Return
            If s_timer IsNot Nothing Then s_timer.Dispose()
            s_timer = New Timer With {.Interval = 100}
            AddHandler s_timer.Tick, AddressOf Poll
            s_timerThread = thread
            s_timer.Start()
        End Sub

        Private Shared Function FeedLength() As Long
            Dim info As New FileInfo(FeedPath)
            If info.Exists Then Return info.Length
            Return 0
        End Function

        Private Shared Sub Poll(ByVal sender As Object, ByVal e As EventArgs)
            ' A handler showing a modal box runs a nested message loop; its ticks wait.
            If s_delivering OrElse s_readers.Count = 0 Then Return
            ReadNewLines()
            s_delivering = True
            Try
                While s_pending.Count > 0 AndAlso s_readers.Count > 0
                    s_readers(s_readers.Count - 1).Deliver(s_pending.Dequeue())
                End While
            Finally
                s_delivering = False
                If s_readers.Count = 0 Then s_pending.Clear()
            End Try
        End Sub

        ''' <summary>Queues each complete line appended since the last poll (CR LF or LF).</summary>
        Private Shared Sub ReadNewLines()
            Dim feed As String = FeedPath
            If Not File.Exists(feed) Then
                s_position = 0
                Return
            End If
            Using stream As New FileStream(feed, FileMode.Open, FileAccess.Read, FileShare.ReadWrite Or FileShare.Delete)
                If stream.Length < s_position Then
                    ' The file was cut short or replaced: read it again from its start.
                    s_position = 0
                    s_partial.Clear()
                End If
                If stream.Length = s_position Then Return
                stream.Position = s_position
                Dim buffer(CInt(stream.Length - s_position) - 1) As Byte
                Dim count As Integer = 0
                While count < buffer.Length
                    Dim n As Integer = stream.Read(buffer, count, buffer.Length - count)
                    If n = 0 Then Exit While
                    count += n
                End While
                s_position += count
                For i As Integer = 0 To count - 1
                    If buffer(i) = 10 Then
                        Dim line As String = Encoding.UTF8.GetString(s_partial.ToArray())
                        s_partial.Clear()
                        If line.EndsWith(vbCr, StringComparison.Ordinal) Then line = line.Substring(0, line.Length - 1)
                        s_pending.Enqueue(line)
                    Else
                        s_partial.Add(buffer(i))
                    End If
                Next
            End Using
        End Sub

    End Class

End Namespace
