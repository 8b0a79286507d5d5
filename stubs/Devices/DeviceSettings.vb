' Support for the device stand-ins in this library (stands in for no SDK of its own): reads the
' ALDADOR_* settings that give this machine its handheld identity and prints the beeps.
Imports System.IO

Namespace DeviceStubs

    Friend Module DeviceSettings

        ''' <summary>The environment variable's value, or the fallback when it is unset or empty.</summary>
        Friend Function Setting(ByVal name As String, ByVal fallback As String) As String
            Dim value As String = Environment.GetEnvironmentVariable(name)
            If String.IsNullOrEmpty(value) Then Return fallback
            Return value
        End Function

        ''' <summary>The environment variable as a whole number, or the fallback when it is unset or not a number.</summary>
        Friend Function IntSetting(ByVal name As String, ByVal fallback As Integer) As Integer
            Dim value As Integer
            If Integer.TryParse(Setting(name, ""), value) Then Return value
            Return fallback
        End Function

        ''' <summary>
        ''' The device serial number: ALDADOR_SERIAL, else the first 11 characters of this machine's
        ''' /etc/machine-id in upper case, else the machine name (libitc50 uses the same rule).
        ''' </summary>
        Friend Function SerialNumber() As String
            Dim serial As String = Setting("ALDADOR_SERIAL", "")
            If serial <> "" Then Return serial
            Try
                Dim id As String = File.ReadAllText("/etc/machine-id").Trim()
                If id.Length >= 11 Then Return id.Substring(0, 11).ToUpperInvariant()
            Catch ex As IOException
            Catch ex As UnauthorizedAccessException
            End Try
            Return Environment.MachineName.ToUpperInvariant()
        End Function

        ''' <summary>Plays a beep or tone: one line on the program's output.</summary>
        Friend Sub Beep(ByVal kind As String, ByVal frequency As Integer, ByVal duration As Integer)
            Console.WriteLine("BEEP " & kind & " " & frequency.ToString() & " " & duration.ToString())
        End Sub

    End Module

End Namespace
