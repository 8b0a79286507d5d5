' Stands in for the Symbol (Motorola) handheld SDK: the result codes, the barcode reader that the
' program's Scanning module wraps and its ReaderData, the audio controllers and device chooser that
' clsScanner.myMOTOBeep uses, and TerminalInfo for the serial number frmLogin reads. Only the
' members the program calls.
Imports DeviceStubs

Namespace Symbol

    ''' <summary>How a call or a read ended.</summary>
    Public Enum Results As Integer
        SUCCESS = 0
        ''' <summary>A general failure.</summary>
        FAILURE = -1
        ''' <summary>&amp;HA0000023: the read cannot be done with the reader's settings.</summary>
        E_SCN_READINCOMPATIBLE = -1610612701
    End Enum

End Namespace

Namespace Symbol.Barcode

    ''' <summary>One completed read.</summary>
    Public Class ReaderData

        Private ReadOnly m_result As Results
        Private ReadOnly m_text As String

        Friend Sub New(ByVal result As Results, ByVal text As String)
            m_result = result
            m_text = text
        End Sub

        Public ReadOnly Property Result As Results
            Get
                Return m_result
            End Get
        End Property

        ''' <summary>The text of the barcode.</summary>
        Public ReadOnly Property Text As String
            Get
                Return m_text
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The barcode reader. Read posts one read (posting again while one is pending changes
    ''' nothing); the next line appended to the scan feed while it is the newest reader completes
    ''' it, and ReadNotify brings its ReaderData on the UI thread. CancelRead withdraws the posted
    ''' read.
    ''' </summary>
    Public Class Reader
        Implements IDisposable, IScanSink

        Public Event ReadNotify(ByVal sender As Object, ByVal data As ReaderData)

        Public Sub New()
        End Sub

        Public Sub Read()
            ScanFeed.Start(Me)
        End Sub

        Public Sub CancelRead()
            ScanFeed.Stop(Me)
        End Sub

        Private Sub Deliver(ByVal text As String) Implements IScanSink.Deliver
            ' A read completes once; the next needs Read again.
            ScanFeed.Stop(Me)
            RaiseEvent ReadNotify(Me, New ReaderData(Results.SUCCESS, text))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ScanFeed.Stop(Me)
        End Sub

    End Class

End Namespace

Namespace Symbol.Audio

    Public Enum AudioType
        ''' <summary>A beeper.</summary>
        Standard
        ''' <summary>Beeps played as sounds through a speaker.</summary>
        Simulated
    End Enum

    ''' <summary>An audio device of the handheld. This one has a beeper.</summary>
    Public Class Device

        Private ReadOnly m_type As AudioType

        Friend Sub New(ByVal type As AudioType)
            m_type = type
        End Sub

        Public Shared ReadOnly Property AvailableDevices As Device()
            Get
                Return New Device() {New Device(AudioType.Standard)}
            End Get
        End Property

        Public ReadOnly Property AudioType As AudioType
            Get
                Return m_type
            End Get
        End Property

    End Class

    ''' <summary>Plays beeps on a device: each prints one line "BEEP MOTOROLA:&lt;type&gt; &lt;frequency&gt; &lt;duration&gt;".</summary>
    Public MustInherit Class Controller

        ''' <summary>Caption for choosing an audio device.</summary>
        Public Const Title As String = "Audio"

        Private ReadOnly m_device As Device
        Private m_volume As Integer

        Protected Sub New(ByVal device As Device)
            If device Is Nothing Then Throw New ArgumentNullException("device")
            m_device = device
        End Sub

        ''' <summary>Number of beeper volume steps, 0 (quietest) to BeeperVolumeLevels - 1.</summary>
        Public ReadOnly Property BeeperVolumeLevels As Integer
            Get
                Return 4
            End Get
        End Property

        Public Property BeeperVolume As Integer
            Get
                Return m_volume
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= BeeperVolumeLevels Then Throw New ArgumentOutOfRangeException("value")
                m_volume = value
            End Set
        End Property

        ''' <summary>Beeps at the frequency (hertz) for the duration (milliseconds).</summary>
        Public Sub PlayAudio(ByVal frequency As Integer, ByVal duration As Integer)
            DeviceSettings.Beep("MOTOROLA:" & m_device.AudioType.ToString(), frequency, duration)
        End Sub

    End Class

    Public Class StandardAudio
        Inherits Controller

        Public Sub New(ByVal device As Device)
            MyBase.New(device)
        End Sub

    End Class

    Public Class SimulatedAudio
        Inherits Controller

        Public Sub New(ByVal device As Device)
            MyBase.New(device)
        End Sub

    End Class

End Namespace

Namespace Symbol.ResourceCoordination

    ''' <summary>Facts about the handheld.</summary>
    Public Class TerminalInfo

        Public Sub New()
        End Sub

        ''' <summary>The electronic serial number (setting ALDADOR_SERIAL).</summary>
        Public ReadOnly Property ESN As String
            Get
                Return DeviceSettings.SerialNumber()
            End Get
        End Property

        Public ReadOnly Property ConfigData As ConfigData
            Get
                Return New ConfigData()
            End Get
        End Property

    End Class

    ''' <summary>The handheld's configuration.</summary>
    Public Class ConfigData

        Friend Sub New()
        End Sub

        ''' <summary>1 while another program holds the audio device; no other program does here.</summary>
        Public ReadOnly Property AUDIO As Integer
            Get
                Return 0
            End Get
        End Property

    End Class

End Namespace

Namespace Symbol.StandardForms

    Public NotInheritable Class SelectDevice

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Lets the user choose one of the devices; Nothing when there is none. The handheld this
        ''' library stands for has one device of each kind, so there is nothing to ask.
        ''' </summary>
        Public Shared Function [Select](ByVal title As String, ByVal devices As Object()) As Object
            If devices Is Nothing OrElse devices.Length = 0 Then Return Nothing
            Return devices(0)
        End Function

    End Class

End Namespace

Namespace Symbol.Exceptions

    ' The program's files import this namespace and use none of its types; this keeps the
    ' namespace present.
    Friend NotInheritable Class NamespacePresent
    End Class

End Namespace
