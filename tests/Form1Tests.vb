<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives Form1 as the program builds it, on the stand-in devices of stubs/AxMS_SMS/devices.
Public Class Form1Tests
    Implements IDisposable

    Private Const Done As String = "با موفقیت انجام شد"
    Private Const Refused As String = "انجام نشد"
    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets its own Form1 and
    ''' its own devices. The stub reads the device files afresh and writes nothing back, so a
    ''' message sent or deleted in one test never shows up in another.
    ''' </summary>
    Private ReadOnly form As New SMS_Ban.Form1()

    Public Sub New()
        ' Showing the form matters because Button.PerformClick only raises Click when the button
        ' can be selected, which needs it to be visible.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Searches nested containers too, and the name match ignores case. If no control has the
        ' name, indexing the empty result throws, so a misspelt name fails the test at once.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Function Read(ByVal name As String) As String
        Return Find(name).Text
    End Function

    ''' <summary>
    ''' Covers both kinds of box the tests read. Any other control type throws InvalidCastException.
    ''' </summary>
    Private Function Checked(ByVal name As String) As Boolean
        Dim box = Find(name)
        If TypeOf box Is RadioButton Then Return CType(box, RadioButton).Checked
        Return CType(box, CheckBox).Checked
    End Function

    ''' <summary>
    ''' The boxes come in pairs of control name and text. Each box is filled before the click, so
    ''' Click("R_SMSButton", "smsindxedit", "1") sets the index box to "1" and then reads. Boxes
    ''' left out keep their current text, which later calls rely on. An odd count throws at boxes(i
    ''' + 1).
    ''' </summary>
    Private Sub Click(ByVal name As String, ParamArray ByVal boxes() As String)
        For i = 0 To boxes.Length - 1 Step 2
            Find(boxes(i)).Text = boxes(i + 1)
        Next
        CType(Find(name), Button).PerformClick()
    End Sub

    Private Function Status() As String
        ' Reads only the first item of the status strip, where the tests expect the result text.
        Return CType(Find("StatusBar1"), StatusStrip).Items(0).Text
    End Function

    Private Sub SelectDevice(ByVal number As String)
        Click("SelectDeviceButton", "DeviceNumberEdit1", number)
    End Sub

    <Fact>
    Public Sub HardwareVersion()
        SelectDevice("0")
        Click("SendCMDButton")
        Assert.Equal("HW 2.1", Read("SCMD_DataEdit"))
    End Sub

    <Fact>
    Public Sub SoftwareVersion()
        SelectDevice("1")
        Click("SoftVerButton1")
        Assert.Equal("SW 5.2.1", Read("SoftVerEdit1"))
    End Sub

    <Fact>
    Public Sub SearchCountsTheDevices()
        Click("SearchDevicesButton")
        Assert.Equal("2", Read("NumberOfDevicesEdit"))
    End Sub

    <Fact>
    Public Sub SelectShowsTheDeviceNameAndNonePastTheLast()
        SelectDevice("1")
        Assert.Equal("Device2", Read("SelectDeviceEdit"))
        ' There are only two devices, so number 2 is past the last one. The stub then clears the
        ' selection and returns "", so the connect test that follows must fail.
        SelectDevice("2")
        Assert.Equal("", Read("SelectDeviceEdit"))
        Click("Modem_Connect_Button")
        Assert.False(Checked("ModemConnectCheckBox"))
    End Sub

    <Fact>
    Public Sub ModemConnected()
        SelectDevice("0")
        Click("Modem_Connect_Button")
        Assert.True(Checked("ModemConnectCheckBox"))
    End Sub

    <Fact>
    Public Sub ModemReady()
        SelectDevice("0")
        Click("Modem_Ready_Button")
        Assert.True(Checked("ModemReadyCheckBox"))
    End Sub

    <Fact>
    Public Sub TextModeRefusesPersianText()
        SelectDevice("0")
        CType(Find("ModemTextRadioButton"), RadioButton).Checked = True
        Click("SendSMSTypeButton")
        Assert.Equal(Done, Status())
        ' PDU mode is now off and the character set is still 1, so the stub turns down the
        ' non-ASCII text.
        Click("Send_SMS_Button", "SMS_Text_Edit", "سلام")
        Assert.Equal(Refused, Status())
    End Sub

    <Fact>
    Public Sub CharacterSetUcs2SendsPersianInTextModeAndNoneSelectedIsRefused()
        SelectDevice("0")
        CType(Find("ModemTextRadioButton"), RadioButton).Checked = True
        Click("SendSMSTypeButton")
        Click("Set_Char_Type_Button")
        ' With no character set chosen in the combo, the call is expected to be refused.
        Assert.Equal(Refused, Status())
        CType(Find("Set_CharType_ComboBox"), ComboBox).SelectedIndex = 5
        Click("Set_Char_Type_Button")
        Assert.Equal(Done, Status())
        ' PDU mode is off, so this send succeeds only if index 5 reached the device as code 6, the
        ' one code the stub allows for non-ASCII text.
        Click("Send_SMS_Button", "SMS_Text_Edit", "سلام")
        Assert.Equal(Done, Status())
    End Sub

    <Fact>
    Public Sub SendKeepsTheSmsUnderTheLowestFreeIndex()
        SelectDevice("1")
        ' The code and mobile boxes keep the form's defaults, which give the number
        ' "+989121234567". Index 1 must be free on device 1 for the message to be read back under
        ' 1.
        Click("Send_SMS_Button", "SMS_Text_Edit", "Hello")
        Assert.Equal(Done, Status())
        Click("R_SMSButton", "smsindxedit", "1")
        Assert.Equal("STO SENT", Read("smstypeedit"))
        Assert.Equal("+989121234567", Read("mobedit"))
        Assert.Equal("Hello", Read("readsmstextedit"))
    End Sub

    <Fact>
    Public Sub ReadRoutesEachValueToItsBoxAndMarksItRead()
        SelectDevice("0")
        Click("R_SMSButton", "smsindxedit", "1")
        Assert.Equal("+989120000021", Read("smscenter"))
        Assert.Equal("REC UNREAD", Read("smstypeedit"))
        Assert.Equal("+989121234567", Read("mobedit"))
        Assert.Equal("17/10/12,17:17:17", Read("smsdateedit"))
        Assert.Equal("سلام، جلسه فردا ساعت ده است", Read("readsmstextedit"))
        ' Reading the same index again shows "REC READ". That holds only if the first read asked
        ' for the message to be marked read.
        Click("R_SMSButton")
        Assert.Equal("REC READ", Read("smstypeedit"))
        Click("R_SMSButton", "smsindxedit", "")
        Assert.Equal(Refused, Status())
    End Sub

    <Fact>
    Public Sub CountRisesWithASentSms()
        SelectDevice("0")
        Click("RedSMSNOBitBtn")
        Assert.Equal("2", Read("ReadNOSMSEdit"))
        Click("Send_SMS_Button", "SMS_Text_Edit", "Hello")
        Click("RedSMSNOBitBtn")
        Assert.Equal("3", Read("ReadNOSMSEdit"))
    End Sub

    <Fact>
    Public Sub DeleteByIndexThenByStatus()
        SelectDevice("0")
        Dim types = CType(Find("DelType_ComboBox"), ComboBox)
        types.SelectedIndex = 0
        ' Device 0 loads with messages 1 and 2. The first delete of 2 succeeds, an empty index is
        ' refused, and deleting 2 again is refused because RemoveAll finds nothing.
        Click("DelSMSButton", "DelSMSEdit", "2")
        Assert.Equal(Done, Status())
        Click("DelSMSButton", "DelSMSEdit", "")
        Assert.Equal(Refused, Status())
        Click("DelSMSButton", "DelSMSEdit", "2")
        Assert.Equal(Refused, Status())
        ' The sent message takes index 2, the lowest free one, as "STO SENT". Type 1 removes only
        ' "REC READ", and message 1 is still "REC UNREAD", so the count stays 2. Type 2 also
        ' removes "STO SENT", which brings the count to 1.
        Click("Send_SMS_Button", "SMS_Text_Edit", "Hello")
        types.SelectedIndex = 1
        Click("DelSMSButton")
        Click("RedSMSNOBitBtn")
        Assert.Equal("2", Read("ReadNOSMSEdit"))
        types.SelectedIndex = 2
        Click("DelSMSButton")
        Click("RedSMSNOBitBtn")
        Assert.Equal("1", Read("ReadNOSMSEdit"))
    End Sub

    <Fact>
    Public Sub LastMessageIsTheLastSent()
        SelectDevice("0")
        ' Selecting a device clears the last-sent message, so the box is empty until something is
        ' sent.
        Click("GSMSMSBitBtn")
        Assert.Equal("", Read("GSMSMSEdit"))
        Click("Send_SMS_Button", "SMS_Text_Edit", "Hello")
        Click("GSMSMSBitBtn")
        Assert.Equal("Hello", Read("GSMSMSEdit"))
    End Sub

    <Fact>
    Public Sub DialShowsTheNumberDialled()
        SelectDevice("0")
        Click("DialButton")
        Assert.Equal(Done & "     +989121234567", Status())
    End Sub

    <Fact>
    Public Sub SetClockReadsBack()
        SelectDevice("0")
        ' Uses the date boxes as the form fills them. The seconds are not compared because the
        ' clock keeps running between setting and reading it.
        Click("SetDateTimeBitBtn")
        Assert.Equal(Done, Status())
        Click("R_Date_TimeButton")
        Assert.StartsWith("17/10/12,17:17:", Read("GDateTimeTextBox"))
        ' With month 13 the DateTime constructor throws ArgumentOutOfRangeException, which the
        ' stub turns into False.
        Click("SetDateTimeBitBtn", "monthedit", "13")
        Assert.Equal(Refused, Status())
    End Sub

    <Fact>
    Public Sub Signal()
        SelectDevice("0")
        Click("SignalBitBtn")
        Assert.Equal("24", Read("SigQualityEdit"))
    End Sub

    <Fact>
    Public Sub Battery()
        SelectDevice("1")
        Click("R_charge_Button")
        Assert.Equal("42", Read("R_Percent_Edit"))
        Assert.Equal("3710", Read("R_Volte_Edit"))
    End Sub

    <Fact>
    Public Sub ChargeStatusOneAndZeroCheckTheTwoRadios()
        SelectDevice("1")
        Click("Charge_Status_Button")
        Assert.True(Checked("NoSharghRadioButton"))
        SelectDevice("0")
        Click("Charge_Status_Button")
        Assert.True(Checked("SharghRadioButton"))
    End Sub

    <Fact>
    Public Sub GsmOffStopsSignalSendAndDial()
        SelectDevice("0")
        ' Turning GSM off makes GSM_Ready false, which blocks the signal read and the dial that
        ' follow.
        Click("GSM_OFF_Button")
        Click("Modem_Ready_Button")
        Assert.False(Checked("ModemReadyCheckBox"))
        Click("SignalBitBtn")
        Assert.Equal("", Read("SigQualityEdit"))
        Click("DialButton")
        Assert.Equal(Refused & "      ", Status())
    End Sub

    <Fact>
    Public Sub GsmOnMakesTheModemReadyAgain()
        SelectDevice("0")
        Click("GSM_OFF_Button")
        Click("GSM_ON_Button")
        Click("Modem_Ready_Button")
        Assert.True(Checked("ModemReadyCheckBox"))
    End Sub

    <Fact>
    Public Sub RefusedCallWithNoDeviceShowsNotDone()
        ' No device is selected, so the battery call returns False and the percent box stays
        ' empty.
        Click("R_charge_Button")
        Assert.Equal(Refused, Status())
        Assert.Equal("", Read("R_Percent_Edit"))
    End Sub

    <Fact>
    Public Sub EmptyDeviceNumberIsRefused()
        SelectDevice("")
        Assert.Equal(Refused, Status())
        Assert.Equal("", Read("SelectDeviceEdit"))
    End Sub

    <Fact>
    Public Sub DateBoxNotANumberIsRefusedAndLeavesTheClock()
        SelectDevice("0")
        ' The clock is set once with valid boxes first. The later read then shows that the refused
        ' non-numeric year left the clock as it was.
        Click("SetDateTimeBitBtn")
        Click("SetDateTimeBitBtn", "yearedit", "x")
        Assert.Equal(Refused, Status())
        Click("R_Date_TimeButton")
        Assert.StartsWith("17/10/12,17:17:", Read("GDateTimeTextBox"))
    End Sub
End Class
