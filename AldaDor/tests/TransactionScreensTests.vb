''' <summary>
''' The six transaction screens the workbooks open (Commission by SKU and by location, Change RTI,
''' Change SKU by SKU and by location, Associate RTI): each opened from its tile or menu, a submit
''' online changes the stand-in's data, offline it is queued and sent when the workbook goes back
''' online.
''' </summary>
Public Class TransactionScreensTests

    ''' <summary>An RTI of SKU 2 at Main DC (100) for the screens that change one.</summary>
    Private Shared Sub NewRTI(barcode As String)
        ReusablesService.Store.AddRow(Service.Data.Tables("RTIs"), barcode, 2L, "", 100L, "Available")
    End Sub

    ''' <summary>
    ''' Submits number 1 online, then number 2 offline: the last offline line must be want(2) (field
    ''' 8, the time, is "*"), the data unchanged until the workbook goes online and uploads it.
    ''' </summary>
    Private Shared Sub OnlineThenOffline(form As Form, submit As Action(Of Integer), sent As Func(Of Integer, Boolean), want As Func(Of Integer, String))
        ' The button's colour records how the last submit went: LimeGreen after one that reached
        ' the data, Gold after one that was queued in the offline log.
        Dim btn As Control = form.Controls("btnSubmit")
        submit(1)
        ' An empty Messages list means the submit raised no message; it is checked again after the
        ' offline submit.
        Assert.Empty(Messages)
        Assert.Equal(Color.LimeGreen, btn.BackColor)
        Assert.True(sent(1))

        ' From here on a submit must go to m_sOfflineLog instead of changing the data, which is
        ' why sent(2) is expected to be False below.
        SetOffline(True)
        submit(2)
        Assert.Empty(Messages)
        Assert.Equal(Color.Gold, btn.BackColor)
        Assert.False(sent(2))
        ' Only the last log line is compared, so it must belong to submit 2; it is split on commas
        ' into fields numbered from 0.
        Dim got() As String = File.ReadAllLines(m_sOfflineLog).Last().Split(","c)
        Dim exp() As String = want(2).Split(","c)
        ' The field counts are compared first so that got(k) below stays in range; each want line
        ' here has 20 fields, 0 to 19.
        Assert.Equal(exp.Length, got.Length)
        For k As Integer = 0 To exp.Length - 1
            ' A "*" field is skipped. In Commission_by_SKU, for example, field 3 must be CMS2,
            ' field 4 PCMS2 and field 5 100, while field 8, the time, differs on each run.
            If exp(k) <> "*" Then Assert.Equal(exp(k), got(k))
        Next

        ' Going back online must upload the queued line before SetOffline returns, because sent(2)
        ' is checked straight after it.
        SetOffline(False)
        Assert.True(sent(2))
        ' The upload deletes the log instead of leaving it empty.
        Assert.False(File.Exists(m_sOfflineLog))
        ' The counter counts both submits, the one sent online and the one that was queued.
        Assert.Equal("2", form.Controls("btnCounter").Text)
    End Sub

    <Fact>
    Public Sub Commission_by_SKU()
        OnUi(Sub()
                 Login()
                 ' The menu item opens the screen, and OpenForm then returns that open form.
                 OpenForm(Of frmWorkbook)().miCommissionSingle.PerformClick()
                 Dim f As frmCommission = OpenForm(Of frmCommission)()
                 ' SKU 2 reaches both the row check (SKUID=2) and field 2 of the offline line.
                 Pick(f.cbSKU, 2)
                 ' The first scan is the RTI, the second its human-readable text, which submits.
                 OnlineThenOffline(f, Sub(i)
                                          Scan("CMS" & i)
                                          ' The hyphen is dropped before storing: a scan of P-CMS1
                                          ' is saved as HumanReadable PCMS1, in the data and in
                                          ' field 4 offline.
                                          Scan("P-CMS" & i)
                                      End Sub,
                                   Function(i) Rows("RTIs", "Barcode='CMS" & i & "' AND SKUID=2 AND HumanReadable='PCMS" & i & "' AND LocationID=100").Length = 1,
                                   Function(i) "COMMISSION,DEMO,2,CMS" & i & ",PCMS" & i & ",100,1,demo,*,,,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Commission_with_human_readable_hidden_submits_on_the_first_scan()
        OnUi(Sub()
                 ' The asn login hides the human-readable box, so a single scan has to submit and
                 ' the row keeps an empty HumanReadable.
                 Login("asn", "asn")
                 OpenForm(Of frmWorkbook)().miCommissionSingle.PerformClick()
                 Dim f As frmCommission = OpenForm(Of frmCommission)()
                 Assert.False(f.txtHumanReadable.Visible)
                 Pick(f.cbSKU, 1)
                 Scan("CMH1")
                 ' Assert.Single also fails if the scan made two rows.
                 Assert.Single(Rows("RTIs", "Barcode='CMH1' AND SKUID=1 AND HumanReadable=''"))
             End Sub)
    End Sub

    <Fact>
    Public Sub Commission_by_location()
        OnUi(Sub()
                 Login()
                 OpenForm(Of frmWorkbook)().miCommissionByLocation.PerformClick()
                 Dim f As frmCommissionByLocation = OpenForm(Of frmCommissionByLocation)()
                 ' Location 300 and SKU 3 show up as field 5 and field 2 of the offline line.
                 Pick(f.cbLocations, 300)
                 Pick(f.cbSKU, 3)
                 OnlineThenOffline(f, Sub(i)
                                          Scan("CML" & i)
                                          ' The online check does not look at the second scan;
                                          ' only the offline line shows it, in field 4.
                                          Scan("RCML" & i)
                                      End Sub,
                                   Function(i) Rows("RTIs", "Barcode='CML" & i & "' AND SKUID=3 AND LocationID=300").Length = 1,
                                   Function(i) "COMMISSION,DEMO,3,CML" & i & ",RCML" & i & ",300,1,demo,*,,,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Change_RTI()
        OnUi(Sub()
                 Login()
                 ' Both old barcodes must exist before their submits, since the change replaces a
                 ' row rather than adding one.
                 NewRTI("CRA1")
                 NewRTI("CRA2")
                 Dim wb As frmWorkbook = OpenForm(Of frmWorkbook)()
                 ' pbMore opens frmWorkbook2, where this screen's tile is.
                 Tap(wb.pbMore)
                 Tap(OpenForm(Of frmWorkbook2)().pbChangeRTIEnabled)
                 Dim f As frmChangeRTI = OpenForm(Of frmChangeRTI)()
                 ' The first scan is the old barcode, the second the new one, which submits.
                 OnlineThenOffline(f, Sub(i)
                                          Scan("CRA" & i)
                                          Scan("CRB" & i)
                                      End Sub,
                                   Function(i) Rows("RTIs", "Barcode='CRB" & i & "' AND SKUID=2").Length = 1 AndAlso Rows("RTIs", "Barcode='CRA" & i & "'").Length = 0,
                                   Function(i) "CHANGERTI,DEMO,0,CRA" & i & ",CRB" & i & ",100,1,demo,*,,,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Change_SKU()
        OnUi(Sub()
                 Login()
                 NewRTI("CSK1")
                 NewRTI("CSK2")
                 Tap(OpenForm(Of frmWorkbook)().pbMore)
                 OpenForm(Of frmWorkbook2)().miChangeSKUSingle.PerformClick()
                 Dim f As frmChangeSKU = OpenForm(Of frmChangeSKU)()
                 Pick(f.cbSKU, 3)
                 ' With the SKU picked beforehand, one scan submits, and field 4 of the offline
                 ' line stays empty.
                 OnlineThenOffline(f, Sub(i) Scan("CSK" & i),
                                   Function(i) Rows("RTIs", "Barcode='CSK" & i & "' AND SKUID=3").Length = 1,
                                   Function(i) "CHANGESKU,DEMO,3,CSK" & i & ",,100,1,demo,*,,,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Change_SKU_by_location()
        OnUi(Sub()
                 Login()
                 NewRTI("CSL1")
                 NewRTI("CSL2")
                 Tap(OpenForm(Of frmWorkbook)().pbMore)
                 OpenForm(Of frmWorkbook2)().miChangeSKUByLocation.PerformClick()
                 Dim f As frmChangeSKUByLocation = OpenForm(Of frmChangeSKUByLocation)()
                 ' The RTIs sit at 100, yet the transaction is checked for location 200, the one
                 ' picked here, and field 5 carries 200 offline.
                 Pick(f.cbLocations, 200)
                 Pick(f.cbSKU, 1)
                 OnlineThenOffline(f, Sub(i) Scan("CSL" & i),
                                   Function(i) Rows("RTIs", "Barcode='CSL" & i & "' AND SKUID=1").Length = 1 AndAlso
                                               Rows("Transactions", "Type='CHANGESKU' AND Barcode='CSL" & i & "' AND LocationID=200").Length = 1,
                                   Function(i) "CHANGESKU,DEMO,1,CSL" & i & ",,200,1,demo,*,,,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Associate_RTI()
        OnUi(Sub()
                 Login()
                 NewRTI("ASC1")
                 NewRTI("ASC2")
                 Tap(OpenForm(Of frmWorkbook)().pbMore)
                 ' A second pbMore, this time on frmWorkbook2, reaches frmWorkbook3.
                 Tap(OpenForm(Of frmWorkbook2)().pbMore)
                 Tap(OpenForm(Of frmWorkbook3)().pbAssociateEnabled)
                 Dim f As frmAssociateRTI = OpenForm(Of frmAssociateRTI)()
                 ' The reference is set once before both submits, so the online row and offline
                 ' field 10 both carry PO77.
                 f.txtReference.Text = "PO77"
                 ' The first scan is the RTI, the second the related item, which submits; the
                 ' reference travels in field 10 offline.
                 OnlineThenOffline(f, Sub(i)
                                          Scan("ASC" & i)
                                          Scan("ITEM" & i)
                                      End Sub,
                                   Function(i) Rows("RTIs", "Barcode='ASC" & i & "' AND RelatedItem='ITEM" & i & "' AND Reference='PO77'").Length = 1,
                                   Function(i) "ASSOCIATE,DEMO,0,ASC" & i & ",ITEM" & i & ",100,1,demo,*,,PO77,,,,,,0,0,,0")
             End Sub)
    End Sub

    <Fact>
    Public Sub Empty_required_fields_show_their_message_and_send_nothing()
        OnUi(Sub()
                 Login()
                 OpenForm(Of frmWorkbook)().miCommissionByLocation.PerformClick()
                 Dim f As frmCommissionByLocation = OpenForm(Of frmCommissionByLocation)()
                 ' The row count from before the clicks is kept so the test can prove nothing was
                 ' recorded.
                 Dim before As Integer = Service.Data.Tables("Transactions").Rows.Count
                 ' Each click fills one more field than the last, so each click raises the message
                 ' for the first field still empty: Location, then SKU, then RTI #.
                 f.btnSubmit.PerformClick()
                 Pick(f.cbLocations, 200)
                 f.btnSubmit.PerformClick()
                 Pick(f.cbSKU, 1)
                 f.btnSubmit.PerformClick()
                 ' Pump runs before Messages is read so that the messages from all three clicks
                 ' are in the list.
                 Pump(200)
                 Assert.Equal({"Location is required field", "SKU is required field", "RTI # is required field"}, Messages.ToArray())
                 Assert.Equal(before, Service.Data.Tables("Transactions").Rows.Count)
                 ' The counter stays 0 because no submit got past its checks.
                 Assert.Equal("0", f.btnCounter.Text)
             End Sub)
    End Sub

End Class
