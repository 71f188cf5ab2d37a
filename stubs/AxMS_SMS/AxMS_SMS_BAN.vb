' Stands in for the vendor's ActiveX control AxMS_SMS.AxMS_SMS_BAN, which drives the GSM modem of
' an SMS device over its cable. There is no COM and no device here, so it is a plain Control that
' does the control's work on the stand-in devices of Device.vb.
Public Class AxMS_SMS_BAN
    Inherits Control
    Implements ISupportInitialize

    Private devices As List(Of Device)
    Private selected As Device
    Private lastSent As Sms

    ''' <summary>
    ''' OcxState is stored here but nothing reads it. A real AxHost wrapper applies the saved state
    ''' to the ActiveX control it creates.
    ''' </summary>
    Public Property OcxState As AxHost.State

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Function SMS_Device_Count() As Short
        Dim files = IO.Directory.GetFiles(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "devices"), "*.xml")
        Array.Sort(files, StringComparer.Ordinal)
        devices = files.Select(AddressOf Device.Load).ToList()
        Return CShort(devices.Count)
    End Function

    Public Function SMS_Select_Device(ByVal number As Short) As String
        If devices Is Nothing Then SMS_Device_Count()
        selected = Nothing
        lastSent = Nothing
        If number < 0 OrElse number >= devices.Count Then Return ""
        selected = devices(number)
        Return selected.Name
    End Function

    Public Function SMS_Dev_INFO() As String
        If selected Is Nothing Then Return ""
        Return selected.HardwareVersion
    End Function

    Public Function SMS_Soft_Ver() As String
        If selected Is Nothing Then Return ""
        Return selected.SoftwareVersion
    End Function

    Public Function GSM_Test_Connect() As Boolean
        Return selected IsNot Nothing
    End Function

    Public Function GSM_Ready() As Boolean
        Return selected IsNot Nothing AndAlso selected.ModemOn
    End Function

    Public Sub GSM_OFF()
        If selected IsNot Nothing Then selected.ModemOn = False
    End Sub

    Public Sub GSM_ON()
        If selected IsNot Nothing Then selected.ModemOn = True
    End Sub

    Public Function GSM_Signal() As String
        If Not GSM_Ready() Then Return ""
        Return selected.Signal.ToString()
    End Function

    Public Function SMS_Battery(ByRef percent As Integer, ByRef voltage As Integer) As Boolean
        If selected Is Nothing Then Return False
        percent = selected.BatteryPercent
        voltage = selected.BatteryVoltage
        Return True
    End Function

    Public Function SMS_Bat_charging(ByRef status As Short) As Boolean
        If selected Is Nothing Then Return False
        status = selected.ChargeStatus
        Return True
    End Function

    Public Function Set_GSM_Date_Time(ByVal year As Short, ByVal month As Short, ByVal day As Short, ByVal hour As Short, ByVal minute As Short, ByVal second As Short) As Boolean
        If selected Is Nothing OrElse year < 0 OrElse year > 99 Then Return False
        Try
            selected.ClockOffset = New DateTime(2000 + year, month, day, hour, minute, second) - DateTime.Now
        Catch ex As ArgumentOutOfRangeException
            Return False
        End Try
        Return True
    End Function

    Public Function R_GSM_Date_Time() As String
        If selected Is Nothing Then Return ""
        Return Stamp(selected.Clock())
    End Function

    Public Function SMS_PDU_Mode(ByVal pdu As Boolean) As Boolean
        If selected Is Nothing Then Return False
        selected.PduMode = pdu
        Return True
    End Function

    Public Function SMS_Char_Mode(ByVal code As Short) As Boolean
        If selected Is Nothing OrElse code < 1 OrElse code > 6 Then Return False
        selected.CharSet = code
        Return True
    End Function

    ' Text beyond ASCII goes only in PDU mode or with UCS2 (code 6), up to 70 characters.
    Public Function Send_SMS_PDU(ByVal code As String, ByVal mobile As String, ByVal text As String) As Boolean
        If Not GSM_Ready() OrElse Not IsDigits(code) OrElse Not IsDigits(mobile) OrElse text = "" Then Return False
        Dim ascii = text.All(Function(c) AscW(c) < 128)
        If Not ascii AndAlso Not selected.PduMode AndAlso selected.CharSet <> 6 Then Return False
        If text.Length > If(ascii, 160, 70) Then Return False
        Dim index As Short = 1
        While selected.Messages.Exists(Function(m) m.Index = index)
            index += 1S
        End While
        lastSent = New Sms With {.Index = index, .Status = "STO SENT", .Number = "+" & code & mobile, .Time = selected.Clock(), .Text = text}
        selected.Messages.Add(lastSent)
        Return True
    End Function

    Public Function Get_SMS_NO() As Short
        If selected Is Nothing Then Return 0
        Return CShort(selected.Messages.Count)
    End Function

    Public Sub R_SMS(ByVal markRead As Boolean, ByVal index As Short, ByRef center As String, ByRef type As String, ByRef mobile As String, ByRef time As String, ByRef text As String)
        If selected Is Nothing Then Return
        Dim sms = selected.Messages.Find(Function(m) m.Index = index)
        If sms Is Nothing Then Return
        center = selected.ServiceCentre
        type = sms.Status
        mobile = sms.Number
        time = Stamp(sms.Time)
        text = sms.Text
        If markRead AndAlso sms.Status = "REC UNREAD" Then sms.Status = "REC READ"
    End Sub

    ' Type 0 deletes by index; 1 to 3 delete the first one, two or three of these statuses; 4 all.
    Public Function SMS_Delete(ByVal index As Short, ByVal type As Integer) As Boolean
        If selected Is Nothing Then Return False
        Select Case type
            Case 0
                Return selected.Messages.RemoveAll(Function(m) m.Index = index) > 0
            Case 1 To 3
                Dim statuses = {"REC READ", "STO SENT", "STO UNSENT"}.Take(type).ToList()
                selected.Messages.RemoveAll(Function(m) statuses.Contains(m.Status))
            Case 4
                selected.Messages.Clear()
            Case Else
                Return False
        End Select
        Return True
    End Function

    Public Function GSM_MSG(ByRef code As Integer, ByRef mode As Integer) As String
        If lastSent Is Nothing Then Return ""
        code = lastSent.Index
        mode = If(selected.PduMode, 1, 0)
        Return lastSent.Text
    End Function

    Public Function GSM_Dial_NO(ByVal code As String, ByVal number As String, ByRef reply As String) As Boolean
        If Not GSM_Ready() OrElse Not IsDigits(code) OrElse Not IsDigits(number) Then Return False
        reply = "+" & code & number
        Return True
    End Function

    Private Shared Function IsDigits(ByVal value As String) As Boolean
        Return value <> "" AndAlso value.All(Function(c) c >= "0"c AndAlso c <= "9"c)
    End Function

    Private Shared Function Stamp(ByVal time As DateTime) As String
        Return time.ToString("yy/MM/dd,HH:mm:ss", CultureInfo.InvariantCulture)
    End Function
End Class
