' Stands in for Microsoft.WindowsMobile.Status, the Windows Mobile system-state notifications that
' frmLogin reads to decide whether it is online: property 120 (network connection) and property 3
' (cradle). Their values come from the settings ALDADOR_NETWORK (default 1, connected) and
' ALDADOR_CRADLE (default 0). Only the members the program calls.
Imports System.Windows.Forms
Imports DeviceStubs

Namespace Microsoft.WindowsMobile.Status

    ''' <summary>The system properties; the program names them by number.</summary>
    Public Enum SystemProperty
        ''' <summary>1 or more while a network connection is up (setting ALDADOR_NETWORK).</summary>
        NetworkConnection = 120
        ''' <summary>1 while the device sits in its cradle (setting ALDADOR_CRADLE).</summary>
        Cradle = 3
    End Enum

    Public Class ChangeEventArgs
        Inherits EventArgs

        Friend Sub New()
        End Sub

    End Class

    Public Delegate Sub ChangeEventHandler(ByVal sender As Object, ByVal args As ChangeEventArgs)

    ''' <summary>
    ''' Watches one system property: Changed comes on the UI thread when its value differs from
    ''' the one seen before (checked every half second).
    ''' </summary>
    Public Class SystemState

        Private ReadOnly m_property As SystemProperty
        Private m_value As Object
        Private ReadOnly m_timer As Timer

        Public Event Changed As ChangeEventHandler

        Public Sub New(ByVal [property] As SystemProperty)
            m_property = [property]
            m_value = GetValue([property])
            m_timer = New Timer With {.Interval = 500}
            AddHandler m_timer.Tick, AddressOf Poll
            m_timer.Start()
        End Sub

        Private Sub Poll(ByVal sender As Object, ByVal e As EventArgs)
            Dim value As Object = GetValue(m_property)
            If Object.Equals(value, m_value) Then Return
            m_value = value
            RaiseEvent Changed(Me, New ChangeEventArgs())
        End Sub

        ''' <summary>The property's current value (an Integer), Nothing for a property this handheld lacks.</summary>
        Public Shared Function GetValue(ByVal [property] As SystemProperty) As Object
            Select Case [property]
                Case SystemProperty.NetworkConnection
                    Return IntSetting("ALDADOR_NETWORK", 1)
                Case SystemProperty.Cradle
                    Return IntSetting("ALDADOR_CRADLE", 0)
                Case Else
                    Return Nothing
            End Select
        End Function

    End Class

End Namespace
