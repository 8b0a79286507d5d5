' Wraps a HandHeldProducts barcode decoder and plays audible feedback on several handheld device
' families. TurnOnScanner creates and configures the decoder in the WithEvents field, which
' connects MyHHP_DecodeEvent, so each decoded message is re-raised as the Scan event.
' TurnOffScanner disposes that decoder, so it only makes sense after TurnOnScanner has succeeded.
' The three shared beep routines each map the codes 0 to 3 onto one vendor's audio API: Helper,
' Intermec Tone, or Symbol audio. Errors are shown in message boxes rather than thrown to callers.
Imports HandHeldProducts.Embedded
Imports System.Runtime.InteropServices
Imports Symbol.ResourceCoordination
Imports Symbol.Audio
Imports Symbol.StandardForms
Imports Microsoft.WindowsCE.Forms
Imports Intermec.Device.Audio


Public Class clsScanner

    ''' <summary>
    ''' Stays Nothing until TurnOnScanner assigns it, and that assignment attaches MyHHP_DecodeEvent
    ''' to the new decoder.
    ''' </summary>
    Public WithEvents MyHHP As Decoding.DecodeComponent = Nothing
    ''' <summary>
    ''' Subscribers receive the decoded barcode text exactly as the decoder reported it.
    ''' </summary>
    Public Event Scan(ByVal strScanData As String)

    ''' <summary>
    ''' Returns True only if construction and every configuration call finish; otherwise the
    ''' exception is shown and False is returned, so the decoder may be only partly configured.
    ''' </summary>
    Function TurnOnScanner() As Boolean
        Try
            Dim components As New System.ComponentModel.Container

            ' The container is local and is passed only to the decoder's constructor.
            MyHHP = New Decoding.DecodeComponent(components)

            ''HHP Scanner Properties


            MyHHP.AimerDelay = 0
            MyHHP.DecodeMode = Decoding.DecodeAssembly.DecodeModes.Single
            MyHHP.ScanKey = Decoding.DecodeComponent.ScanKeys.Key2
            MyHHP.ScanKeyOperation = Decoding.DecodeComponent.ScanKeyOptions.Toggle
            MyHHP.ScanningLightsMode = Decoding.DecodeAssembly.ScanningLightsModes.Barcode

            'only the symbologies we expect to use are enabled
            MyHHP.EnableSymbology(Decoding.SymbologyConfigurator.Symbologies.All, False)
            ' All symbologies are turned off first, so only the three enabled here stay active;
            ' disabling All after these calls would switch them off again.
            MyHHP.EnableSymbology(Decoding.SymbologyConfigurator.Symbologies.Code39, True)
            MyHHP.EnableSymbology(Decoding.SymbologyConfigurator.Symbologies.Interleaved2of5, True)
            MyHHP.EnableSymbology(Decoding.SymbologyConfigurator.Symbologies.Code128GS1, True)
            TurnOnScanner = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TurnOnScanner")
            TurnOnScanner = False
        End Try

    End Function

    Sub TurnOffScanner()
        Try
            ' The field is not set back to Nothing afterwards. If TurnOnScanner never ran, this
            ' throws, and the error appears in a message box.
            MyHHP.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TurnOffScanner")
        End Try


    End Sub

    Public Sub InitializeNotifyObjects()

    End Sub

    ''' <summary>
    ''' Each code plays three tones in sequence through Helper, and any other code plays nothing.
    ''' Type 1 plays 250, 500 and then 550 for 500 ms each, so the pitch rises; type 2 plays 500 and
    ''' then 250 twice, so it falls.
    ''' </summary>
    Public Shared Sub myBeep(ByVal intBeepType As Integer)
        ' 0 = good beep
        ' 1 = warning beep
        ' 2 = bad beep
        ' 3 = VERY bad beep
        Try

            Select Case intBeepType
                Case 0      ' good
                    ' Type 0 repeats the same short 100 ms tone three times.
                    Helper.PlayGoodSound(1500, 100)                          ' regular beep. Options: Sound , Duration

                    Helper.PlayGoodSound(1500, 100)                          ' regular beep. Options: Sound , Duration

                    Helper.PlayGoodSound(1500, 100)                          ' regular beep. Options: Sound , Duration
                Case 1      ' warning
                    Helper.PlayGoodSound(250, 500)                           ' failure beep

                    Helper.PlayGoodSound(500, 500)                           ' failure beep

                    Helper.PlayGoodSound(550, 500)                           ' failure beep
                Case 2      ' bad beep 
                    Helper.PlayGoodSound(500, 500)                           ' failure beep

                    Helper.PlayGoodSound(250, 500)                           ' failure beep

                    Helper.PlayGoodSound(250, 500)                           ' failure beep
                Case 3      ' bad beep
                    ' Type 3 uses the longest tones: three 1250 ms beeps at the same frequency.
                    Helper.PlayGoodSound(2670, 1250)                         ' failure beep
                    Helper.PlayGoodSound(2670, 1250)                         ' failure beep
                    Helper.PlayGoodSound(2670, 1250)                         ' failure beep
            End Select

        Catch ex As Exception
            MessageBox.Show(ex.Message, "myBeep")
        End Try
    End Sub

    Public Shared Sub myINTBeep(ByVal intBeepType As Integer)
        ' 0 = good beep
        ' 1 = warning beep
        ' 2 = bad beep
        ' 3 = VERY bad beep
        Try
            ' Intermec
            Dim ITone As New Tone
            ' Only codes 0 to 2 are handled here, so type 3 or any other value is silent.
            Select Case intBeepType
                Case 0      ' good beep
                    ITone.Play(2, 1000)
                Case 1      ' warning beep
                    ITone.Play(3, 1500)
                Case 2      ' bad beep
                    ITone.Play(4, 2000)
            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message, "myBeep")
        End Try
    End Sub

    ''' <summary>
    ''' Plays the tone through a Symbol audio controller that is built from a device the user picks.
    ''' It stops with a message if no device is picked, if the audio type is not recognized, or if
    ''' the terminal reports the audio device as in use.
    ''' </summary>
    Public Shared Sub myMOTOBeep(ByVal intBeepType As Integer)
        ' 0 = good beep
        ' 1 = warning beep
        ' 2 = bad beep
        ' 3 = VERY bad beep
        '---------------------------------
        'Good Scan Beep(good beep)
        '-----------------------------------
        Const nFreq As Integer = 1500 '(frequency in hertz, 37..32767)
        Const nDuration As Integer = 1250 '(millisecond 0..65535)
        '-----------------------------------
        'Scan Errors(bad beep)
        '-----------------------------------
        Const nFreq1 As Integer = 2670 '=2670(2.67K)(frequency in hertz, 37..32767)
        Const nDuration1 As Integer = 500 '(millisecond 0..65535)

        ' Motorola
        Try
            Dim MyController As Controller
            ' The selection dialog returns Nothing when no device is chosen, and the routine then
            ' exits.
            Dim MyDevice As Device = CType(SelectDevice.Select(Controller.Title, Device.AvailableDevices), Device)

            If MyDevice Is Nothing Then
                MessageBox.Show("No Device Selected", "WAVE reusables")
                Exit Sub
            End If


            MyController = Nothing
            Select Case MyDevice.AudioType

                Case AudioType.Standard
                    MyController = New StandardAudio(MyDevice)
                Case AudioType.Simulated
                    MyController = New SimulatedAudio(MyDevice)
                Case Else
                    MessageBox.Show("Unknown Device Type", "WAVE reusables")
                    Exit Sub
            End Select

            Dim myAudioTInfo As TerminalInfo = Nothing

            myAudioTInfo = New TerminalInfo

            ' ConfigData is checked for Nothing before AUDIO is read, which avoids a null
            ' reference.
            If Not myAudioTInfo.ConfigData Is Nothing AndAlso myAudioTInfo.ConfigData.AUDIO = 1 Then
                MessageBox.Show("The audio device is being used", "WAVE reusables")
                Exit Sub
            End If

            ' A controller that reports zero volume levels plays nothing for any beep type.
            If Convert.ToInt32(MyController.BeeperVolumeLevels) > 0 Then

                Dim myFreq As Integer = 1500
                Dim myDur As Integer = 2670

                ' Each case overwrites the default frequency and duration; a code outside 0 to 3
                ' plays nothing.
                Select Case intBeepType
                    Case 0      ' good
                        ' Types 0 to 2 set the beeper volume to the type number before playing,
                        ' while type 3 keeps the current volume. Type 0 plays 500 Hz for 500 ms.
                        MyController.BeeperVolume = 0
                        myFreq = 500
                        myDur = 500
                        MyController.PlayAudio(myFreq, myDur)
                        Exit Select
                    Case 1      ' warning
                        MyController.BeeperVolume = 1
                        myFreq = 500
                        myDur = 1000
                        MyController.PlayAudio(myFreq, myDur)
                        Exit Select
                    Case 2      ' bad beep 
                        MyController.BeeperVolume = 2
                        myFreq = 1000
                        myDur = 2670
                        MyController.PlayAudio(myFreq, myDur)
                        Exit Select
                    Case 3      ' bad beep
                        myFreq = 1250
                        myDur = 2670
                        MyController.PlayAudio(myFreq, myDur)
                        Exit Select
                End Select

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "myBeep")
        End Try

    End Sub
    Public Sub MyLight()

        Try

        Catch ex As Exception
            MessageBox.Show(ex.Message, "MyLight")
        End Try

    End Sub

    ''' <summary>
    ''' Runs on every decode and forwards the decoded text to Scan subscribers.
    ''' </summary>
    Private Sub MyHHP_DecodeEvent(ByVal sender As Object, _
        ByVal e As HandHeldProducts.Embedded.Decoding.DecodeAssembly.DecodeEventArgs) Handles MyHHP.DecodeEvent
        ' Raise a ScanEvent to move on
        RaiseEvent Scan(e.Message)
    End Sub

End Class
