' Stands in for the Intermec handheld SDK: the barcode reader of Intermec.DataCollection that the
' forms read with, and the tone of Intermec.Device.Audio that clsScanner.myINTBeep plays. Only the
' members the program calls.
Imports DeviceStubs

Namespace Intermec.DataCollection

    ''' <summary>
    ''' The barcode reader. After ThreadedRead(True) it reads until ThreadedRead(False) or Dispose;
    ''' each line appended to the scan feed while it is the newest reader comes as one BarcodeRead
    ''' on the UI thread.
    ''' </summary>
    Public Class BarcodeReader
        Implements IDisposable, IScanSink

        Public Event BarcodeRead(ByVal sender As Object, ByVal bre As BarcodeReadEventArgs)

        Public Sub New()
        End Sub

        Public Sub ThreadedRead(ByVal enable As Boolean)
            If enable Then
                ScanFeed.Start(Me)
            Else
                ScanFeed.Stop(Me)
            End If
        End Sub

        Private Sub Deliver(ByVal text As String) Implements IScanSink.Deliver
            RaiseEvent BarcodeRead(Me, New BarcodeReadEventArgs(text))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ScanFeed.Stop(Me)
        End Sub

    End Class

    ''' <summary>One barcode read.</summary>
    Public Class BarcodeReadEventArgs
        Inherits EventArgs

        Private ReadOnly m_data As String

        Friend Sub New(ByVal data As String)
            m_data = data
        End Sub

        ''' <summary>The text of the barcode.</summary>
        Public ReadOnly Property strDataBuffer As String
            Get
                Return m_data
            End Get
        End Property

    End Class

End Namespace

Namespace Intermec.Device.Audio

    ''' <summary>The beeper: Play prints one line "BEEP INTERMEC:Tone &lt;first&gt; &lt;second&gt;".</summary>
    Public Class Tone

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Plays a tone. The program passes 2, 3 or 4 first and 1000, 1500 or 2000 second for its
        ''' good, warning and bad beeps; they are printed in that order, as the line's frequency and
        ''' duration.
        ''' </summary>
        Public Sub Play(ByVal frequency As Integer, ByVal duration As Integer)
            DeviceSettings.Beep("INTERMEC:Tone", frequency, duration)
        End Sub

    End Class

End Namespace
