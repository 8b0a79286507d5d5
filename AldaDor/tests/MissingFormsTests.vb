''' <summary>
''' The five forms the first commit opened without defining: each one through the screen that opens
''' it, against the service stand-in.
''' </summary>
Public Class MissingFormsTests

    ''' <summary>
    ''' Counts how many times the frmNB handler ran during the latest ReceiveNonSerialized call. It
    ''' is reset to 0 before each scan, and the cancel test reads it to show that the dialog did
    ''' appear.
    ''' </summary>
    Private Shared s_quantityAsked As Integer

    ''' <summary>
    ''' Receive from a location, scan a non-serialized label, type the quantity in frmNB and press
    ''' OK or Cancel. Returns how many transactions the service recorded for the label.
    ''' </summary>
    Private Shared Function ReceiveNonSerialized(barcode As String, qty As String, ok As Boolean) As Integer
        Login()
        OpenForm(Of frmWorkbook)().miReceiveFromLocation.PerformClick()
        Dim rcv As frmReceive = OpenForm(Of frmReceive)()
        ' Index 0 is the empty choice, which is refused with "Location field is required.", so
        ' index 1 is the first real location.
        rcv.cbLocations.SelectedIndex = 1
        ' The result is a difference, so rows left for the same label by earlier runs do not
        ' count. For example, 2 rows before and 3 after returns 1.
        Dim before As Integer = Rows("Transactions", "Barcode='" & barcode & "'").Length
        s_quantityAsked = 0
        ' The handler must be registered before Scan, because the dialog opens during the scan. It
        ' returns False for any other form so that form is left alone, and True once it has filled
        ' in and closed frmNB.
        DialogHandlers.Add(Function(f As Form)
                               Dim nb As frmNB = TryCast(f, frmNB)
                               If nb Is Nothing Then Return False
                               s_quantityAsked += 1
                               nb.TextBox1.Text = qty
                               If ok Then nb.btnOK.PerformClick() Else nb.btnCancel.PerformClick()
                               Return True
                           End Function)
        Scan(barcode)
        Return Rows("Transactions", "Barcode='" & barcode & "'").Length - before
    End Function

    <Fact>
    Public Sub ReceiveAsksTheQuantityOfANonSerializedLabel()
        OnUi(Sub()
                 ' Typing "7" should record exactly one transaction, carrying Quantity=7.
                 Assert.Equal(1, ReceiveNonSerialized("NSL0001", "7", True))
                 Assert.Single(Rows("Transactions", "Barcode='NSL0001' AND Quantity=7"))
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelInTheQuantityDialogSendsNothing()
        OnUi(Sub()
                 ' Cancel records nothing. The handler count of 1 shows the quantity was still
                 ' asked for, so the empty result comes from the Cancel press and not from a
                 ' missing prompt.
                 Assert.Equal(0, ReceiveNonSerialized("NSL0002", "5", False))
                 Assert.Equal(1, s_quantityAsked)
             End Sub)
    End Sub

    <Fact>
    Public Sub ViewImageShowsTheRTIPicture()
        OnUi(Sub()
                 Login()
                 Dim cs As New frmCheckStatus
                 cs.Show()
                 Pump(100)
                 Scan("RTI0001")
                 cs.miViewImage.PerformClick()
                 Pump(300)
                 ' frmImage is expected to be open after miViewImage, showing the picture for the
                 ' RTI0001 just scanned.
                 Dim img As frmImage = OpenForm(Of frmImage)()
                 Assert.NotNull(img.PictureBox1.Image)
             End Sub)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpFileAsText()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login()
                 ' The help page is copied from the src folder, three levels above the test
                 ' binaries, to m_strHelpFilePath so that frmHelp has a file to read. Overwrite is
                 ' True, so a copy left by an earlier run does not make Copy throw.
                 File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "src", "WAVEReusables_help.htm"), m_strHelpFilePath, True)
                 login.miSettings.PerformClick()
                 Dim text As String = OpenForm(Of frmHelp)().txtHelp.Text
                 Assert.Contains("Sound Check", text)
                 ' No "<" in the text means the HTML markup was stripped before display.
                 Assert.DoesNotContain("<", text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SoundCheckPlaysTheBeepsAndKeepsItsValues()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login()
                 login.miSound.PerformClick()
                 Dim snd As frmSound = OpenForm(Of frmSound)()
                 Dim out As New StringWriter()
                 Dim oldOut As TextWriter = Console.Out
                 ' The beeps are checked from console output, so Console.Out is redirected. The
                 ' Finally block restores it even if a click throws, so later tests keep the
                 ' normal console.
                 Console.SetOut(out)
                 Try
                     snd.btnGood.PerformClick()
                     snd.btnBad.PerformClick()
                     snd.nudFrequency.Value = 2000
                     snd.nudDuration.Value = 300
                     snd.btnTest.PerformClick()
                 Finally
                     Console.SetOut(oldOut)
                 End Try
                 ' Three tones each for good and bad, then the test tone with the values in the boxes.
                 Dim beeps As String() = out.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("BEEP HONEYWELL")).ToArray()
                 ' Good and bad give three tones each (6), and the test tone is the seventh. So
                 ' beeps(0) is the first good tone at the defaults 1500/100, and beeps(6) carries
                 ' the box values 2000/300.
                 Assert.Equal(7, beeps.Length)
                 Assert.Equal("BEEP HONEYWELL:Good 1500 100", beeps(0).Trim())
                 Assert.Equal("BEEP HONEYWELL:Good 2000 300", beeps(6).Trim())
                 snd.miSave.PerformClick()
                 ' A restart reads the saved values back.
                 m_lBeepFrequency = 1500
                 m_lBeepDuration = 500
                 ' Both globals were just set to values other than the saved ones. Reading 2000
                 ' and 300 after a new login form loads can therefore only come from what miSave
                 ' stored.
                 Dim again As New frmLogin
                 again.Show()
                 Pump(100)
                 Assert.Equal(2000, m_lBeepFrequency)
                 Assert.Equal(300, m_lBeepDuration)
             End Sub)
    End Sub

End Class
