' Stands in for the Honeywell (Hand Held Products) handheld SDK, HandHeldProducts.Embedded: the
' decoder component clsScanner drives, the beeper Helper.PlayGoodSound plays and the serial number
' frmLogin reads. Only the members the program calls.
Imports System.ComponentModel
Imports DeviceStubs

Namespace HandHeldProducts.Embedded.Decoding

    ''' <summary>
    ''' The barcode decoder. It reads from the moment it is created until it is disposed; each line
    ''' appended to the scan feed while it is the newest reader comes as one DecodeEvent on the UI
    ''' thread.
    ''' </summary>
    Public Class DecodeComponent
        Inherits Component
        Implements IScanSink

        Public Enum ScanKeys
            Key2
        End Enum

        Public Enum ScanKeyOptions
            Toggle
        End Enum

        Public Event DecodeEvent(ByVal sender As Object, ByVal e As DecodeAssembly.DecodeEventArgs)

        Public Property AimerDelay As Integer
        Public Property DecodeMode As DecodeAssembly.DecodeModes
        Public Property ScanKey As ScanKeys
        Public Property ScanKeyOperation As ScanKeyOptions
        Public Property ScanningLightsMode As DecodeAssembly.ScanningLightsModes

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            ScanFeed.Start(Me)
        End Sub

        ''' <summary>Does nothing: every scan-feed line is delivered, whatever its symbology.</summary>
        Public Sub EnableSymbology(ByVal symbology As SymbologyConfigurator.Symbologies, ByVal enable As Boolean)
        End Sub

        Private Sub Deliver(ByVal text As String) Implements IScanSink.Deliver
            RaiseEvent DecodeEvent(Me, New DecodeAssembly.DecodeEventArgs(text))
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            ScanFeed.Stop(Me)
            MyBase.Dispose(disposing)
        End Sub

    End Class

    Public NotInheritable Class DecodeAssembly

        Private Sub New()
        End Sub

        Public Enum DecodeModes
            [Single]
        End Enum

        Public Enum ScanningLightsModes
            Barcode
        End Enum

        ''' <summary>One decoded barcode.</summary>
        Public Class DecodeEventArgs
            Inherits EventArgs

            Private ReadOnly m_message As String

            Friend Sub New(ByVal message As String)
                m_message = message
            End Sub

            ''' <summary>The decoded text.</summary>
            Public ReadOnly Property Message As String
                Get
                    Return m_message
                End Get
            End Property
        End Class

    End Class

    Public NotInheritable Class SymbologyConfigurator

        Private Sub New()
        End Sub

        Public Enum Symbologies
            All
            Code39
            Interleaved2of5
            Code128GS1
        End Enum

    End Class

End Namespace

Namespace HandHeldProducts.Embedded.Hardware

    ''' <summary>The handheld's hardware; the program uses its beeper.</summary>
    Public Class DeviceHardwareAssembly

        Private ReadOnly m_sound As New Sound()

        Public ReadOnly Property Sound As Sound
            Get
                Return m_sound
            End Get
        End Property

    End Class

    ''' <summary>The beeper: Play prints one line "BEEP HONEYWELL:&lt;type&gt; &lt;frequency&gt; &lt;duration&gt;".</summary>
    Public Class Sound

        Public Enum SoundTypes
            Good
        End Enum

        Friend Sub New()
        End Sub

        ''' <summary>Length of the good-read beep in milliseconds.</summary>
        Public Property BeepSuccessDuration As Integer
        ''' <summary>Pitch of the good-read beep in hertz.</summary>
        Public Property BeepSuccessFrequency As Integer

        Public Sub Play(ByVal soundType As SoundTypes)
            DeviceSettings.Beep("HONEYWELL:" & soundType.ToString(), BeepSuccessFrequency, BeepSuccessDuration)
        End Sub

    End Class

End Namespace

Namespace HandHeldProducts.Embedded.Utility

    Public NotInheritable Class UtilMethods

        Private Sub New()
        End Sub

        ''' <summary>The device serial number (setting ALDADOR_SERIAL).</summary>
        Public Shared Function GetSerialNumber() As String
            Return DeviceSettings.SerialNumber()
        End Function

    End Class

End Namespace
