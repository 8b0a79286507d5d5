''' <summary>
''' Each scanner family's read reaches Check Status through the form's own scan path (Honeywell
''' clsScanner, Intermec BarcodeReader, Motorola Scanning module) and is looked up on the service.
''' </summary>
Public Class ScanningTests

    ''' <summary>
    ''' Logs in as the device, opens Check Status as the workbook does and scans two barcodes; the
    ''' second shows the reader is reading again after the first was looked up.
    ''' </summary>
    Private Shared Sub ScansAreLookedUp(oem As String, family As String)
        OnUi(Sub()
                 Login(oem:=oem)
                 Assert.Equal(family, m_strDeviceSupport)
                 Dim form As New frmCheckStatus
                 form.Show()
                 Pump(200)

                 Scan("RTI-0001")
                 Assert.Contains("RTI0001", form.txtDisplay.Text)
                 Assert.Contains("Main DC", form.txtDisplay.Text)
                 Assert.Equal("1", form.btnCounter.Text)

                 Scan("RTI0004")
                 Assert.Contains("North Plant", form.txtDisplay.Text)
                 Assert.Equal("2", form.btnCounter.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub Honeywell_scans_are_looked_up_on_check_status()
        ScansAreLookedUp("HONEYWELL", "HONEYWELL")
    End Sub

    <Fact>
    Public Sub Intermec_scans_are_looked_up_on_check_status()
        ScansAreLookedUp("INTERMEC CK3", "INTERMEC")
    End Sub

    <Fact>
    Public Sub Motorola_scans_are_looked_up_on_check_status()
        ScansAreLookedUp("MOTOROLA MC9190G", "MOTOROLA")
    End Sub

    <Fact>
    Public Sub Device_emulator_is_supported_without_a_scanner()
        OnUi(Sub()
                 Dim login As frmLogin = TestHost.Login(oem:="MICROSOFT DEVICEEMULATOR")
                 Assert.Equal("MICROSOFT", m_strDeviceSupport)
                 Assert.Equal("", login.Label5.Text)
                 Assert.NotNull(OpenForm(Of frmWorkbook)())
             End Sub)
    End Sub

End Class
