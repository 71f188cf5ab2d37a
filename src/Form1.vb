' Each button handler forwards one request to MS_I1 and shows what comes back in the form's text
' boxes, check boxes or radio buttons. Handlers whose call returns a Boolean write the success
' text or the not-done text into the first status bar item. All of these handlers share that item,
' so each result replaces the one before it. Handlers that read numbers from text boxes catch only
' FormatException and OverflowException from the conversions. When input fails to convert, MS_I1
' is not called and the not-done text is shown.
Public Partial Class Form1

    Private Sub SendCMDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendCMDButton.Click
        SCMD_DataEdit.Text = MS_I1.SMS_Dev_INFO
    End Sub

    Private Sub SoftVerButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftVerButton1.Click
        SoftVerEdit1.Text = MS_I1.SMS_Soft_Ver
    End Sub

    Private Sub SearchDevicesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchDevicesButton.Click
        NumberOfDevicesEdit.Text = MS_I1.SMS_Device_Count.ToString()
    End Sub

    Private Sub SelectDeviceButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectDeviceButton.Click
        ' Accepts only whole numbers 0 to 32767. Empty or negative text fails in ToUInt16, and
        ' values above 32767 fail in CShort, both before the control is called; the status bar
        ' then shows that it was not done.
        Try
            SelectDeviceEdit.Text = MS_I1.SMS_Select_Device(CShort(Convert.ToUInt16(DeviceNumberEdit1.Text)))
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            StatusBar1.Items(0).Text = "انجام نشد"
        End Try
    End Sub

    Private Sub SendSMSTypeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendSMSTypeButton.Click
        ' The radio button's Checked state goes straight in as the Boolean argument, so the mode
        ' requested follows whichever option is selected when the button is pressed.
        If MS_I1.SMS_PDU_Mode(PDURadioButton.Checked) Then
            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
        Else
            StatusBar1.Items(0).Text = "انجام نشد"

        End If

    End Sub

    Private Sub DialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DialButton.Click
        Dim reply As String
        ' The reply starts as a single space, so a non-Nothing string is passed in. If the call
        ' leaves it as it is, the status bar shows only that space after the separator.
        reply = " "
        If MS_I1.GSM_Dial_NO(Dial_Code_Edit.Text, DialEdit.Text, reply) Then
            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
        Else
            StatusBar1.Items(0).Text = "انجام نشد"
        End If
        ' The reply is appended after either outcome, so whatever the control leaves in it shows
        ' beside the result.
        StatusBar1.Items(0).Text = StatusBar1.Items(0).Text & "     " & reply

    End Sub

    Private Sub DelSMSButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelSMSButton.Click
        Try
            ' Convert.ToInt16 accepts -32768 to 32767; text such as "abc" or an empty box throws
            ' FormatException and lands in the catch. The combo box's SelectedIndex is passed
            ' unchanged as the delete type, including -1 when nothing is selected.
            If MS_I1.SMS_Delete(Convert.ToInt16(DelSMSEdit.Text), DelType_ComboBox.SelectedIndex) Then
                StatusBar1.Items(0).Text = "با موفقیت انجام شد"
            Else
                StatusBar1.Items(0).Text = "انجام نشد"

            End If
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            StatusBar1.Items(0).Text = "انجام نشد"
        End Try

    End Sub

    Private Sub R_SMSButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_SMSButton.Click
        Dim center, smsType, MOB As String
        Dim smsDate, smsText As String
        ' All five outputs start as a single space, so every box written below gets a non-Nothing
        ' string even if the call does not fill it.
        center = " "
        smsType = " "
        MOB = " "
        smsDate = " "
        smsText = " "
        Try
            ' The value R_SMS returns is not examined, so after a successful conversion the status
            ' bar keeps whatever text it already had.
            MS_I1.R_SMS(True, Convert.ToInt16(smsindxedit.Text), center, smsType, MOB, smsDate, smsText)
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            StatusBar1.Items(0).Text = "انجام نشد"
        End Try

        ' These assignments run even after the catch. For example, "abc" in the index box throws
        ' FormatException, R_SMS is never called, and each of the five boxes is overwritten with
        ' the single-space seed.
        smstypeedit.Text = smsType
        mobedit.Text = MOB
        smscenter.Text = center
        smsdateedit.Text = smsDate
        readsmstextedit.Text = smsText
    End Sub

    Private Sub Send_SMS_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Send_SMS_Button.Click
        If MS_I1.Send_SMS_PDU(S_Code_SMS_Edit.Text, S_Mob_Edit.Text, SMS_Text_Edit.Text) Then
            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
        Else
            StatusBar1.Items(0).Text = "انجام نشد"
        End If

    End Sub

    Private Sub SetDateTimeBitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetDateTimeBitBtn.Click
        ' All six boxes must parse as Int16. One bad field fails before the control is called, so
        ' nothing is sent and the status bar shows that it was not done.
        Try
            If MS_I1.Set_GSM_Date_Time(Convert.ToInt16(yearedit.Text), Convert.ToInt16(monthedit.Text), Convert.ToInt16(dayedit.Text), Convert.ToInt16(houredit.Text), Convert.ToInt16(minedit.Text), Convert.ToInt16(secedit.Text)) Then
                StatusBar1.Items(0).Text = "با موفقیت انجام شد"
            Else
                StatusBar1.Items(0).Text = "انجام نشد"
            End If
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
            StatusBar1.Items(0).Text = "انجام نشد"
        End Try

    End Sub

    Private Sub RedSMSNOBitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedSMSNOBitBtn.Click
        ReadNOSMSEdit.Text = MS_I1.Get_SMS_NO.ToString()
    End Sub

    Private Sub SignalBitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignalBitBtn.Click
        SigQualityEdit.Text = MS_I1.GSM_Signal
    End Sub

    Private Sub GSMSMSBitBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GSMSMSBitBtn.Click
        Dim lCode As Integer
        Dim TheMod As Integer
        ' Both locals start at 0 and are passed in, but their values after the call are not used;
        ' only the returned text is shown.
        GSMSMSEdit.Text = MS_I1.GSM_MSG(lCode, TheMod)
    End Sub

    Private Sub R_Date_TimeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Date_TimeButton.Click
        GDateTimeTextBox.Text = MS_I1.R_GSM_Date_Time
    End Sub

    Private Sub R_charge_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_charge_Button.Click
        Dim percent, voltage As Integer
        ' percent and voltage start at 0, and the two boxes are written only on success, so a
        ' failed read leaves their previous contents in place.
        If MS_I1.SMS_Battery(percent, voltage) Then
            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
            R_Percent_Edit.Text = Convert.ToString(percent)
            R_Volte_Edit.Text = Convert.ToString(voltage)
        Else
            StatusBar1.Items(0).Text = "انجام نشد"

        End If

    End Sub

    Private Sub Charge_Status_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Charge_Status_Button.Click
        Dim chargeStatus As Short
        If MS_I1.SMS_Bat_charging(chargeStatus) Then
            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
            ' Only 0 and 1 change the radio buttons. Any other returned value leaves both buttons
            ' as they were, even though the status bar reports success.
            If chargeStatus = 1 Then
                SharghRadioButton.Checked = True
            End If
            If chargeStatus = 0 Then
                NoSharghRadioButton.Checked = True
            End If
        Else
            StatusBar1.Items(0).Text = "انجام نشد"
        End If

    End Sub

    Private Sub Modem_Connect_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modem_Connect_Button.Click
        ' The Boolean result goes straight into the check box, and the status bar is not updated.
        ModemConnectCheckBox.Checked = MS_I1.GSM_Test_Connect
    End Sub

    Private Sub Modem_Ready_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Modem_Ready_Button.Click
        ModemReadyCheckBox.Checked = MS_I1.GSM_Ready
    End Sub

    Private Sub Set_Char_Type_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set_Char_Type_Button.Click
        ' The index is shifted by one, so the first combo item sends 1 and the third sends 3. With
        ' no selection, SelectedIndex is -1 and the call receives 0.
        If MS_I1.SMS_Char_Mode(CShort(Set_CharType_ComboBox.SelectedIndex + 1)) Then

            StatusBar1.Items(0).Text = "با موفقیت انجام شد"
        Else
            StatusBar1.Items(0).Text = "انجام نشد"
        End If

    End Sub

    Private Sub GSM_OFF_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GSM_OFF_Button.Click
        ' Any result of this call is discarded and no status text is written, so the status bar
        ' still shows the previous handler's outcome. The ON handler below behaves the same way.
        MS_I1.GSM_OFF()
    End Sub

    Private Sub GSM_ON_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GSM_ON_Button.Click
        MS_I1.GSM_ON()
    End Sub
End Class
