Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms the way a user does: on one UI thread, against the web-service
''' stand-in started in-process, with message boxes and modal dialogs answered by the test.
''' </summary>
Public Module TestHost

    ''' <summary>A free port of this machine for the stand-in service.</summary>
    Public ReadOnly ServicePort As Integer = FreePort()
    ''' <summary>Texts of the message boxes shown since the last Reset, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Answers for the next message boxes; without one, Yes or OK is pressed.</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>Each modal form is offered to these until one returns True (it closed it).</summary>
    Public ReadOnly DialogHandlers As New List(Of Func(Of Form, Boolean))

    Private ReadOnly queue As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private uiThread As Thread
    Private watcher As System.Windows.Forms.Timer
    Private host As ReusablesService.ServiceHost

    Public ReadOnly Property Service As ReusablesService.ServiceHost
        Get
            If host Is Nothing Then host = ReusablesService.ServiceHost.Start(ServicePort)
            Return host
        End Get
    End Property

    Private Function FreePort() As Integer
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
    End Function

    Public ReadOnly Property ScanFeed As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "scanfeed.txt")
        End Get
    End Property

    ''' <summary>Runs the action on the UI thread and rethrows what it threw.</summary>
    Public Sub OnUi(action As Action)
        SyncLock queue
            If uiThread Is Nothing Then
                Environment.SetEnvironmentVariable("ALDADOR_SCAN_FEED", ScanFeed)
                Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
                uiThread = New Thread(AddressOf UiLoop) With {.IsBackground = True}
                uiThread.SetApartmentState(ApartmentState.STA)
                uiThread.Start()
            End If
        End SyncLock
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim()
            queue.Add(Sub()
                          Try
                              action()
                          Catch ex As Exception
                              err = ex
                          Finally
                              done.Set()
                          End Try
                      End Sub)
            done.Wait()
        End Using
        If err IsNot Nothing Then Throw New Exception(err.GetType().Name & ": " & err.Message, err)
    End Sub

    Private Sub UiLoop()
        watcher = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watcher.Tick, AddressOf AnswerDialogs
        watcher.Start()
        For Each a In queue.GetConsumingEnumerable()
            a()
        Next
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                If f.DialogResult <> DialogResult.None Then Continue For
                Dim text As String = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                Messages.Add(text)
                Dim buttons = CType(f.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), MessageBoxButtons)
                If Answers.Count > 0 Then
                    f.DialogResult = Answers.Dequeue()
                ElseIf buttons = MessageBoxButtons.YesNo Or buttons = MessageBoxButtons.YesNoCancel Then
                    f.DialogResult = DialogResult.Yes
                ElseIf buttons = MessageBoxButtons.RetryCancel Then
                    f.DialogResult = DialogResult.Cancel
                Else
                    f.DialogResult = DialogResult.OK
                End If
            ElseIf f.Modal Then
                For Each handler In DialogHandlers.ToList()
                    If handler(f) Then Exit For
                Next
            End If
        Next
    End Sub

    ''' <summary>Lets the UI thread handle its messages (scans, timers) for a while.</summary>
    Public Sub Pump(Optional ms As Integer = 300)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>
    ''' Taps a tile (a PictureBox) as the user does; a tile covered by its "Disabled" picture
    ''' cannot be tapped, since the tap lands on the cover.
    ''' </summary>
    Public Sub Tap(tile As Control)
        If tile.Name.EndsWith("Enabled") Then
            Assert.False(tile.Parent.Controls.Find(tile.Name.Replace("Enabled", "Disabled"), False)(0).Visible, tile.Name & " is covered")
        End If
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(tile, {EventArgs.Empty})
        Pump(100)
    End Sub

    ''' <summary>Sets the workbook's Offline Mode through its menu item, as the user does.</summary>
    Public Sub SetOffline(offline As Boolean)
        Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
        If wb.miOfflineMode.Checked <> offline Then wb.miOfflineMode.PerformClick()
        Pump(100)
    End Sub

    ''' <summary>Presses a key on the control through the message loop, as the keyboard does.</summary>
    Public Sub Press(c As Control, key As Keys)
        Dim ui As Assembly = GetType(Form).Assembly
        Dim msg As Type = ui.GetType("System.Windows.Forms.Msg")
        Dim post As MethodInfo = ui.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {GetType(IntPtr), msg, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(msg, &H100), New IntPtr(key), IntPtr.Zero})
        post.Invoke(Nothing, {c.Handle, [Enum].ToObject(msg, &H101), New IntPtr(key), IntPtr.Zero})
        Pump(300)
    End Sub

    ''' <summary>Picks the row of a bound combo box whose first column is the id.</summary>
    Public Sub Pick(cb As ComboBox, id As Long)
        For i As Integer = 0 To cb.Items.Count - 1
            If CLng(CType(cb.Items(i), DataRowView)(0)) = id Then
                cb.SelectedIndex = i
                Pump(100)
                Return
            End If
        Next
        Throw New ArgumentException("No row " & id & " in " & cb.Name)
    End Sub

    ''' <summary>Feeds a barcode to the scanner stand-in and lets the form handle it.</summary>
    Public Sub Scan(barcode As String)
        File.AppendAllText(ScanFeed, barcode & vbLf)
        Pump(600)
    End Sub

    ''' <summary>Closes every open form and clears the answers, logs and offline state.</summary>
    Public Sub Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Messages.Clear()
        Answers.Clear()
        DialogHandlers.Clear()
        m_bWorkOffline = False
        For Each f In Directory.GetFiles(".", "*WAVEReusables_*log*.txt")
            File.Delete(f)
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as Sub Main does, with the device family and the proxy setting that
    ''' the start command writes, and logs in through the login screen. Returns the login form;
    ''' the workbook it opened is OpenForm(Of frmWorkbook)().
    ''' </summary>
    Public Function Login(Optional user As String = "demo", Optional password As String = "demo", Optional accessID As String = "DEMO", Optional oem As String = "HONEYWELL", Optional model As String = "") As frmLogin
        Dim proxy = Service
        Reset()
        Environment.SetEnvironmentVariable("ALDADOR_OEM", oem)
        Environment.SetEnvironmentVariable("ALDADOR_MODEL", model)
        ' The program checks the config file under its literal name (backslash included), but
        ' XmlDocument.Load reads it through a URI, where the backslash separates a folder: the
        ' literal name links to the file in the folder, as the start command lays it out.
        Dim folder As String = DeviceFolder(oem)
        Dim config As String = folder & "/WAVEReusables_appconfig.xml"
        Directory.CreateDirectory(folder)
        File.Delete(folder & "\WAVEReusables_appconfig.xml")
        Process.Start("ln", "-s """ & Path.GetFullPath(config) & """ """ & folder & "\WAVEReusables_appconfig.xml""").WaitForExit()
        File.WriteAllText(config,
            "<Configuration><Section Name=""Database"">" &
            "<Key Name=""AccessID"" Value=""""/><Key Name=""UseProxy"" Value=""True""/>" &
            "<Key Name=""ProxyURL"" Value=""http://127.0.0.1:" & ServicePort & """/>" &
            "<Key Name=""BeepVolume"" Value=""3""/><Key Name=""BeepFrequency"" Value=""1500""/><Key Name=""BeepDuration"" Value=""500""/>" &
            "</Section></Configuration>")
        Dim form As New frmLogin
        form.Show()
        Pump(100)
        form.txtAccessID.Text = accessID
        form.txtUsername.Text = user
        form.txtPassword.Text = password
        form.btnLogin.PerformClick()
        Pump(200)
        Return form
    End Function

    ''' <summary>The device folder that frmLogin_Load names for the family.</summary>
    Public Function DeviceFolder(oem As String) As String
        Select Case UCase(oem)
            Case "HONEYWELL", "HHP" : Return "ipsm"
            Case "MICROSOFT DEVICEEMULATOR" : Return "Temp"
            Case "SYMBOL MC9090G", "MOTOROLA MC9190G", "MOTOROLA MC95", "MOTOROLA MC92N0G" : Return "Application"
            Case Else : Return "Flash File Store"
        End Select
    End Function

    ''' <summary>The open form of the given type, Nothing when there is none.</summary>
    Public Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>Rows of the stand-in service's table that match a filter (DataTable.Select).</summary>
    Public Function Rows(table As String, filter As String) As DataRow()
        Return Service.Data.Tables(table).Select(filter)
    End Function

End Module
