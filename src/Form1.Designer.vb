<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GSMSMSEdit = New System.Windows.Forms.TextBox
        Me.GSMSMSBitBtn = New System.Windows.Forms.Button
        Me.StatusBar1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.DialEdit = New System.Windows.Forms.TextBox
        Me.DialButton = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Dial_Code_Edit = New System.Windows.Forms.TextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Charge_Status_Button = New System.Windows.Forms.Button
        Me.NoSharghRadioButton = New System.Windows.Forms.RadioButton
        Me.SharghRadioButton = New System.Windows.Forms.RadioButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.R_Percent_Edit = New System.Windows.Forms.TextBox
        Me.R_charge_Button = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.R_Volte_Edit = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SMS_Text_Edit = New System.Windows.Forms.TextBox
        Me.S_Code_SMS_Edit = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.S_Mob_Edit = New System.Windows.Forms.TextBox
        Me.Send_SMS_Button = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.readsmstextedit = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.smsdateedit = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.smstypeedit = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.smscenter = New System.Windows.Forms.TextBox
        Me.smsindxedit = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.mobedit = New System.Windows.Forms.TextBox
        Me.R_SMSButton = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Set_Char_Type_Button = New System.Windows.Forms.Button
        Me.Set_CharType_ComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.SignalBitBtn = New System.Windows.Forms.Button
        Me.SigQualityEdit = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RedSMSNOBitBtn = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.ReadNOSMSEdit = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.DelSMSButton = New System.Windows.Forms.Button
        Me.DelType_ComboBox = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.DelSMSEdit = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GDateTimeTextBox = New System.Windows.Forms.TextBox
        Me.R_Date_TimeButton = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.secedit = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.dayedit = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.minedit = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.monthedit = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.houredit = New System.Windows.Forms.TextBox
        Me.SetDateTimeBitBtn = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.yearedit = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ModemTextRadioButton = New System.Windows.Forms.RadioButton
        Me.PDURadioButton = New System.Windows.Forms.RadioButton
        Me.SendSMSTypeButton = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Modem_Ready_Button = New System.Windows.Forms.Button
        Me.ModemReadyCheckBox = New System.Windows.Forms.CheckBox
        Me.Modem_Connect_Button = New System.Windows.Forms.Button
        Me.ModemConnectCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.SelectDeviceEdit = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.SelectDeviceButton = New System.Windows.Forms.Button
        Me.DeviceNumberEdit1 = New System.Windows.Forms.TextBox
        Me.SearchDevicesButton = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumberOfDevicesEdit = New System.Windows.Forms.TextBox
        Me.SoftVerButton1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.SoftVerEdit1 = New System.Windows.Forms.TextBox
        Me.SendCMDButton = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SCMD_DataEdit = New System.Windows.Forms.TextBox
        Me.MS_I1 = New AxMS_SMS.AxMS_SMS_BAN
        Me.GSM_OFF_Button = New System.Windows.Forms.Button
        Me.GSM_ON_Button = New System.Windows.Forms.Button
        Me.GroupBox13.SuspendLayout()
        Me.StatusBar1.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.MS_I1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.GSMSMSEdit)
        Me.GroupBox13.Controls.Add(Me.GSMSMSBitBtn)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 372)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox13.Size = New System.Drawing.Size(433, 49)
        Me.GroupBox13.TabIndex = 33
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "آخرین پیغام ارسال شده از سمت مودم"
        '
        'GSMSMSEdit
        '
        Me.GSMSMSEdit.Location = New System.Drawing.Point(95, 21)
        Me.GSMSMSEdit.Name = "GSMSMSEdit"
        Me.GSMSMSEdit.Size = New System.Drawing.Size(313, 20)
        Me.GSMSMSEdit.TabIndex = 16
        '
        'GSMSMSBitBtn
        '
        Me.GSMSMSBitBtn.Location = New System.Drawing.Point(6, 16)
        Me.GSMSMSBitBtn.Name = "GSMSMSBitBtn"
        Me.GSMSMSBitBtn.Size = New System.Drawing.Size(82, 23)
        Me.GSMSMSBitBtn.TabIndex = 5
        Me.GSMSMSBitBtn.Text = "خواندن پیغام"
        Me.GSMSMSBitBtn.UseVisualStyleBackColor = True
        '
        'StatusBar1
        '
        Me.StatusBar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusBar1.Location = New System.Drawing.Point(0, 437)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1027, 22)
        Me.StatusBar1.TabIndex = 35
        Me.StatusBar1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(34, 17)
        Me.ToolStripStatusLabel1.Text = "none"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label18)
        Me.GroupBox14.Controls.Add(Me.DialEdit)
        Me.GroupBox14.Controls.Add(Me.DialButton)
        Me.GroupBox14.Controls.Add(Me.Label16)
        Me.GroupBox14.Controls.Add(Me.Dial_Code_Edit)
        Me.GroupBox14.Location = New System.Drawing.Point(849, 275)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox14.Size = New System.Drawing.Size(167, 121)
        Me.GroupBox14.TabIndex = 29
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "تماس"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(103, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 13)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "شماره تماس"
        '
        'DialEdit
        '
        Me.DialEdit.Location = New System.Drawing.Point(6, 52)
        Me.DialEdit.Name = "DialEdit"
        Me.DialEdit.Size = New System.Drawing.Size(97, 20)
        Me.DialEdit.TabIndex = 6
        Me.DialEdit.Text = "9121234567"
        '
        'DialButton
        '
        Me.DialButton.Location = New System.Drawing.Point(19, 85)
        Me.DialButton.Name = "DialButton"
        Me.DialButton.Size = New System.Drawing.Size(80, 27)
        Me.DialButton.TabIndex = 5
        Me.DialButton.Text = "ارسال"
        Me.DialButton.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(105, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "کد کشور"
        '
        'Dial_Code_Edit
        '
        Me.Dial_Code_Edit.Location = New System.Drawing.Point(50, 25)
        Me.Dial_Code_Edit.Name = "Dial_Code_Edit"
        Me.Dial_Code_Edit.Size = New System.Drawing.Size(55, 20)
        Me.Dial_Code_Edit.TabIndex = 0
        Me.Dial_Code_Edit.Text = "98"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Charge_Status_Button)
        Me.GroupBox10.Controls.Add(Me.NoSharghRadioButton)
        Me.GroupBox10.Controls.Add(Me.SharghRadioButton)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.R_Percent_Edit)
        Me.GroupBox10.Controls.Add(Me.R_charge_Button)
        Me.GroupBox10.Controls.Add(Me.Label13)
        Me.GroupBox10.Controls.Add(Me.R_Volte_Edit)
        Me.GroupBox10.Location = New System.Drawing.Point(849, 13)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox10.Size = New System.Drawing.Size(161, 248)
        Me.GroupBox10.TabIndex = 34
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "وضعیت باتری"
        '
        'Charge_Status_Button
        '
        Me.Charge_Status_Button.Location = New System.Drawing.Point(33, 200)
        Me.Charge_Status_Button.Name = "Charge_Status_Button"
        Me.Charge_Status_Button.Size = New System.Drawing.Size(104, 27)
        Me.Charge_Status_Button.TabIndex = 10
        Me.Charge_Status_Button.Text = "وضعیت شارژ شدن"
        Me.Charge_Status_Button.UseVisualStyleBackColor = True
        '
        'NoSharghRadioButton
        '
        Me.NoSharghRadioButton.AutoSize = True
        Me.NoSharghRadioButton.Location = New System.Drawing.Point(44, 169)
        Me.NoSharghRadioButton.Name = "NoSharghRadioButton"
        Me.NoSharghRadioButton.Size = New System.Drawing.Size(89, 17)
        Me.NoSharghRadioButton.TabIndex = 9
        Me.NoSharghRadioButton.Text = "شارژ می شود"
        Me.NoSharghRadioButton.UseVisualStyleBackColor = True
        '
        'SharghRadioButton
        '
        Me.SharghRadioButton.AutoSize = True
        Me.SharghRadioButton.Checked = True
        Me.SharghRadioButton.Location = New System.Drawing.Point(40, 146)
        Me.SharghRadioButton.Name = "SharghRadioButton"
        Me.SharghRadioButton.Size = New System.Drawing.Size(93, 17)
        Me.SharghRadioButton.TabIndex = 8
        Me.SharghRadioButton.TabStop = True
        Me.SharghRadioButton.Text = "شارژ نمی شود"
        Me.SharghRadioButton.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(95, 47)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "درصد شارژ"
        '
        'R_Percent_Edit
        '
        Me.R_Percent_Edit.Location = New System.Drawing.Point(40, 46)
        Me.R_Percent_Edit.Name = "R_Percent_Edit"
        Me.R_Percent_Edit.Size = New System.Drawing.Size(55, 20)
        Me.R_Percent_Edit.TabIndex = 6
        '
        'R_charge_Button
        '
        Me.R_charge_Button.Location = New System.Drawing.Point(40, 86)
        Me.R_charge_Button.Name = "R_charge_Button"
        Me.R_charge_Button.Size = New System.Drawing.Size(80, 27)
        Me.R_charge_Button.TabIndex = 5
        Me.R_charge_Button.Text = "میزان شارژ"
        Me.R_charge_Button.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(94, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "ولتاژ"
        '
        'R_Volte_Edit
        '
        Me.R_Volte_Edit.Location = New System.Drawing.Point(39, 20)
        Me.R_Volte_Edit.Name = "R_Volte_Edit"
        Me.R_Volte_Edit.Size = New System.Drawing.Size(55, 20)
        Me.R_Volte_Edit.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.SMS_Text_Edit)
        Me.GroupBox4.Controls.Add(Me.S_Code_SMS_Edit)
        Me.GroupBox4.Controls.Add(Me.Label32)
        Me.GroupBox4.Controls.Add(Me.S_Mob_Edit)
        Me.GroupBox4.Controls.Add(Me.Send_SMS_Button)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Location = New System.Drawing.Point(423, 275)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox4.Size = New System.Drawing.Size(416, 74)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "ارسال پیامک"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(332, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "متن پیامک"
        '
        'SMS_Text_Edit
        '
        Me.SMS_Text_Edit.Location = New System.Drawing.Point(15, 49)
        Me.SMS_Text_Edit.Name = "SMS_Text_Edit"
        Me.SMS_Text_Edit.Size = New System.Drawing.Size(313, 20)
        Me.SMS_Text_Edit.TabIndex = 16
        '
        'S_Code_SMS_Edit
        '
        Me.S_Code_SMS_Edit.Location = New System.Drawing.Point(276, 23)
        Me.S_Code_SMS_Edit.Name = "S_Code_SMS_Edit"
        Me.S_Code_SMS_Edit.Size = New System.Drawing.Size(50, 20)
        Me.S_Code_SMS_Edit.TabIndex = 8
        Me.S_Code_SMS_Edit.Text = "98"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(200, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 13)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "شماره همراه"
        '
        'S_Mob_Edit
        '
        Me.S_Mob_Edit.Location = New System.Drawing.Point(96, 23)
        Me.S_Mob_Edit.Name = "S_Mob_Edit"
        Me.S_Mob_Edit.Size = New System.Drawing.Size(100, 20)
        Me.S_Mob_Edit.TabIndex = 6
        Me.S_Mob_Edit.Text = "9121234567"
        '
        'Send_SMS_Button
        '
        Me.Send_SMS_Button.Location = New System.Drawing.Point(6, 16)
        Me.Send_SMS_Button.Name = "Send_SMS_Button"
        Me.Send_SMS_Button.Size = New System.Drawing.Size(82, 27)
        Me.Send_SMS_Button.TabIndex = 5
        Me.Send_SMS_Button.Text = "ارسال"
        Me.Send_SMS_Button.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(332, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(49, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "کد کشور"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Controls.Add(Me.readsmstextedit)
        Me.GroupBox12.Controls.Add(Me.Label20)
        Me.GroupBox12.Controls.Add(Me.smsdateedit)
        Me.GroupBox12.Controls.Add(Me.Label21)
        Me.GroupBox12.Controls.Add(Me.smstypeedit)
        Me.GroupBox12.Controls.Add(Me.Label22)
        Me.GroupBox12.Controls.Add(Me.smscenter)
        Me.GroupBox12.Controls.Add(Me.smsindxedit)
        Me.GroupBox12.Controls.Add(Me.Label24)
        Me.GroupBox12.Controls.Add(Me.mobedit)
        Me.GroupBox12.Controls.Add(Me.R_SMSButton)
        Me.GroupBox12.Controls.Add(Me.Label25)
        Me.GroupBox12.Location = New System.Drawing.Point(414, 127)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox12.Size = New System.Drawing.Size(416, 130)
        Me.GroupBox12.TabIndex = 30
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "خواندن پیامک"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(332, 106)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "متن پیامک"
        '
        'readsmstextedit
        '
        Me.readsmstextedit.Location = New System.Drawing.Point(15, 103)
        Me.readsmstextedit.Name = "readsmstextedit"
        Me.readsmstextedit.Size = New System.Drawing.Size(313, 20)
        Me.readsmstextedit.TabIndex = 16
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(150, 52)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(72, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "تاریخ و ساعت"
        '
        'smsdateedit
        '
        Me.smsdateedit.Location = New System.Drawing.Point(15, 49)
        Me.smsdateedit.Name = "smsdateedit"
        Me.smsdateedit.Size = New System.Drawing.Size(129, 20)
        Me.smsdateedit.TabIndex = 14
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(148, 77)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 13)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "نوع پیامک"
        '
        'smstypeedit
        '
        Me.smstypeedit.Location = New System.Drawing.Point(15, 74)
        Me.smstypeedit.Name = "smstypeedit"
        Me.smstypeedit.Size = New System.Drawing.Size(129, 20)
        Me.smstypeedit.TabIndex = 12
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(341, 79)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "مرکز پیامک"
        '
        'smscenter
        '
        Me.smscenter.Location = New System.Drawing.Point(228, 74)
        Me.smscenter.Name = "smscenter"
        Me.smscenter.Size = New System.Drawing.Size(100, 20)
        Me.smscenter.TabIndex = 10
        '
        'smsindxedit
        '
        Me.smsindxedit.Location = New System.Drawing.Point(198, 19)
        Me.smsindxedit.Name = "smsindxedit"
        Me.smsindxedit.Size = New System.Drawing.Size(37, 20)
        Me.smsindxedit.TabIndex = 8
        Me.smsindxedit.Text = "1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(332, 51)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "شماره همراه"
        '
        'mobedit
        '
        Me.mobedit.Location = New System.Drawing.Point(228, 48)
        Me.mobedit.Name = "mobedit"
        Me.mobedit.Size = New System.Drawing.Size(100, 20)
        Me.mobedit.TabIndex = 6
        '
        'R_SMSButton
        '
        Me.R_SMSButton.Location = New System.Drawing.Point(71, 12)
        Me.R_SMSButton.Name = "R_SMSButton"
        Me.R_SMSButton.Size = New System.Drawing.Size(100, 23)
        Me.R_SMSButton.TabIndex = 5
        Me.R_SMSButton.Text = "خواندن پیامک"
        Me.R_SMSButton.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(239, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "شماره پیامک"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.Set_Char_Type_Button)
        Me.GroupBox11.Controls.Add(Me.Set_CharType_ComboBox)
        Me.GroupBox11.Location = New System.Drawing.Point(600, 76)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox11.Size = New System.Drawing.Size(234, 46)
        Me.GroupBox11.TabIndex = 25
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "تنظیم نوع کاراکتر"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(191, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 13)
        Me.Label19.TabIndex = 7
        Me.Label19.Text = "انتخاب"
        '
        'Set_Char_Type_Button
        '
        Me.Set_Char_Type_Button.Location = New System.Drawing.Point(0, 13)
        Me.Set_Char_Type_Button.Name = "Set_Char_Type_Button"
        Me.Set_Char_Type_Button.Size = New System.Drawing.Size(80, 27)
        Me.Set_Char_Type_Button.TabIndex = 5
        Me.Set_Char_Type_Button.Text = "ثبت"
        Me.Set_Char_Type_Button.UseVisualStyleBackColor = True
        '
        'Set_CharType_ComboBox
        '
        Me.Set_CharType_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Set_CharType_ComboBox.FormattingEnabled = True
        Me.Set_CharType_ComboBox.Items.AddRange(New Object() {"GSM", "HEX", "IRA", "PCCP437", "8859-1", "UCS2"})
        Me.Set_CharType_ComboBox.Location = New System.Drawing.Point(85, 18)
        Me.Set_CharType_ComboBox.Name = "Set_CharType_ComboBox"
        Me.Set_CharType_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.Set_CharType_ComboBox.TabIndex = 4
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.SignalBitBtn)
        Me.GroupBox9.Controls.Add(Me.SigQualityEdit)
        Me.GroupBox9.Location = New System.Drawing.Point(726, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox9.Size = New System.Drawing.Size(108, 69)
        Me.GroupBox9.TabIndex = 28
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "سیگنال سیم کارت"
        '
        'SignalBitBtn
        '
        Me.SignalBitBtn.Location = New System.Drawing.Point(8, 39)
        Me.SignalBitBtn.Name = "SignalBitBtn"
        Me.SignalBitBtn.Size = New System.Drawing.Size(80, 27)
        Me.SignalBitBtn.TabIndex = 5
        Me.SignalBitBtn.Text = "شدت سیگنال"
        Me.SignalBitBtn.UseVisualStyleBackColor = True
        '
        'SigQualityEdit
        '
        Me.SigQualityEdit.Location = New System.Drawing.Point(8, 18)
        Me.SigQualityEdit.Name = "SigQualityEdit"
        Me.SigQualityEdit.Size = New System.Drawing.Size(82, 20)
        Me.SigQualityEdit.TabIndex = 0
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RedSMSNOBitBtn)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.ReadNOSMSEdit)
        Me.GroupBox8.Location = New System.Drawing.Point(599, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox8.Size = New System.Drawing.Size(121, 70)
        Me.GroupBox8.TabIndex = 26
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "خواندن تعداد پیامک"
        '
        'RedSMSNOBitBtn
        '
        Me.RedSMSNOBitBtn.Location = New System.Drawing.Point(6, 39)
        Me.RedSMSNOBitBtn.Name = "RedSMSNOBitBtn"
        Me.RedSMSNOBitBtn.Size = New System.Drawing.Size(80, 27)
        Me.RedSMSNOBitBtn.TabIndex = 5
        Me.RedSMSNOBitBtn.Text = "تعداد پیامک"
        Me.RedSMSNOBitBtn.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(61, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "تعداد پیامک"
        '
        'ReadNOSMSEdit
        '
        Me.ReadNOSMSEdit.Location = New System.Drawing.Point(6, 16)
        Me.ReadNOSMSEdit.Name = "ReadNOSMSEdit"
        Me.ReadNOSMSEdit.Size = New System.Drawing.Size(55, 20)
        Me.ReadNOSMSEdit.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.DelSMSButton)
        Me.GroupBox7.Controls.Add(Me.DelType_ComboBox)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.DelSMSEdit)
        Me.GroupBox7.Location = New System.Drawing.Point(414, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox7.Size = New System.Drawing.Size(180, 116)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "حذف پیامک"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(106, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "حذف بر اساس"
        '
        'DelSMSButton
        '
        Me.DelSMSButton.Location = New System.Drawing.Point(35, 78)
        Me.DelSMSButton.Name = "DelSMSButton"
        Me.DelSMSButton.Size = New System.Drawing.Size(80, 27)
        Me.DelSMSButton.TabIndex = 5
        Me.DelSMSButton.Text = "حذف"
        Me.DelSMSButton.UseVisualStyleBackColor = True
        '
        'DelType_ComboBox
        '
        Me.DelType_ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DelType_ComboBox.FormattingEnabled = True
        Me.DelType_ComboBox.Items.AddRange(New Object() {"با شماره پيامک", "پيام خوانده شده", "پيامک خوانده و ارسال شده", "خوانده،ارسال شده و ارسال نشده", "تمام پيام"})
        Me.DelType_ComboBox.Location = New System.Drawing.Point(6, 46)
        Me.DelType_ComboBox.Name = "DelType_ComboBox"
        Me.DelType_ComboBox.Size = New System.Drawing.Size(100, 21)
        Me.DelType_ComboBox.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(94, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "شماره پیامک"
        '
        'DelSMSEdit
        '
        Me.DelSMSEdit.Location = New System.Drawing.Point(6, 16)
        Me.DelSMSEdit.Name = "DelSMSEdit"
        Me.DelSMSEdit.Size = New System.Drawing.Size(82, 20)
        Me.DelSMSEdit.TabIndex = 0
        Me.DelSMSEdit.Text = "1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GDateTimeTextBox)
        Me.GroupBox6.Controls.Add(Me.R_Date_TimeButton)
        Me.GroupBox6.Location = New System.Drawing.Point(2, 226)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox6.Size = New System.Drawing.Size(255, 49)
        Me.GroupBox6.TabIndex = 31
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "خواندن تاریخ و ساعت "
        '
        'GDateTimeTextBox
        '
        Me.GDateTimeTextBox.Location = New System.Drawing.Point(104, 19)
        Me.GDateTimeTextBox.Name = "GDateTimeTextBox"
        Me.GDateTimeTextBox.Size = New System.Drawing.Size(144, 20)
        Me.GDateTimeTextBox.TabIndex = 12
        '
        'R_Date_TimeButton
        '
        Me.R_Date_TimeButton.Location = New System.Drawing.Point(7, 12)
        Me.R_Date_TimeButton.Name = "R_Date_TimeButton"
        Me.R_Date_TimeButton.Size = New System.Drawing.Size(91, 33)
        Me.R_Date_TimeButton.TabIndex = 5
        Me.R_Date_TimeButton.Text = "تاریخ و ساعت"
        Me.R_Date_TimeButton.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.secedit)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.dayedit)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.minedit)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.monthedit)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.houredit)
        Me.GroupBox5.Controls.Add(Me.SetDateTimeBitBtn)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.yearedit)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 281)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox5.Size = New System.Drawing.Size(415, 68)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "تنظیم تاریخ و ساعت "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(203, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "ثانیه"
        '
        'secedit
        '
        Me.secedit.Location = New System.Drawing.Point(159, 45)
        Me.secedit.Name = "secedit"
        Me.secedit.Size = New System.Drawing.Size(40, 20)
        Me.secedit.TabIndex = 14
        Me.secedit.Text = "17"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(203, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "روز"
        '
        'dayedit
        '
        Me.dayedit.Location = New System.Drawing.Point(159, 19)
        Me.dayedit.Name = "dayedit"
        Me.dayedit.Size = New System.Drawing.Size(40, 20)
        Me.dayedit.TabIndex = 12
        Me.dayedit.Text = "12"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(280, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "دقیقه"
        '
        'minedit
        '
        Me.minedit.Location = New System.Drawing.Point(236, 45)
        Me.minedit.Name = "minedit"
        Me.minedit.Size = New System.Drawing.Size(40, 20)
        Me.minedit.TabIndex = 10
        Me.minedit.Text = "17"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(280, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 13)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "ماه"
        '
        'monthedit
        '
        Me.monthedit.Location = New System.Drawing.Point(236, 19)
        Me.monthedit.Name = "monthedit"
        Me.monthedit.Size = New System.Drawing.Size(40, 20)
        Me.monthedit.TabIndex = 8
        Me.monthedit.Text = "10"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(366, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "ساعت"
        '
        'houredit
        '
        Me.houredit.Location = New System.Drawing.Point(322, 45)
        Me.houredit.Name = "houredit"
        Me.houredit.Size = New System.Drawing.Size(40, 20)
        Me.houredit.TabIndex = 6
        Me.houredit.Text = "17"
        '
        'SetDateTimeBitBtn
        '
        Me.SetDateTimeBitBtn.Location = New System.Drawing.Point(6, 22)
        Me.SetDateTimeBitBtn.Name = "SetDateTimeBitBtn"
        Me.SetDateTimeBitBtn.Size = New System.Drawing.Size(125, 39)
        Me.SetDateTimeBitBtn.TabIndex = 5
        Me.SetDateTimeBitBtn.Text = "تاریخ و ساعت"
        Me.SetDateTimeBitBtn.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(366, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "سال"
        '
        'yearedit
        '
        Me.yearedit.Location = New System.Drawing.Point(322, 19)
        Me.yearedit.Name = "yearedit"
        Me.yearedit.Size = New System.Drawing.Size(40, 20)
        Me.yearedit.TabIndex = 0
        Me.yearedit.Text = "17"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ModemTextRadioButton)
        Me.GroupBox3.Controls.Add(Me.PDURadioButton)
        Me.GroupBox3.Controls.Add(Me.SendSMSTypeButton)
        Me.GroupBox3.Location = New System.Drawing.Point(266, 165)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox3.Size = New System.Drawing.Size(142, 106)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "انتخاب نوع پیامک"
        '
        'ModemTextRadioButton
        '
        Me.ModemTextRadioButton.AutoSize = True
        Me.ModemTextRadioButton.Location = New System.Drawing.Point(17, 42)
        Me.ModemTextRadioButton.Name = "ModemTextRadioButton"
        Me.ModemTextRadioButton.Size = New System.Drawing.Size(121, 17)
        Me.ModemTextRadioButton.TabIndex = 7
        Me.ModemTextRadioButton.Text = " پیامک انگلیسی متنی"
        Me.ModemTextRadioButton.UseVisualStyleBackColor = True
        '
        'PDURadioButton
        '
        Me.PDURadioButton.AutoSize = True
        Me.PDURadioButton.Checked = True
        Me.PDURadioButton.Location = New System.Drawing.Point(20, 19)
        Me.PDURadioButton.Name = "PDURadioButton"
        Me.PDURadioButton.Size = New System.Drawing.Size(115, 17)
        Me.PDURadioButton.TabIndex = 6
        Me.PDURadioButton.TabStop = True
        Me.PDURadioButton.Text = "پیامک PDU(فارسی)"
        Me.PDURadioButton.UseVisualStyleBackColor = True
        '
        'SendSMSTypeButton
        '
        Me.SendSMSTypeButton.Location = New System.Drawing.Point(21, 66)
        Me.SendSMSTypeButton.Name = "SendSMSTypeButton"
        Me.SendSMSTypeButton.Size = New System.Drawing.Size(105, 28)
        Me.SendSMSTypeButton.TabIndex = 5
        Me.SendSMSTypeButton.Text = "تنظیم نوع ارسال پیامک"
        Me.SendSMSTypeButton.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Modem_Ready_Button)
        Me.GroupBox2.Controls.Add(Me.ModemReadyCheckBox)
        Me.GroupBox2.Controls.Add(Me.Modem_Connect_Button)
        Me.GroupBox2.Controls.Add(Me.ModemConnectCheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(270, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(138, 153)
        Me.GroupBox2.TabIndex = 22
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "وضیت مودم"
        '
        'Modem_Ready_Button
        '
        Me.Modem_Ready_Button.Location = New System.Drawing.Point(17, 111)
        Me.Modem_Ready_Button.Name = "Modem_Ready_Button"
        Me.Modem_Ready_Button.Size = New System.Drawing.Size(116, 27)
        Me.Modem_Ready_Button.TabIndex = 7
        Me.Modem_Ready_Button.Text = "مودم آماده است"
        Me.Modem_Ready_Button.UseVisualStyleBackColor = True
        '
        'ModemReadyCheckBox
        '
        Me.ModemReadyCheckBox.AutoSize = True
        Me.ModemReadyCheckBox.Location = New System.Drawing.Point(25, 88)
        Me.ModemReadyCheckBox.Name = "ModemReadyCheckBox"
        Me.ModemReadyCheckBox.Size = New System.Drawing.Size(97, 17)
        Me.ModemReadyCheckBox.TabIndex = 6
        Me.ModemReadyCheckBox.Text = "مودم آماده است"
        Me.ModemReadyCheckBox.UseVisualStyleBackColor = True
        '
        'Modem_Connect_Button
        '
        Me.Modem_Connect_Button.Location = New System.Drawing.Point(17, 45)
        Me.Modem_Connect_Button.Name = "Modem_Connect_Button"
        Me.Modem_Connect_Button.Size = New System.Drawing.Size(115, 27)
        Me.Modem_Connect_Button.TabIndex = 5
        Me.Modem_Connect_Button.Text = "وضعیت اتصال مودم"
        Me.Modem_Connect_Button.UseVisualStyleBackColor = True
        '
        'ModemConnectCheckBox
        '
        Me.ModemConnectCheckBox.AutoSize = True
        Me.ModemConnectCheckBox.Location = New System.Drawing.Point(24, 22)
        Me.ModemConnectCheckBox.Name = "ModemConnectCheckBox"
        Me.ModemConnectCheckBox.Size = New System.Drawing.Size(98, 17)
        Me.ModemConnectCheckBox.TabIndex = 3
        Me.ModemConnectCheckBox.Text = "مودم متصل است"
        Me.ModemConnectCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.SelectDeviceEdit)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.SelectDeviceButton)
        Me.GroupBox1.Controls.Add(Me.DeviceNumberEdit1)
        Me.GroupBox1.Controls.Add(Me.SearchDevicesButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.NumberOfDevicesEdit)
        Me.GroupBox1.Controls.Add(Me.SoftVerButton1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.SoftVerEdit1)
        Me.GroupBox1.Controls.Add(Me.SendCMDButton)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.SCMD_DataEdit)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox1.Size = New System.Drawing.Size(258, 166)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "انتخاب دستگاه"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(138, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "دستگاه انتخاب شده"
        '
        'SelectDeviceEdit
        '
        Me.SelectDeviceEdit.Location = New System.Drawing.Point(46, 141)
        Me.SelectDeviceEdit.Name = "SelectDeviceEdit"
        Me.SelectDeviceEdit.Size = New System.Drawing.Size(85, 20)
        Me.SelectDeviceEdit.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(149, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "شماره دستگاه"
        '
        'SelectDeviceButton
        '
        Me.SelectDeviceButton.Location = New System.Drawing.Point(10, 108)
        Me.SelectDeviceButton.Name = "SelectDeviceButton"
        Me.SelectDeviceButton.Size = New System.Drawing.Size(88, 27)
        Me.SelectDeviceButton.TabIndex = 14
        Me.SelectDeviceButton.Text = "انتخاب دستگاه"
        Me.SelectDeviceButton.UseVisualStyleBackColor = True
        '
        'DeviceNumberEdit1
        '
        Me.DeviceNumberEdit1.Location = New System.Drawing.Point(112, 111)
        Me.DeviceNumberEdit1.Name = "DeviceNumberEdit1"
        Me.DeviceNumberEdit1.Size = New System.Drawing.Size(31, 20)
        Me.DeviceNumberEdit1.TabIndex = 12
        '
        'SearchDevicesButton
        '
        Me.SearchDevicesButton.Location = New System.Drawing.Point(6, 75)
        Me.SearchDevicesButton.Name = "SearchDevicesButton"
        Me.SearchDevicesButton.Size = New System.Drawing.Size(64, 27)
        Me.SearchDevicesButton.TabIndex = 11
        Me.SearchDevicesButton.Text = "جستجو"
        Me.SearchDevicesButton.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(135, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "تعداد دستگاههای متصل"
        '
        'NumberOfDevicesEdit
        '
        Me.NumberOfDevicesEdit.Location = New System.Drawing.Point(75, 77)
        Me.NumberOfDevicesEdit.Name = "NumberOfDevicesEdit"
        Me.NumberOfDevicesEdit.Size = New System.Drawing.Size(57, 20)
        Me.NumberOfDevicesEdit.TabIndex = 9
        '
        'SoftVerButton1
        '
        Me.SoftVerButton1.Location = New System.Drawing.Point(2, 44)
        Me.SoftVerButton1.Name = "SoftVerButton1"
        Me.SoftVerButton1.Size = New System.Drawing.Size(49, 27)
        Me.SoftVerButton1.TabIndex = 8
        Me.SoftVerButton1.Text = "نسخه"
        Me.SoftVerButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(173, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "نسخه نرم افزار"
        '
        'SoftVerEdit1
        '
        Me.SoftVerEdit1.Location = New System.Drawing.Point(55, 47)
        Me.SoftVerEdit1.Name = "SoftVerEdit1"
        Me.SoftVerEdit1.Size = New System.Drawing.Size(119, 20)
        Me.SoftVerEdit1.TabIndex = 6
        '
        'SendCMDButton
        '
        Me.SendCMDButton.Location = New System.Drawing.Point(3, 16)
        Me.SendCMDButton.Name = "SendCMDButton"
        Me.SendCMDButton.Size = New System.Drawing.Size(48, 27)
        Me.SendCMDButton.TabIndex = 5
        Me.SendCMDButton.Text = "نسخه"
        Me.SendCMDButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(173, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "نسخه سخت افزار"
        '
        'SCMD_DataEdit
        '
        Me.SCMD_DataEdit.Location = New System.Drawing.Point(55, 19)
        Me.SCMD_DataEdit.Name = "SCMD_DataEdit"
        Me.SCMD_DataEdit.Size = New System.Drawing.Size(119, 20)
        Me.SCMD_DataEdit.TabIndex = 0
        '
        'MS_I1
        '
        Me.MS_I1.Location = New System.Drawing.Point(0, 3)
        Me.MS_I1.Name = "MS_I1"
        Me.MS_I1.OcxState = CType(resources.GetObject("MS_I1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MS_I1.Size = New System.Drawing.Size(260, 45)
        Me.MS_I1.TabIndex = 36
        '
        'GSM_OFF_Button
        '
        Me.GSM_OFF_Button.Location = New System.Drawing.Point(653, 379)
        Me.GSM_OFF_Button.Name = "GSM_OFF_Button"
        Me.GSM_OFF_Button.Size = New System.Drawing.Size(172, 34)
        Me.GSM_OFF_Button.TabIndex = 75
        Me.GSM_OFF_Button.Text = "GSM OFF"
        Me.GSM_OFF_Button.UseVisualStyleBackColor = True
        '
        'GSM_ON_Button
        '
        Me.GSM_ON_Button.Location = New System.Drawing.Point(460, 379)
        Me.GSM_ON_Button.Name = "GSM_ON_Button"
        Me.GSM_ON_Button.Size = New System.Drawing.Size(169, 34)
        Me.GSM_ON_Button.TabIndex = 76
        Me.GSM_ON_Button.Text = "GSM ON"
        Me.GSM_ON_Button.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1027, 459)
        Me.Controls.Add(Me.GSM_OFF_Button)
        Me.Controls.Add(Me.GSM_ON_Button)
        Me.Controls.Add(Me.MS_I1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.StatusBar1.ResumeLayout(False)
        Me.StatusBar1.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.MS_I1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GSMSMSEdit As System.Windows.Forms.TextBox
    Friend WithEvents GSMSMSBitBtn As System.Windows.Forms.Button
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DialEdit As System.Windows.Forms.TextBox
    Friend WithEvents DialButton As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Dial_Code_Edit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Charge_Status_Button As System.Windows.Forms.Button
    Friend WithEvents NoSharghRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SharghRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents R_Percent_Edit As System.Windows.Forms.TextBox
    Friend WithEvents R_charge_Button As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents R_Volte_Edit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SMS_Text_Edit As System.Windows.Forms.TextBox
    Friend WithEvents S_Code_SMS_Edit As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents S_Mob_Edit As System.Windows.Forms.TextBox
    Friend WithEvents Send_SMS_Button As System.Windows.Forms.Button
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents readsmstextedit As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents smsdateedit As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents smstypeedit As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents smscenter As System.Windows.Forms.TextBox
    Friend WithEvents smsindxedit As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents mobedit As System.Windows.Forms.TextBox
    Friend WithEvents R_SMSButton As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Set_Char_Type_Button As System.Windows.Forms.Button
    Friend WithEvents Set_CharType_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents SignalBitBtn As System.Windows.Forms.Button
    Friend WithEvents SigQualityEdit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RedSMSNOBitBtn As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ReadNOSMSEdit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DelSMSButton As System.Windows.Forms.Button
    Friend WithEvents DelType_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DelSMSEdit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GDateTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents R_Date_TimeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents secedit As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dayedit As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents minedit As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents monthedit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents houredit As System.Windows.Forms.TextBox
    Friend WithEvents SetDateTimeBitBtn As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents yearedit As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ModemTextRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PDURadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SendSMSTypeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Modem_Ready_Button As System.Windows.Forms.Button
    Friend WithEvents ModemReadyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Modem_Connect_Button As System.Windows.Forms.Button
    Friend WithEvents ModemConnectCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SelectDeviceEdit As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SelectDeviceButton As System.Windows.Forms.Button
    Friend WithEvents DeviceNumberEdit1 As System.Windows.Forms.TextBox
    Friend WithEvents SearchDevicesButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumberOfDevicesEdit As System.Windows.Forms.TextBox
    Friend WithEvents SoftVerButton1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SoftVerEdit1 As System.Windows.Forms.TextBox
    Friend WithEvents SendCMDButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SCMD_DataEdit As System.Windows.Forms.TextBox
    Friend WithEvents MS_I1 As AxMS_SMS.AxMS_SMS_BAN
    Private WithEvents GSM_OFF_Button As System.Windows.Forms.Button
    Private WithEvents GSM_ON_Button As System.Windows.Forms.Button
End Class
