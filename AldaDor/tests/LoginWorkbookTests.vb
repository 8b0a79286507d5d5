Imports System.Reflection

''' <summary>
''' The login screen (log in, its messages, languages, Internet Check, Exit) and the three
''' workbooks (tiles and menus by permission, Offline Mode and the upload, Change Login, Exit, More
''' and Back), run from the login as Sub Main starts it, against the service stand-in.
''' </summary>
Public Class LoginWorkbookTests

    ''' <summary>The tiles of a workbook page that the user can tap (Disabled twin hidden).</summary>
    Private Shared Function Tiles(page As Form) As String
        ' Lists the tiles the user can tap on one page. It keeps each picture box whose name ends
        ' in "Enabled" and whose "Disabled" twin is hidden, then drops the two-letter prefix and
        ' the suffix: "pbAuditEnabled", with "pbAuditDisabled" not visible, gives "Audit". The
        ' lookup reads only the page's own Controls collection. Every Enabled picture needs its
        ' twin there, because the indexer returns Nothing for an unknown name and reading Visible
        ' on Nothing throws.
        Dim open = page.Controls.OfType(Of PictureBox)().Where(Function(p) p.Name.EndsWith("Enabled") AndAlso
            Not page.Controls(p.Name.Replace("Enabled", "Disabled")).Visible).Select(Function(p) p.Name.Substring(2).Replace("Enabled", ""))
        ' Sorting before the join lets the assertions compare one fixed string whatever order the
        ' designer added the controls in. A page with no tappable tile gives "".
        Return String.Join(",", open.OrderBy(Function(n) n))
    End Function

    ''' <summary>The login screen as Sub Main opens it; its login click has no username, so it only says so.</summary>
    Private Shared Function LoginScreen() As frmLogin
        ' The login click on this screen fails on the empty username and stays on the login form.
        ' Tests that only need the menus start from a screen with nobody logged in.
        Return TestHost.Login(user:="")
    End Function

    <Fact>
    Public Sub Login_downloads_the_lists_registers_the_device_saves_the_settings_and_opens_every_tile()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login()
                 ' An empty message label is how the screen shows that the login went through.
                 Assert.Equal("", login.Label5.Text)
                 ' Lists, with the blank first entry the screens' combo boxes start on.
                 Assert.Equal({"", "Main DC", "North Plant", "South Store", "Repair Center"}, dtLocationsList.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(1))))
                 ' Select filters the downloaded list, and Single requires exactly one row with
                 ' that barcode.
                 Assert.Single(dtNSRTIList.Select("Barcode='NSL0001'"))
                 Assert.Equal(3, dtFreightTermsList.Rows.Count)
                 ' The device is registered under its hardware ID and serial number.
                 Dim dev As DataRow = Assert.Single(Rows("Devices", "UserName='demo' AND HardwareID='" & m_strDeviceID & "'"))
                 ' The device row written by the login must match the globals the later screens
                 ' send with each call.
                 Assert.Equal(m_strSerialNumber, dev("SerialNumber"))
                 Assert.Equal("HONEYWELL", dev("Manufacturer"))
                 Assert.Equal(CLng(dev("DeviceID")), m_lDeviceID)
                 ' The location comes from the device's assignment, so 100 here ties the user to
                 ' that location.
                 Assert.Equal(100L, m_lLocationID)
                 ' The settings file now holds the Access ID, which the next login screen shows.
                 Assert.Contains("""AccessID"" Value=""DEMO""", File.ReadAllText(DeviceFolder("HONEYWELL") & "/WAVEReusables_appconfig.xml"))
                 ' The demo user may use everything, so the first page shows all five of its
                 ' tiles.
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 Assert.Equal("Audit,CheckStatus,Commission,Receive,Ship", Tiles(wb))
                 ' More opens the second page. The three tile lists together cover every tile of
                 ' the workbook.
                 Tap(wb.pbMore)
                 Assert.Equal("ChangeRTI,ChangeSKU,ClearFlag,Flag", Tiles(OpenForm(Of frmWorkbook2)()))
                 Tap(OpenForm(Of frmWorkbook2)().pbMore)
                 Assert.Equal("Associate,Compliance,Service,ServiceTicket", Tiles(OpenForm(Of frmWorkbook3)()))
                 ' A new login form reads the settings file in its Load handler. It must show the
                 ' saved Access ID without any typing.
                 Dim again As New frmLogin
                 again.Show()
                 Pump(100)
                 Assert.Equal("DEMO", again.txtAccessID.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub A_limited_user_gets_only_the_tiles_and_menus_of_his_device()
        OnUi(Sub()
                 ' Positional arguments here are the username and the password.
                 TestHost.Login("limited", "limited")
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 ' A limited user loses the matching menu items as well as the tiles. Both are
                 ' checked, since either one alone would still let him reach the screen.
                 Assert.Equal("CheckStatus", Tiles(wb))
                 Assert.False(wb.miCommissionSingle.Enabled)
                 Assert.False(wb.miReceiveFromTrailer.Enabled)
                 Tap(wb.pbMore)
                 Dim wb2 As frmWorkbook2 = OpenForm(Of frmWorkbook2)()
                 Assert.Equal("ClearFlag,Flag", Tiles(wb2))
                 Assert.False(wb2.miChangeSKUSingle.Enabled)
                 Tap(wb2.pbMore)
                 ' A page where every tile is disabled gives an empty string.
                 Assert.Equal("", Tiles(OpenForm(Of frmWorkbook3)()))
                 ' A tile he may use opens its screen.
                 Tap(wb2.pbFlagEnabled)
                 ' Tapping an enabled tile opens its screen for this user.
                 Assert.NotNull(OpenForm(Of frmFlag)())
             End Sub)
    End Sub

    <Fact>
    Public Sub Each_empty_field_is_named_and_nothing_is_sent()
        OnUi(Sub()
                 ' Each later click fills the field that was just reported and empties the next
                 ' one. The messages therefore come in the order Username, Password, Access ID,
                 ' and each click stops at the first empty field.
                 Dim login As frmLogin = TestHost.Login(user:="")
                 Assert.Equal("Username field is required.", login.Label5.Text)
                 login.txtUsername.Text = "demo"
                 login.txtPassword.Text = ""
                 login.btnLogin.PerformClick()
                 Assert.Equal("Password field is required.", login.Label5.Text)
                 login.txtPassword.Text = "demo"
                 login.txtAccessID.Text = ""
                 login.btnLogin.PerformClick()
                 Assert.Equal("Access ID field is required.", login.Label5.Text)
                 ' No workbook opens while any of the three fields is empty.
                 Assert.Null(OpenForm(Of frmWorkbook)())
             End Sub)
    End Sub

    <Fact>
    Public Sub A_wrong_password_is_refused_and_saves_nothing()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login(password:="wrong")
                 Assert.Equal("Your login attempt was not successful. Please try again.", login.Label5.Text)
                 Assert.Null(OpenForm(Of frmWorkbook)())
                 ' The Access ID entry is still written, but with an empty value. A refused login
                 ' must not store the Access ID that was typed.
                 Assert.Contains("""AccessID"" Value=""""", File.ReadAllText(DeviceFolder("HONEYWELL") & "/WAVEReusables_appconfig.xml"))
             End Sub)
    End Sub

    <Fact>
    Public Sub A_user_without_a_device_is_told_he_has_no_location()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login("nodevice", "nodevice")
                 ' The assertion compares the exact text the screen shows. Any change to that
                 ' message must be made here as well.
                 Assert.Equal("Your login is not associated to a location. Please contact your adminstrator.", login.Label5.Text)
                 Assert.Null(OpenForm(Of frmWorkbook)())
             End Sub)
    End Sub

    <Fact>
    Public Sub Switching_the_language_changes_the_texts_here_and_in_the_workbook()
        OnUi(Sub()
                 ' m_sLanguage is shared state that later forms read when they load, frmSound_Load
                 ' among them. The Finally puts English back so other tests do not see German
                 ' texts.
                 Try
                     Dim login As frmLogin = LoginScreen()
                     ' Each pair is a menu item and the login button text it must produce. English
                     ' comes last, so the loop leaves the screen in English.
                     For Each choice In {(login.miSpanishLanguage, "Conexión"), (login.miGermanLanguage, "Anmeldung"),
                                       (login.miFrenchLanguage, "Entrer"), (login.miPortugueseLanguage, "Entrar"),
                                       (login.miEnglishLanguage, "Login")}
                         choice.Item1.PerformClick()
                         Assert.Equal(choice.Item2, login.btnLogin.Text)
                         Assert.True(choice.Item1.Checked)
                     Next
                     ' German is picked again so the failure message and the workbook can be
                     ' checked in that language.
                     login.miGermanLanguage.PerformClick()
                     login.txtUsername.Text = "wrong"
                     login.btnLogin.PerformClick()
                     ' Error messages follow the language too, not only the captions.
                     Assert.Equal("Ihr Login-Versuch war nicht erfolgreich. Bitte versuche es erneut.", login.Label5.Text)
                     login.txtUsername.Text = "demo"
                     login.btnLogin.PerformClick()
                     Pump(200)
                     ' The chosen language carries into the workbook opened by the login.
                     Assert.Equal("Ausgang", OpenForm(Of frmWorkbook)().miExit.Text)
                 Finally
                     m_sLanguage = "English"
                 End Try
             End Sub)
    End Sub

    <Fact>
    Public Sub Internet_check_shows_this_machines_state()
        OnUi(Sub()
                 ' Internet Check opens the system check screen. The pump lets it finish its
                 ' checks before they are read.
                 LoginScreen().miInternetCheck.PerformClick()
                 Pump(200)
                 Dim check As frmSystemCheck = OpenForm(Of frmSystemCheck)()
                 ' The web service the program calls (the stand-in, through the proxy setting).
                 Assert.Equal("OK", check.pbWaveCloud.Tag)
                 ' Wi-Fi is reported as connected.
                 Assert.True(m_bWifi)
             End Sub)
    End Sub

    <Fact>
    Public Sub Exit_answered_No_keeps_the_login_screen()
        OnUi(Sub()
                 Dim login As frmLogin = LoginScreen()
                 ' The next confirmation dialog is answered No, so Exit must ask and then do
                 ' nothing.
                 Answers.Enqueue(DialogResult.No)
                 login.btnCancel.PerformClick()
                 Pump(100)
                 ' The last message shown must be the exit question itself.
                 Assert.Equal("Are you sure that you want to exit the application?", Messages.Last())
                 Assert.True(login.Visible)
                 Assert.False(login.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub Workbook_exit_shows_the_login_screen_online_only()
        OnUi(Sub()
                 TestHost.Login()
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 Answers.Enqueue(DialogResult.No)
                 ' Online, Exit answered No keeps the page open and leaves exactly one login
                 ' screen among the open forms.
                 wb.miExit.PerformClick()
                 Assert.Single(Application.OpenForms.OfType(Of frmLogin)())
                 Assert.False(wb.IsDisposed)
                 ' Offline, Exit closes its page and opens no login screen.
                 wb.miOfflineMode.PerformClick()
                 Tap(wb.pbMore)
                 Dim wb2 As frmWorkbook2 = OpenForm(Of frmWorkbook2)()
                 Tap(wb2.pbMore)
                 Dim wb3 As frmWorkbook3 = OpenForm(Of frmWorkbook3)()
                 wb3.miExit.PerformClick()
                 Pump(100)
                 ' Offline, Exit disposes of only its own page, and the count of login screens
                 ' does not change.
                 Assert.True(wb3.IsDisposed)
                 wb2.miExit.PerformClick()
                 Pump(100)
                 Assert.True(wb2.IsDisposed)
                 Assert.Single(Application.OpenForms.OfType(Of frmLogin)())
                 ' Going back online before Exit makes it open a second login screen and dispose
                 ' of the first page.
                 wb.miOfflineMode.PerformClick()
                 wb.miExit.PerformClick()
                 Pump(100)
                 Assert.Equal(2, Application.OpenForms.OfType(Of frmLogin)().Count())
                 Assert.True(wb.IsDisposed)
             End Sub)
    End Sub

    <Fact>
    Public Sub Going_online_uploads_the_offline_and_audit_logs_and_removes_them()
        OnUi(Sub()
                 TestHost.Login()
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 wb.miOfflineMode.PerformClick()
                 ' The menu item sets the shared offline flag that the pages and the logging use.
                 Assert.True(m_bWorkOffline)
                 ' Offline, Check Status is off, and so is Audit for a device with shipment audit.
                 Assert.Equal("Commission,Receive,Ship", Tiles(wb))
                 Assert.False(wb.miChangeLogin.Enabled)
                 ' Two flags as frmFlag saves them offline and an audit as frmAudit does; WriteLine
                 ' ends each with this machine's line end.
                 For Each rti In {"RTI0013", "RTI0014"}
                     Assert.True(AppXML.SaveOfflineLog("FLAG", m_strAccessID, 2, rti, "", m_lLocationID, m_lDeviceID, m_strUsername, "", "", "", "", "", "", "", 0, 0, "", 0))
                 Next
                 ' The test requires that the log contains no carriage return.
                 Assert.DoesNotContain(vbCr, File.ReadAllText(m_sOfflineLog))
                 Assert.True(AppXML.SaveAuditLog("AUDIT", m_strAccessID, "", "RTI0012", "AUD-9", m_lLocationID, m_lDeviceID, m_strUsername))
                 ' While offline, nothing reaches the service, so neither item is flagged yet.
                 Assert.Empty(Rows("RTIs", "Barcode IN ('RTI0013','RTI0014') AND Flagged=true"))

                 ' Going online uploads both logs before the tiles are enabled again.
                 wb.miOfflineMode.PerformClick()
                 Assert.False(m_bWorkOffline)
                 ' Both flags arrive with the flag type 2 that was logged.
                 Assert.Equal(2, Rows("RTIs", "Barcode IN ('RTI0013','RTI0014') AND Flagged=true AND FlagTypeID=2").Length)
                 Assert.Single(Rows("Transactions", "Type='AUDIT' AND Barcode='RTI0012' AND Reference='AUD-9'"))
                 ' After a clean upload, both log files are deleted.
                 Assert.False(File.Exists(m_sOfflineLog))
                 Assert.False(File.Exists(m_sAuditLog))
                 Assert.Equal("Audit,CheckStatus,Commission,Receive,Ship", Tiles(wb))
                 ' A successful upload shows no message.
                 Assert.Empty(Messages)
                 ' With nothing left, going online again only says so.
                 wb.miOfflineMode.PerformClick()
                 ' Going offline and back online with no log files shows exactly one message.
                 wb.miOfflineMode.PerformClick()
                 Pump(200)
                 Assert.Equal("No records to be uploaded", Messages.Single())
                 ' Lines the service refuses (a receive's refusal comes in its second message) stay
                 ' in the offline log for the next upload; the good line goes.
                 wb.miOfflineMode.PerformClick()
                 ' Both lines name barcodes the service does not know, so it refuses them. The
                 ' RECEIVE line passes its extra "1" after the username.
                 Assert.True(AppXML.SaveOfflineLog("FLAG", m_strAccessID, 2, "NOSUCH1", "", m_lLocationID, m_lDeviceID, m_strUsername))
                 Assert.True(AppXML.SaveOfflineLog("RECEIVE", m_strAccessID, 0, "NOSUCH2", "0", m_lLocationID, m_lDeviceID, m_strUsername, "1"))
                 Assert.True(AppXML.SaveOfflineLog("FLAGCLEAR", m_strAccessID, 0, "RTI0013", "", m_lLocationID, m_lDeviceID, m_strUsername))
                 wb.miOfflineMode.PerformClick()
                 ' The good FLAGCLEAR line is applied, so RTI0013 is no longer flagged.
                 Assert.Empty(Rows("RTIs", "Barcode='RTI0013' AND Flagged=true"))
                 ' Field index 3 of each line is the barcode. Only the two refused lines remain,
                 ' in the order they were written.
                 Assert.Equal({"NOSUCH1", "NOSUCH2"}, File.ReadAllLines(m_sOfflineLog).Select(Function(l) l.Split(","c)(3)))
             End Sub)
    End Sub

    <Fact>
    Public Sub Change_login_opens_a_login_whose_user_gets_his_own_workbook()
        OnUi(Sub()
                 TestHost.Login()
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 ' Change Login opens a fresh login screen over the workbook.
                 wb.miChangeLogin.PerformClick()
                 Pump(100)
                 Dim login As frmLogin = OpenForm(Of frmLogin)()
                 login.txtUsername.Text = "limited"
                 login.txtPassword.Text = "limited"
                 login.btnLogin.PerformClick()
                 Pump(200)
                 Dim wb2 As frmWorkbook = OpenForm(Of frmWorkbook)()
                 ' The new user gets a new first page, not the old one reused.
                 Assert.NotSame(wb, wb2)
                 Assert.Equal("limited", m_strUsername)
                 ' The tiles follow the new user's permissions, which shows the permission globals
                 ' were replaced.
                 Assert.Equal("CheckStatus", Tiles(wb2))
             End Sub)
    End Sub

    <Fact>
    Public Sub More_and_back_walk_the_three_workbook_pages_which_share_the_offline_mode()
        OnUi(Sub()
                 TestHost.Login()
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 wb.miOfflineMode.PerformClick()
                 Tap(wb.pbMore)
                 Dim wb2 As frmWorkbook2 = OpenForm(Of frmWorkbook2)()
                 ' The later pages open with Offline Mode already checked, because they read the
                 ' shared flag.
                 Assert.True(wb2.miOfflineMode.Checked)
                 Tap(wb2.pbMore)
                 Dim wb3 As frmWorkbook3 = OpenForm(Of frmWorkbook3)()
                 Assert.True(wb3.miOfflineMode.Checked)
                 ' Service is off while offline.
                 Assert.Equal("Associate,Compliance,ServiceTicket", Tiles(wb3))
                 ' Going online from the third page runs the same upload. With no logs it only
                 ' reports that there is nothing to upload.
                 wb3.miOfflineMode.PerformClick()
                 Pump(100)
                 Assert.False(m_bWorkOffline)
                 Assert.Equal("No records to be uploaded", Messages.Single())
                 Assert.Equal("Associate,Compliance,Service,ServiceTicket", Tiles(wb3))
                 ' Back disposes of the current page and returns to the one below it.
                 Tap(wb3.pbBack)
                 Assert.True(wb3.IsDisposed)
                 Tap(wb2.pbBack)
                 Assert.True(wb2.IsDisposed)
                 ' The first page is the same instance, shown again rather than rebuilt.
                 Assert.Same(wb, OpenForm(Of frmWorkbook)())
                 Assert.True(wb.Visible)
             End Sub)
    End Sub

End Class
