Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form0_Main))
        Me.EnableMsgBox = New System.Windows.Forms.CheckBox()
        Me.TcpIpPortBox1 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpPort1 = New System.Windows.Forms.TextBox()
        Me.TcpIpAddr1 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpAddr1 = New System.Windows.Forms.TextBox()
        Me.CashNumBox1 = New System.Windows.Forms.GroupBox()
        Me.CashId1 = New System.Windows.Forms.TextBox()
        Me.ComBox1 = New System.Windows.Forms.GroupBox()
        Me.UsbSelect1 = New System.Windows.Forms.RadioButton()
        Me.LanSelect1 = New System.Windows.Forms.RadioButton()
        Me.ComSelect1 = New System.Windows.Forms.RadioButton()
        Me.Prn1_Installed = New System.Windows.Forms.CheckBox()
        Me.PrnModelBox1 = New System.Windows.Forms.GroupBox()
        Me.Prn1_FPH6000 = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP81II = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP90III = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP260 = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP81 = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP90II = New System.Windows.Forms.RadioButton()
        Me.Prn1_FP90 = New System.Windows.Forms.RadioButton()
        Me.ComPortBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Prn1_Com = New System.Windows.Forms.NumericUpDown()
        Me.BaudRateBox1 = New System.Windows.Forms.GroupBox()
        Me.Prn1_57600 = New System.Windows.Forms.RadioButton()
        Me.Prn1_38400 = New System.Windows.Forms.RadioButton()
        Me.Prn1_19200 = New System.Windows.Forms.RadioButton()
        Me.Prn1_9600 = New System.Windows.Forms.RadioButton()
        Me.Prn1_4800 = New System.Windows.Forms.RadioButton()
        Me.Prn1_2400 = New System.Windows.Forms.RadioButton()
        Me.FileCheckBox = New System.Windows.Forms.GroupBox()
        Me.FileCheckRequired = New System.Windows.Forms.CheckBox()
        Me.lblExtCheck = New System.Windows.Forms.Label()
        Me.lblCheckMode = New System.Windows.Forms.Label()
        Me.txtExtCheck = New System.Windows.Forms.TextBox()
        Me.CheckModeBox = New System.Windows.Forms.ComboBox()
        Me.CheckEnabled = New System.Windows.Forms.CheckBox()
        Me.FilePathlbl = New System.Windows.Forms.Label()
        Me.InputFileName = New System.Windows.Forms.TextBox()
        Me.SeparatorBox = New System.Windows.Forms.GroupBox()
        Me.SepStar = New System.Windows.Forms.RadioButton()
        Me.SepBackSlash = New System.Windows.Forms.RadioButton()
        Me.SepSlash = New System.Windows.Forms.RadioButton()
        Me.SepPipe = New System.Windows.Forms.RadioButton()
        Me.SepColon = New System.Windows.Forms.RadioButton()
        Me.SepSemiColon = New System.Windows.Forms.RadioButton()
        Me.ExtensionBox = New System.Windows.Forms.GroupBox()
        Me.ExtensionTxt = New System.Windows.Forms.RadioButton()
        Me.ExtensionXml = New System.Windows.Forms.RadioButton()
        Me.DeleteInputFile = New System.Windows.Forms.CheckBox()
        Me.FileNamelbl = New System.Windows.Forms.Label()
        Me.InputFilePath = New System.Windows.Forms.TextBox()
        Me.TcpIpPortBox2 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpPort2 = New System.Windows.Forms.TextBox()
        Me.TcpIpAddr2 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpAddr2 = New System.Windows.Forms.TextBox()
        Me.ComBox2 = New System.Windows.Forms.GroupBox()
        Me.UsbSelect2 = New System.Windows.Forms.RadioButton()
        Me.LanSelect2 = New System.Windows.Forms.RadioButton()
        Me.ComSelect2 = New System.Windows.Forms.RadioButton()
        Me.CashNumBox2 = New System.Windows.Forms.GroupBox()
        Me.CashId2 = New System.Windows.Forms.TextBox()
        Me.Prn2_Installed = New System.Windows.Forms.CheckBox()
        Me.PrnModelBox2 = New System.Windows.Forms.GroupBox()
        Me.Prn2_FPH6000 = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP81II = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP90III = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP260 = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP81 = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP90II = New System.Windows.Forms.RadioButton()
        Me.Prn2_FP90 = New System.Windows.Forms.RadioButton()
        Me.BaudRateBox2 = New System.Windows.Forms.GroupBox()
        Me.Prn2_57600 = New System.Windows.Forms.RadioButton()
        Me.Prn2_38400 = New System.Windows.Forms.RadioButton()
        Me.Prn2_19200 = New System.Windows.Forms.RadioButton()
        Me.Prn2_9600 = New System.Windows.Forms.RadioButton()
        Me.Prn2_4800 = New System.Windows.Forms.RadioButton()
        Me.Prn2_2400 = New System.Windows.Forms.RadioButton()
        Me.TcpIpPortBox3 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpPort3 = New System.Windows.Forms.TextBox()
        Me.TcpIpAddr3 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpAddr3 = New System.Windows.Forms.TextBox()
        Me.BaudRateBox3 = New System.Windows.Forms.GroupBox()
        Me.Prn3_57600 = New System.Windows.Forms.RadioButton()
        Me.Prn3_38400 = New System.Windows.Forms.RadioButton()
        Me.Prn3_19200 = New System.Windows.Forms.RadioButton()
        Me.Prn3_9600 = New System.Windows.Forms.RadioButton()
        Me.Prn3_4800 = New System.Windows.Forms.RadioButton()
        Me.Prn3_2400 = New System.Windows.Forms.RadioButton()
        Me.ComBox3 = New System.Windows.Forms.GroupBox()
        Me.UsbSelect3 = New System.Windows.Forms.RadioButton()
        Me.LanSelect3 = New System.Windows.Forms.RadioButton()
        Me.ComSelect3 = New System.Windows.Forms.RadioButton()
        Me.CashNumBox3 = New System.Windows.Forms.GroupBox()
        Me.CashId3 = New System.Windows.Forms.TextBox()
        Me.Prn3_Installed = New System.Windows.Forms.CheckBox()
        Me.PrnModelBox3 = New System.Windows.Forms.GroupBox()
        Me.Prn3_FPH6000 = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP81II = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP90III = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP260 = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP81 = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP90II = New System.Windows.Forms.RadioButton()
        Me.Prn3_FP90 = New System.Windows.Forms.RadioButton()
        Me.TcpIpPortBox4 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpPort4 = New System.Windows.Forms.TextBox()
        Me.ComBox4 = New System.Windows.Forms.GroupBox()
        Me.UsbSelect4 = New System.Windows.Forms.RadioButton()
        Me.LanSelect4 = New System.Windows.Forms.RadioButton()
        Me.ComSelect4 = New System.Windows.Forms.RadioButton()
        Me.CashNumBox4 = New System.Windows.Forms.GroupBox()
        Me.CashId4 = New System.Windows.Forms.TextBox()
        Me.Prn4_Installed = New System.Windows.Forms.CheckBox()
        Me.PrnModelBox4 = New System.Windows.Forms.GroupBox()
        Me.Prn4_FPH6000 = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP81II = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP90III = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP260 = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP81 = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP90II = New System.Windows.Forms.RadioButton()
        Me.Prn4_FP90 = New System.Windows.Forms.RadioButton()
        Me.BaudRateBox4 = New System.Windows.Forms.GroupBox()
        Me.Prn4_57600 = New System.Windows.Forms.RadioButton()
        Me.Prn4_38400 = New System.Windows.Forms.RadioButton()
        Me.Prn4_19200 = New System.Windows.Forms.RadioButton()
        Me.Prn4_9600 = New System.Windows.Forms.RadioButton()
        Me.Prn4_4800 = New System.Windows.Forms.RadioButton()
        Me.Prn4_2400 = New System.Windows.Forms.RadioButton()
        Me.ExitButtom = New System.Windows.Forms.Button()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.fileFormatBox = New System.Windows.Forms.GroupBox()
        Me.ditronFormat = New System.Windows.Forms.RadioButton()
        Me.epsonFormat = New System.Windows.Forms.RadioButton()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.transferFileBox = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dailyTransferPath = New System.Windows.Forms.TextBox()
        Me.ZrepLogBox = New System.Windows.Forms.GroupBox()
        Me.lblClosureLogFileExt = New System.Windows.Forms.Label()
        Me.ClosureLogFileExt = New System.Windows.Forms.TextBox()
        Me.lblClosureLogFilePath = New System.Windows.Forms.Label()
        Me.ClosureLogFileName = New System.Windows.Forms.TextBox()
        Me.ClosureLogFilePath = New System.Windows.Forms.TextBox()
        Me.ClosureLogFileManagement = New System.Windows.Forms.CheckBox()
        Me.lblclosureLogFileName = New System.Windows.Forms.Label()
        Me.lblLogFileSize = New System.Windows.Forms.Label()
        Me.LogFileSize = New System.Windows.Forms.TextBox()
        Me.OutputFileBox = New System.Windows.Forms.GroupBox()
        Me.lblOutputFilePath = New System.Windows.Forms.Label()
        Me.OutputFilePath = New System.Windows.Forms.TextBox()
        Me.OutputFileManagement = New System.Windows.Forms.CheckBox()
        Me.InputLogBox = New System.Windows.Forms.GroupBox()
        Me.lblInputLogFileExt = New System.Windows.Forms.Label()
        Me.InputLogFileExt = New System.Windows.Forms.TextBox()
        Me.lblInputLogFilePath = New System.Windows.Forms.Label()
        Me.InputLogFileName = New System.Windows.Forms.TextBox()
        Me.InputLogFilePath = New System.Windows.Forms.TextBox()
        Me.InputLogFileManagement = New System.Windows.Forms.CheckBox()
        Me.lblInputLogFileName = New System.Windows.Forms.Label()
        Me.OutputLogBox = New System.Windows.Forms.GroupBox()
        Me.lblOutputLogFileExt = New System.Windows.Forms.Label()
        Me.OutputLogFileExt = New System.Windows.Forms.TextBox()
        Me.lblOutputLogFilePath = New System.Windows.Forms.Label()
        Me.OutputLogFileName = New System.Windows.Forms.TextBox()
        Me.OutputLogFilePath = New System.Windows.Forms.TextBox()
        Me.OutputLogFileManagement = New System.Windows.Forms.CheckBox()
        Me.lblOutputLogFileName = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.commTest1 = New System.Windows.Forms.Button()
        Me.noSetUpMessage1 = New System.Windows.Forms.Label()
        Me.usbPrinter1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.usbPrinterSn1 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.commTest2 = New System.Windows.Forms.Button()
        Me.noSetUpMessage2 = New System.Windows.Forms.Label()
        Me.usbPrinter2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.usbPrinterSn2 = New System.Windows.Forms.TextBox()
        Me.ComPortBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Prn2_Com = New System.Windows.Forms.NumericUpDown()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.commTest3 = New System.Windows.Forms.Button()
        Me.noSetUpMessage3 = New System.Windows.Forms.Label()
        Me.usbPrinter3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.usbPrinterSn3 = New System.Windows.Forms.TextBox()
        Me.ComPortBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Prn3_Com = New System.Windows.Forms.NumericUpDown()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.commTest4 = New System.Windows.Forms.Button()
        Me.noSetUpMessage4 = New System.Windows.Forms.Label()
        Me.TcpIpAddr4 = New System.Windows.Forms.GroupBox()
        Me.TextTcpIpAddr4 = New System.Windows.Forms.TextBox()
        Me.usbPrinter4 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.usbPrinterSn4 = New System.Windows.Forms.TextBox()
        Me.ComPortBox4 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Prn4_Com = New System.Windows.Forms.NumericUpDown()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.qPayCommParam = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.eftposPrinterSelected = New System.Windows.Forms.RadioButton()
        Me.fpPrinterSelected = New System.Windows.Forms.RadioButton()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qpayTimeOut = New System.Windows.Forms.NumericUpDown()
        Me.tcpIpAddressBox = New System.Windows.Forms.GroupBox()
        Me.qpayTcpIpAddress = New System.Windows.Forms.TextBox()
        Me.tcpIpPortBox = New System.Windows.Forms.GroupBox()
        Me.qpayTcpIpPort = New System.Windows.Forms.TextBox()
        Me.selEFTPOS = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.otherEFTPOS = New System.Windows.Forms.RadioButton()
        Me.querciaEFTPOS = New System.Windows.Forms.RadioButton()
        Me.checkEFTPOS = New System.Windows.Forms.CheckBox()
        Me.EnaNearToEndPaperMsg = New System.Windows.Forms.CheckBox()
        Me.automaticAllVoid = New System.Windows.Forms.CheckBox()
        Me.closeFiscal = New System.Windows.Forms.CheckBox()
        Me.voidReceipt = New System.Windows.Forms.CheckBox()
        Me.timeSetting = New System.Windows.Forms.CheckBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.countryOptions = New System.Windows.Forms.TabPage()
        Me.FiscalCountryBox = New System.Windows.Forms.GroupBox()
        Me.countryComboBox = New System.Windows.Forms.ComboBox()
        Me.ItalyCountry = New System.Windows.Forms.PictureBox()
        Me.GreeceCountry = New System.Windows.Forms.PictureBox()
        Me.LanguageBox = New System.Windows.Forms.GroupBox()
        Me.LanguageComboBox = New System.Windows.Forms.ComboBox()
        Me.GreeceLan = New System.Windows.Forms.PictureBox()
        Me.UkLan = New System.Windows.Forms.PictureBox()
        Me.ItalyLan = New System.Windows.Forms.PictureBox()
        Me.opSettings = New System.Windows.Forms.TabPage()
        Me.OperatingModeBox = New System.Windows.Forms.GroupBox()
        Me.FreeRunning = New System.Windows.Forms.RadioButton()
        Me.SingleShot = New System.Windows.Forms.RadioButton()
        Me.errManagementBox = New System.Windows.Forms.TabPage()
        Me.lblRollReplaceTime = New System.Windows.Forms.Label()
        Me.rollReplaceTime = New System.Windows.Forms.NumericUpDown()
        Me.paperNearToEndBox = New System.Windows.Forms.GroupBox()
        Me.restricted = New System.Windows.Forms.RadioButton()
        Me.always = New System.Windows.Forms.RadioButton()
        Me.enableCommands = New System.Windows.Forms.TabPage()
        Me.programExit = New System.Windows.Forms.CheckBox()
        Me.closeNoFiscal = New System.Windows.Forms.CheckBox()
        Me.dailyClosure = New System.Windows.Forms.CheckBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.AxEpsonFPControl = New AxEpsonFP2.AxEpsonFPControl()
        Me.TcpIpPortBox1.SuspendLayout()
        Me.TcpIpAddr1.SuspendLayout()
        Me.CashNumBox1.SuspendLayout()
        Me.ComBox1.SuspendLayout()
        Me.PrnModelBox1.SuspendLayout()
        Me.ComPortBox1.SuspendLayout()
        CType(Me.Prn1_Com, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BaudRateBox1.SuspendLayout()
        Me.FileCheckBox.SuspendLayout()
        Me.SeparatorBox.SuspendLayout()
        Me.ExtensionBox.SuspendLayout()
        Me.TcpIpPortBox2.SuspendLayout()
        Me.TcpIpAddr2.SuspendLayout()
        Me.ComBox2.SuspendLayout()
        Me.CashNumBox2.SuspendLayout()
        Me.PrnModelBox2.SuspendLayout()
        Me.BaudRateBox2.SuspendLayout()
        Me.TcpIpPortBox3.SuspendLayout()
        Me.TcpIpAddr3.SuspendLayout()
        Me.BaudRateBox3.SuspendLayout()
        Me.ComBox3.SuspendLayout()
        Me.CashNumBox3.SuspendLayout()
        Me.PrnModelBox3.SuspendLayout()
        Me.TcpIpPortBox4.SuspendLayout()
        Me.ComBox4.SuspendLayout()
        Me.CashNumBox4.SuspendLayout()
        Me.PrnModelBox4.SuspendLayout()
        Me.BaudRateBox4.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.fileFormatBox.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.transferFileBox.SuspendLayout()
        Me.ZrepLogBox.SuspendLayout()
        Me.OutputFileBox.SuspendLayout()
        Me.InputLogBox.SuspendLayout()
        Me.OutputLogBox.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.usbPrinter1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.usbPrinter2.SuspendLayout()
        Me.ComPortBox2.SuspendLayout()
        CType(Me.Prn2_Com, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.usbPrinter3.SuspendLayout()
        Me.ComPortBox3.SuspendLayout()
        CType(Me.Prn3_Com, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TcpIpAddr4.SuspendLayout()
        Me.usbPrinter4.SuspendLayout()
        Me.ComPortBox4.SuspendLayout()
        CType(Me.Prn4_Com, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.qPayCommParam.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.qpayTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcpIpAddressBox.SuspendLayout()
        Me.tcpIpPortBox.SuspendLayout()
        Me.selEFTPOS.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.countryOptions.SuspendLayout()
        Me.FiscalCountryBox.SuspendLayout()
        CType(Me.ItalyCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreeceCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LanguageBox.SuspendLayout()
        CType(Me.GreeceLan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UkLan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItalyLan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.opSettings.SuspendLayout()
        Me.OperatingModeBox.SuspendLayout()
        Me.errManagementBox.SuspendLayout()
        CType(Me.rollReplaceTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.paperNearToEndBox.SuspendLayout()
        Me.enableCommands.SuspendLayout()
        CType(Me.AxEpsonFPControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'EnableMsgBox
        Me.EnableMsgBox.Location = New System.Drawing.Point(11, 8)
        Me.EnableMsgBox.Name = "EnableMsgBox"
        Me.EnableMsgBox.Size = New System.Drawing.Size(160, 16)
        Me.EnableMsgBox.TabIndex = 4
        Me.EnableMsgBox.Text = "Enable Message Boxes"
        'TcpIpPortBox1
        Me.TcpIpPortBox1.Controls.Add(Me.TextTcpIpPort1)
        Me.TcpIpPortBox1.Location = New System.Drawing.Point(170, 64)
        Me.TcpIpPortBox1.Name = "TcpIpPortBox1"
        Me.TcpIpPortBox1.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpPortBox1.TabIndex = 7
        Me.TcpIpPortBox1.TabStop = False
        Me.TcpIpPortBox1.Text = "TCP/IP Port Number"
        'TextTcpIpPort1
        Me.TextTcpIpPort1.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpPort1.Name = "TextTcpIpPort1"
        Me.TextTcpIpPort1.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpPort1.TabIndex = 0
        Me.TextTcpIpPort1.Text = "0"
        'TcpIpAddr1
        Me.TcpIpAddr1.Controls.Add(Me.TextTcpIpAddr1)
        Me.TcpIpAddr1.Location = New System.Drawing.Point(330, 64)
        Me.TcpIpAddr1.Name = "TcpIpAddr1"
        Me.TcpIpAddr1.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpAddr1.TabIndex = 6
        Me.TcpIpAddr1.TabStop = False
        Me.TcpIpAddr1.Text = "TCP/IP Address"
        'TextTcpIpAddr1
        Me.TextTcpIpAddr1.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpAddr1.Name = "TextTcpIpAddr1"
        Me.TextTcpIpAddr1.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpAddr1.TabIndex = 0
        Me.TextTcpIpAddr1.Text = "0"
        'CashNumBox1
        Me.CashNumBox1.Controls.Add(Me.CashId1)
        Me.CashNumBox1.Location = New System.Drawing.Point(10, 64)
        Me.CashNumBox1.Name = "CashNumBox1"
        Me.CashNumBox1.Size = New System.Drawing.Size(145, 56)
        Me.CashNumBox1.TabIndex = 5
        Me.CashNumBox1.TabStop = False
        Me.CashNumBox1.Text = "Cash Number"
        Me.CashNumBox1.Visible = False
        'CashId1
        Me.CashId1.Location = New System.Drawing.Point(8, 24)
        Me.CashId1.Name = "CashId1"
        Me.CashId1.Size = New System.Drawing.Size(120, 21)
        Me.CashId1.TabIndex = 0
        Me.CashId1.Text = "0"
        'ComBox1
        Me.ComBox1.Controls.Add(Me.UsbSelect1)
        Me.ComBox1.Controls.Add(Me.LanSelect1)
        Me.ComBox1.Controls.Add(Me.ComSelect1)
        Me.ComBox1.Location = New System.Drawing.Point(170, 8)
        Me.ComBox1.Name = "ComBox1"
        Me.ComBox1.Size = New System.Drawing.Size(262, 40)
        Me.ComBox1.TabIndex = 4
        Me.ComBox1.TabStop = False
        Me.ComBox1.Text = "Communication"
        Me.ComBox1.Visible = False
        'UsbSelect1
        Me.UsbSelect1.Location = New System.Drawing.Point(168, 16)
        Me.UsbSelect1.Name = "UsbSelect1"
        Me.UsbSelect1.Size = New System.Drawing.Size(60, 16)
        Me.UsbSelect1.TabIndex = 3
        Me.UsbSelect1.Text = "USB"
        'LanSelect1
        Me.LanSelect1.Location = New System.Drawing.Point(72, 16)
        Me.LanSelect1.Name = "LanSelect1"
        Me.LanSelect1.Size = New System.Drawing.Size(89, 18)
        Me.LanSelect1.TabIndex = 2
        Me.LanSelect1.Text = "ETHERNET"
        'ComSelect1
        Me.ComSelect1.Location = New System.Drawing.Point(8, 16)
        Me.ComSelect1.Name = "ComSelect1"
        Me.ComSelect1.Size = New System.Drawing.Size(56, 16)
        Me.ComSelect1.TabIndex = 0
        Me.ComSelect1.Text = "COM"
        'Prn1_Installed
        Me.Prn1_Installed.Location = New System.Drawing.Point(16, 16)
        Me.Prn1_Installed.Name = "Prn1_Installed"
        Me.Prn1_Installed.Size = New System.Drawing.Size(128, 24)
        Me.Prn1_Installed.TabIndex = 3
        Me.Prn1_Installed.Text = "Printer Installed"
        'PrnModelBox1
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FPH6000)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP81II)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP90III)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP260)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP81)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP90II)
        Me.PrnModelBox1.Controls.Add(Me.Prn1_FP90)
        Me.PrnModelBox1.Location = New System.Drawing.Point(10, 128)
        Me.PrnModelBox1.Name = "PrnModelBox1"
        Me.PrnModelBox1.Size = New System.Drawing.Size(145, 95)
        Me.PrnModelBox1.TabIndex = 2
        Me.PrnModelBox1.TabStop = False
        Me.PrnModelBox1.Text = "Printer Model"
        Me.PrnModelBox1.Visible = False
        'Prn1_FPH6000
        Me.Prn1_FPH6000.Location = New System.Drawing.Point(8, 72)
        Me.Prn1_FPH6000.Name = "Prn1_FPH6000"
        Me.Prn1_FPH6000.Size = New System.Drawing.Size(75, 18)
        Me.Prn1_FPH6000.TabIndex = 12
        Me.Prn1_FPH6000.Text = "FPH6000"
        'Prn1_FP81II
        Me.Prn1_FP81II.Location = New System.Drawing.Point(77, 40)
        Me.Prn1_FP81II.Name = "Prn1_FP81II"
        Me.Prn1_FP81II.Size = New System.Drawing.Size(60, 16)
        Me.Prn1_FP81II.TabIndex = 11
        Me.Prn1_FP81II.Text = "FP81II"
        'Prn1_FP90III
        Me.Prn1_FP90III.Location = New System.Drawing.Point(8, 56)
        Me.Prn1_FP90III.Name = "Prn1_FP90III"
        Me.Prn1_FP90III.Size = New System.Drawing.Size(66, 16)
        Me.Prn1_FP90III.TabIndex = 10
        Me.Prn1_FP90III.Text = "FP90III"
        'Prn1_FP260
        Me.Prn1_FP260.Location = New System.Drawing.Point(77, 56)
        Me.Prn1_FP260.Name = "Prn1_FP260"
        Me.Prn1_FP260.Size = New System.Drawing.Size(60, 16)
        Me.Prn1_FP260.TabIndex = 3
        Me.Prn1_FP260.Text = "FP260"
        'Prn1_FP81
        Me.Prn1_FP81.Location = New System.Drawing.Point(77, 24)
        Me.Prn1_FP81.Name = "Prn1_FP81"
        Me.Prn1_FP81.Size = New System.Drawing.Size(60, 16)
        Me.Prn1_FP81.TabIndex = 2
        Me.Prn1_FP81.Text = "FP81"
        'Prn1_FP90II
        Me.Prn1_FP90II.Location = New System.Drawing.Point(8, 40)
        Me.Prn1_FP90II.Name = "Prn1_FP90II"
        Me.Prn1_FP90II.Size = New System.Drawing.Size(66, 16)
        Me.Prn1_FP90II.TabIndex = 1
        Me.Prn1_FP90II.Text = "FP90II"
        'Prn1_FP90
        Me.Prn1_FP90.Location = New System.Drawing.Point(8, 24)
        Me.Prn1_FP90.Name = "Prn1_FP90"
        Me.Prn1_FP90.Size = New System.Drawing.Size(56, 16)
        Me.Prn1_FP90.TabIndex = 0
        Me.Prn1_FP90.Text = "FP90"
        'ComPortBox1
        Me.ComPortBox1.Controls.Add(Me.Label2)
        Me.ComPortBox1.Controls.Add(Me.Prn1_Com)
        Me.ComPortBox1.Location = New System.Drawing.Point(170, 64)
        Me.ComPortBox1.Name = "ComPortBox1"
        Me.ComPortBox1.Size = New System.Drawing.Size(145, 80)
        Me.ComPortBox1.TabIndex = 1
        Me.ComPortBox1.TabStop = False
        Me.ComPortBox1.Text = "Com Port"
        Me.ComPortBox1.Visible = False
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Com Port"
        'Prn1_Com
        Me.Prn1_Com.Location = New System.Drawing.Point(90, 35)
        Me.Prn1_Com.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Prn1_Com.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Prn1_Com.Name = "Prn1_Com"
        Me.Prn1_Com.Size = New System.Drawing.Size(38, 21)
        Me.Prn1_Com.TabIndex = 2
        Me.Prn1_Com.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prn1_Com.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'BaudRateBox1
        Me.BaudRateBox1.Controls.Add(Me.Prn1_57600)
        Me.BaudRateBox1.Controls.Add(Me.Prn1_38400)
        Me.BaudRateBox1.Controls.Add(Me.Prn1_19200)
        Me.BaudRateBox1.Controls.Add(Me.Prn1_9600)
        Me.BaudRateBox1.Controls.Add(Me.Prn1_4800)
        Me.BaudRateBox1.Controls.Add(Me.Prn1_2400)
        Me.BaudRateBox1.Location = New System.Drawing.Point(330, 64)
        Me.BaudRateBox1.Name = "BaudRateBox1"
        Me.BaudRateBox1.Size = New System.Drawing.Size(145, 80)
        Me.BaudRateBox1.TabIndex = 0
        Me.BaudRateBox1.TabStop = False
        Me.BaudRateBox1.Text = "Baud Rate"
        Me.BaudRateBox1.Visible = False
        'Prn1_57600
        Me.Prn1_57600.Location = New System.Drawing.Point(72, 56)
        Me.Prn1_57600.Name = "Prn1_57600"
        Me.Prn1_57600.Size = New System.Drawing.Size(64, 16)
        Me.Prn1_57600.TabIndex = 5
        Me.Prn1_57600.Text = "57600"
        'Prn1_38400
        Me.Prn1_38400.Location = New System.Drawing.Point(72, 40)
        Me.Prn1_38400.Name = "Prn1_38400"
        Me.Prn1_38400.Size = New System.Drawing.Size(64, 16)
        Me.Prn1_38400.TabIndex = 4
        Me.Prn1_38400.Text = "38400"
        'Prn1_19200
        Me.Prn1_19200.Location = New System.Drawing.Point(72, 24)
        Me.Prn1_19200.Name = "Prn1_19200"
        Me.Prn1_19200.Size = New System.Drawing.Size(64, 16)
        Me.Prn1_19200.TabIndex = 3
        Me.Prn1_19200.Text = "19200"
        'Prn1_9600
        Me.Prn1_9600.Location = New System.Drawing.Point(8, 56)
        Me.Prn1_9600.Name = "Prn1_9600"
        Me.Prn1_9600.Size = New System.Drawing.Size(56, 16)
        Me.Prn1_9600.TabIndex = 2
        Me.Prn1_9600.Text = "9600"
        'Prn1_4800
        Me.Prn1_4800.Location = New System.Drawing.Point(8, 40)
        Me.Prn1_4800.Name = "Prn1_4800"
        Me.Prn1_4800.Size = New System.Drawing.Size(56, 16)
        Me.Prn1_4800.TabIndex = 1
        Me.Prn1_4800.Text = "4800"
        'Prn1_2400
        Me.Prn1_2400.Location = New System.Drawing.Point(8, 24)
        Me.Prn1_2400.Name = "Prn1_2400"
        Me.Prn1_2400.Size = New System.Drawing.Size(56, 16)
        Me.Prn1_2400.TabIndex = 0
        Me.Prn1_2400.Text = "2400"
        'FileCheckBox
        Me.FileCheckBox.Controls.Add(Me.FileCheckRequired)
        Me.FileCheckBox.Controls.Add(Me.lblExtCheck)
        Me.FileCheckBox.Controls.Add(Me.lblCheckMode)
        Me.FileCheckBox.Controls.Add(Me.txtExtCheck)
        Me.FileCheckBox.Controls.Add(Me.CheckModeBox)
        Me.FileCheckBox.Controls.Add(Me.CheckEnabled)
        Me.FileCheckBox.Location = New System.Drawing.Point(168, 137)
        Me.FileCheckBox.Name = "FileCheckBox"
        Me.FileCheckBox.Size = New System.Drawing.Size(296, 120)
        Me.FileCheckBox.TabIndex = 14
        Me.FileCheckBox.TabStop = False
        Me.FileCheckBox.Text = "File Check"
        'FileCheckRequired
        Me.FileCheckRequired.Location = New System.Drawing.Point(16, 40)
        Me.FileCheckRequired.Name = "FileCheckRequired"
        Me.FileCheckRequired.Size = New System.Drawing.Size(128, 24)
        Me.FileCheckRequired.TabIndex = 5
        Me.FileCheckRequired.Text = "Required"
        'lblExtCheck
        Me.lblExtCheck.Location = New System.Drawing.Point(168, 16)
        Me.lblExtCheck.Name = "lblExtCheck"
        Me.lblExtCheck.Size = New System.Drawing.Size(80, 16)
        Me.lblExtCheck.TabIndex = 4
        Me.lblExtCheck.Text = "Extension"
        'lblCheckMode
        Me.lblCheckMode.Location = New System.Drawing.Point(160, 72)
        Me.lblCheckMode.Name = "lblCheckMode"
        Me.lblCheckMode.Size = New System.Drawing.Size(48, 16)
        Me.lblCheckMode.TabIndex = 3
        Me.lblCheckMode.Text = "kind"
        Me.lblCheckMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'txtExtCheck
        Me.txtExtCheck.Location = New System.Drawing.Point(176, 40)
        Me.txtExtCheck.MaxLength = 3
        Me.txtExtCheck.Name = "txtExtCheck"
        Me.txtExtCheck.Size = New System.Drawing.Size(40, 21)
        Me.txtExtCheck.TabIndex = 2
        Me.txtExtCheck.Text = "on"
        'CheckModeBox
        Me.CheckModeBox.Location = New System.Drawing.Point(160, 88)
        Me.CheckModeBox.Name = "CheckModeBox"
        Me.CheckModeBox.Size = New System.Drawing.Size(72, 23)
        Me.CheckModeBox.TabIndex = 1
        Me.CheckModeBox.Text = "MD5"
        'CheckEnabled
        Me.CheckEnabled.Location = New System.Drawing.Point(16, 88)
        Me.CheckEnabled.Name = "CheckEnabled"
        Me.CheckEnabled.Size = New System.Drawing.Size(128, 24)
        Me.CheckEnabled.TabIndex = 0
        Me.CheckEnabled.Text = "Check Enabled"
        'FilePathlbl
        Me.FilePathlbl.Location = New System.Drawing.Point(168, 16)
        Me.FilePathlbl.Name = "FilePathlbl"
        Me.FilePathlbl.Size = New System.Drawing.Size(88, 16)
        Me.FilePathlbl.TabIndex = 13
        Me.FilePathlbl.Text = "[path]"
        'InputFileName
        Me.InputFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputFileName.Location = New System.Drawing.Point(8, 32)
        Me.InputFileName.Name = "InputFileName"
        Me.InputFileName.Size = New System.Drawing.Size(152, 21)
        Me.InputFileName.TabIndex = 12
        Me.InputFileName.Text = "sco*"
        'SeparatorBox
        Me.SeparatorBox.Controls.Add(Me.SepStar)
        Me.SeparatorBox.Controls.Add(Me.SepBackSlash)
        Me.SeparatorBox.Controls.Add(Me.SepSlash)
        Me.SeparatorBox.Controls.Add(Me.SepPipe)
        Me.SeparatorBox.Controls.Add(Me.SepColon)
        Me.SeparatorBox.Controls.Add(Me.SepSemiColon)
        Me.SeparatorBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorBox.Location = New System.Drawing.Point(168, 263)
        Me.SeparatorBox.Name = "SeparatorBox"
        Me.SeparatorBox.Size = New System.Drawing.Size(296, 48)
        Me.SeparatorBox.TabIndex = 11
        Me.SeparatorBox.TabStop = False
        Me.SeparatorBox.Text = "Separator"
        'SepStar
        Me.SepStar.Location = New System.Drawing.Point(56, 24)
        Me.SepStar.Name = "SepStar"
        Me.SepStar.Size = New System.Drawing.Size(32, 16)
        Me.SepStar.TabIndex = 5
        Me.SepStar.Text = " *"
        'SepBackSlash
        Me.SepBackSlash.Location = New System.Drawing.Point(152, 24)
        Me.SepBackSlash.Name = "SepBackSlash"
        Me.SepBackSlash.Size = New System.Drawing.Size(32, 16)
        Me.SepBackSlash.TabIndex = 4
        Me.SepBackSlash.Text = " \"
        'SepSlash
        Me.SepSlash.Location = New System.Drawing.Point(248, 24)
        Me.SepSlash.Name = "SepSlash"
        Me.SepSlash.Size = New System.Drawing.Size(32, 16)
        Me.SepSlash.TabIndex = 3
        Me.SepSlash.Text = " /"
        'SepPipe
        Me.SepPipe.Location = New System.Drawing.Point(104, 24)
        Me.SepPipe.Name = "SepPipe"
        Me.SepPipe.Size = New System.Drawing.Size(32, 16)
        Me.SepPipe.TabIndex = 2
        Me.SepPipe.Text = " |"
        'SepColon
        Me.SepColon.Location = New System.Drawing.Point(8, 24)
        Me.SepColon.Name = "SepColon"
        Me.SepColon.Size = New System.Drawing.Size(32, 16)
        Me.SepColon.TabIndex = 1
        Me.SepColon.Text = " :"
        'SepSemiColon
        Me.SepSemiColon.Location = New System.Drawing.Point(200, 24)
        Me.SepSemiColon.Name = "SepSemiColon"
        Me.SepSemiColon.Size = New System.Drawing.Size(32, 16)
        Me.SepSemiColon.TabIndex = 0
        Me.SepSemiColon.Text = " ;"
        'ExtensionBox
        Me.ExtensionBox.Controls.Add(Me.ExtensionTxt)
        Me.ExtensionBox.Controls.Add(Me.ExtensionXml)
        Me.ExtensionBox.Location = New System.Drawing.Point(8, 72)
        Me.ExtensionBox.Name = "ExtensionBox"
        Me.ExtensionBox.Size = New System.Drawing.Size(152, 59)
        Me.ExtensionBox.TabIndex = 10
        Me.ExtensionBox.TabStop = False
        Me.ExtensionBox.Text = "Extension"
        'ExtensionTxt
        Me.ExtensionTxt.Location = New System.Drawing.Point(96, 24)
        Me.ExtensionTxt.Name = "ExtensionTxt"
        Me.ExtensionTxt.Size = New System.Drawing.Size(48, 24)
        Me.ExtensionTxt.TabIndex = 1
        Me.ExtensionTxt.Text = ".Txt"
        'ExtensionXml
        Me.ExtensionXml.Location = New System.Drawing.Point(8, 24)
        Me.ExtensionXml.Name = "ExtensionXml"
        Me.ExtensionXml.Size = New System.Drawing.Size(56, 24)
        Me.ExtensionXml.TabIndex = 0
        Me.ExtensionXml.Text = ".Xml"
        'DeleteInputFile
        Me.DeleteInputFile.Location = New System.Drawing.Point(8, 144)
        Me.DeleteInputFile.Name = "DeleteInputFile"
        Me.DeleteInputFile.Size = New System.Drawing.Size(152, 40)
        Me.DeleteInputFile.TabIndex = 5
        Me.DeleteInputFile.Text = "Delete After Processing"
        'FileNamelbl
        Me.FileNamelbl.Location = New System.Drawing.Point(8, 16)
        Me.FileNamelbl.Name = "FileNamelbl"
        Me.FileNamelbl.Size = New System.Drawing.Size(88, 16)
        Me.FileNamelbl.TabIndex = 4
        Me.FileNamelbl.Text = "File Name"
        'InputFilePath
        Me.InputFilePath.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputFilePath.Location = New System.Drawing.Point(168, 32)
        Me.InputFilePath.Name = "InputFilePath"
        Me.InputFilePath.Size = New System.Drawing.Size(296, 21)
        Me.InputFilePath.TabIndex = 3
        'TcpIpPortBox2
        Me.TcpIpPortBox2.Controls.Add(Me.TextTcpIpPort2)
        Me.TcpIpPortBox2.Location = New System.Drawing.Point(170, 64)
        Me.TcpIpPortBox2.Name = "TcpIpPortBox2"
        Me.TcpIpPortBox2.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpPortBox2.TabIndex = 9
        Me.TcpIpPortBox2.TabStop = False
        Me.TcpIpPortBox2.Text = "TCP/IP Port Number"
        Me.TcpIpPortBox2.Visible = False
        'TextTcpIpPort2
        Me.TextTcpIpPort2.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpPort2.Name = "TextTcpIpPort2"
        Me.TextTcpIpPort2.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpPort2.TabIndex = 0
        Me.TextTcpIpPort2.Text = "0"
        'TcpIpAddr2
        Me.TcpIpAddr2.Controls.Add(Me.TextTcpIpAddr2)
        Me.TcpIpAddr2.Location = New System.Drawing.Point(330, 64)
        Me.TcpIpAddr2.Name = "TcpIpAddr2"
        Me.TcpIpAddr2.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpAddr2.TabIndex = 8
        Me.TcpIpAddr2.TabStop = False
        Me.TcpIpAddr2.Text = "TCP/IP Address"
        Me.TcpIpAddr2.Visible = False
        'TextTcpIpAddr2
        Me.TextTcpIpAddr2.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpAddr2.Name = "TextTcpIpAddr2"
        Me.TextTcpIpAddr2.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpAddr2.TabIndex = 0
        Me.TextTcpIpAddr2.Text = "0"
        'ComBox2
        Me.ComBox2.Controls.Add(Me.UsbSelect2)
        Me.ComBox2.Controls.Add(Me.LanSelect2)
        Me.ComBox2.Controls.Add(Me.ComSelect2)
        Me.ComBox2.Location = New System.Drawing.Point(170, 8)
        Me.ComBox2.Name = "ComBox2"
        Me.ComBox2.Size = New System.Drawing.Size(262, 40)
        Me.ComBox2.TabIndex = 7
        Me.ComBox2.TabStop = False
        Me.ComBox2.Text = "Communication"
        Me.ComBox2.Visible = False
        'UsbSelect2
        Me.UsbSelect2.Location = New System.Drawing.Point(168, 16)
        Me.UsbSelect2.Name = "UsbSelect2"
        Me.UsbSelect2.Size = New System.Drawing.Size(60, 16)
        Me.UsbSelect2.TabIndex = 4
        Me.UsbSelect2.Text = "USB"
        'LanSelect2
        Me.LanSelect2.Location = New System.Drawing.Point(72, 16)
        Me.LanSelect2.Name = "LanSelect2"
        Me.LanSelect2.Size = New System.Drawing.Size(90, 16)
        Me.LanSelect2.TabIndex = 2
        Me.LanSelect2.Text = "ETHERNET"
        'ComSelect2
        Me.ComSelect2.Location = New System.Drawing.Point(8, 16)
        Me.ComSelect2.Name = "ComSelect2"
        Me.ComSelect2.Size = New System.Drawing.Size(56, 16)
        Me.ComSelect2.TabIndex = 0
        Me.ComSelect2.Text = "COM"
        'CashNumBox2
        Me.CashNumBox2.Controls.Add(Me.CashId2)
        Me.CashNumBox2.Location = New System.Drawing.Point(10, 64)
        Me.CashNumBox2.Name = "CashNumBox2"
        Me.CashNumBox2.Size = New System.Drawing.Size(145, 56)
        Me.CashNumBox2.TabIndex = 6
        Me.CashNumBox2.TabStop = False
        Me.CashNumBox2.Text = "Cash Number"
        Me.CashNumBox2.Visible = False
        'CashId2
        Me.CashId2.Location = New System.Drawing.Point(8, 24)
        Me.CashId2.Name = "CashId2"
        Me.CashId2.Size = New System.Drawing.Size(120, 21)
        Me.CashId2.TabIndex = 0
        Me.CashId2.Text = "0"
        'Prn2_Installed
        Me.Prn2_Installed.Location = New System.Drawing.Point(16, 16)
        Me.Prn2_Installed.Name = "Prn2_Installed"
        Me.Prn2_Installed.Size = New System.Drawing.Size(128, 24)
        Me.Prn2_Installed.TabIndex = 3
        Me.Prn2_Installed.Text = "Printer Installed"
        'PrnModelBox2
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FPH6000)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP81II)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP90III)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP260)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP81)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP90II)
        Me.PrnModelBox2.Controls.Add(Me.Prn2_FP90)
        Me.PrnModelBox2.Location = New System.Drawing.Point(10, 128)
        Me.PrnModelBox2.Name = "PrnModelBox2"
        Me.PrnModelBox2.Size = New System.Drawing.Size(145, 95)
        Me.PrnModelBox2.TabIndex = 2
        Me.PrnModelBox2.TabStop = False
        Me.PrnModelBox2.Text = "Printer Model"
        Me.PrnModelBox2.Visible = False
        'Prn2_FPH6000
        Me.Prn2_FPH6000.Location = New System.Drawing.Point(8, 72)
        Me.Prn2_FPH6000.Name = "Prn2_FPH6000"
        Me.Prn2_FPH6000.Size = New System.Drawing.Size(75, 16)
        Me.Prn2_FPH6000.TabIndex = 6
        Me.Prn2_FPH6000.Text = "FPH6000"
        'Prn2_FP81II
        Me.Prn2_FP81II.Location = New System.Drawing.Point(77, 40)
        Me.Prn2_FP81II.Name = "Prn2_FP81II"
        Me.Prn2_FP81II.Size = New System.Drawing.Size(60, 16)
        Me.Prn2_FP81II.TabIndex = 5
        Me.Prn2_FP81II.Text = "FP81II"
        'Prn2_FP90III
        Me.Prn2_FP90III.Location = New System.Drawing.Point(8, 56)
        Me.Prn2_FP90III.Name = "Prn2_FP90III"
        Me.Prn2_FP90III.Size = New System.Drawing.Size(66, 16)
        Me.Prn2_FP90III.TabIndex = 4
        Me.Prn2_FP90III.Text = "FP90III"
        'Prn2_FP260
        Me.Prn2_FP260.Location = New System.Drawing.Point(77, 56)
        Me.Prn2_FP260.Name = "Prn2_FP260"
        Me.Prn2_FP260.Size = New System.Drawing.Size(60, 16)
        Me.Prn2_FP260.TabIndex = 3
        Me.Prn2_FP260.Text = "FP260"
        'Prn2_FP81
        Me.Prn2_FP81.Location = New System.Drawing.Point(77, 24)
        Me.Prn2_FP81.Name = "Prn2_FP81"
        Me.Prn2_FP81.Size = New System.Drawing.Size(60, 16)
        Me.Prn2_FP81.TabIndex = 2
        Me.Prn2_FP81.Text = "FP81"
        'Prn2_FP90II
        Me.Prn2_FP90II.Location = New System.Drawing.Point(8, 40)
        Me.Prn2_FP90II.Name = "Prn2_FP90II"
        Me.Prn2_FP90II.Size = New System.Drawing.Size(66, 16)
        Me.Prn2_FP90II.TabIndex = 1
        Me.Prn2_FP90II.Text = "FP90II"
        'Prn2_FP90
        Me.Prn2_FP90.Location = New System.Drawing.Point(8, 24)
        Me.Prn2_FP90.Name = "Prn2_FP90"
        Me.Prn2_FP90.Size = New System.Drawing.Size(56, 16)
        Me.Prn2_FP90.TabIndex = 0
        Me.Prn2_FP90.Text = "FP90"
        'BaudRateBox2
        Me.BaudRateBox2.Controls.Add(Me.Prn2_57600)
        Me.BaudRateBox2.Controls.Add(Me.Prn2_38400)
        Me.BaudRateBox2.Controls.Add(Me.Prn2_19200)
        Me.BaudRateBox2.Controls.Add(Me.Prn2_9600)
        Me.BaudRateBox2.Controls.Add(Me.Prn2_4800)
        Me.BaudRateBox2.Controls.Add(Me.Prn2_2400)
        Me.BaudRateBox2.Location = New System.Drawing.Point(330, 64)
        Me.BaudRateBox2.Name = "BaudRateBox2"
        Me.BaudRateBox2.Size = New System.Drawing.Size(145, 80)
        Me.BaudRateBox2.TabIndex = 0
        Me.BaudRateBox2.TabStop = False
        Me.BaudRateBox2.Text = "Baud Rate"
        Me.BaudRateBox2.Visible = False
        'Prn2_57600
        Me.Prn2_57600.Location = New System.Drawing.Point(72, 56)
        Me.Prn2_57600.Name = "Prn2_57600"
        Me.Prn2_57600.Size = New System.Drawing.Size(64, 16)
        Me.Prn2_57600.TabIndex = 5
        Me.Prn2_57600.Text = "57600"
        'Prn2_38400
        Me.Prn2_38400.Location = New System.Drawing.Point(72, 40)
        Me.Prn2_38400.Name = "Prn2_38400"
        Me.Prn2_38400.Size = New System.Drawing.Size(64, 16)
        Me.Prn2_38400.TabIndex = 4
        Me.Prn2_38400.Text = "38400"
        'Prn2_19200
        Me.Prn2_19200.Location = New System.Drawing.Point(72, 24)
        Me.Prn2_19200.Name = "Prn2_19200"
        Me.Prn2_19200.Size = New System.Drawing.Size(64, 16)
        Me.Prn2_19200.TabIndex = 3
        Me.Prn2_19200.Text = "19200"
        'Prn2_9600
        Me.Prn2_9600.Location = New System.Drawing.Point(8, 56)
        Me.Prn2_9600.Name = "Prn2_9600"
        Me.Prn2_9600.Size = New System.Drawing.Size(56, 16)
        Me.Prn2_9600.TabIndex = 2
        Me.Prn2_9600.Text = "9600"
        'Prn2_4800
        Me.Prn2_4800.Location = New System.Drawing.Point(8, 40)
        Me.Prn2_4800.Name = "Prn2_4800"
        Me.Prn2_4800.Size = New System.Drawing.Size(56, 16)
        Me.Prn2_4800.TabIndex = 1
        Me.Prn2_4800.Text = "4800"
        'Prn2_2400
        Me.Prn2_2400.Location = New System.Drawing.Point(8, 24)
        Me.Prn2_2400.Name = "Prn2_2400"
        Me.Prn2_2400.Size = New System.Drawing.Size(56, 16)
        Me.Prn2_2400.TabIndex = 0
        Me.Prn2_2400.Text = "2400"
        'TcpIpPortBox3
        Me.TcpIpPortBox3.Controls.Add(Me.TextTcpIpPort3)
        Me.TcpIpPortBox3.Location = New System.Drawing.Point(170, 64)
        Me.TcpIpPortBox3.Name = "TcpIpPortBox3"
        Me.TcpIpPortBox3.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpPortBox3.TabIndex = 9
        Me.TcpIpPortBox3.TabStop = False
        Me.TcpIpPortBox3.Text = "TCP/IP Port Number"
        Me.TcpIpPortBox3.Visible = False
        'TextTcpIpPort3
        Me.TextTcpIpPort3.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpPort3.Name = "TextTcpIpPort3"
        Me.TextTcpIpPort3.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpPort3.TabIndex = 0
        Me.TextTcpIpPort3.Text = "0"
        'TcpIpAddr3
        Me.TcpIpAddr3.Controls.Add(Me.TextTcpIpAddr3)
        Me.TcpIpAddr3.Location = New System.Drawing.Point(330, 64)
        Me.TcpIpAddr3.Name = "TcpIpAddr3"
        Me.TcpIpAddr3.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpAddr3.TabIndex = 8
        Me.TcpIpAddr3.TabStop = False
        Me.TcpIpAddr3.Text = "TCP/IP Address"
        Me.TcpIpAddr3.Visible = False
        'TextTcpIpAddr3
        Me.TextTcpIpAddr3.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpAddr3.Name = "TextTcpIpAddr3"
        Me.TextTcpIpAddr3.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpAddr3.TabIndex = 0
        Me.TextTcpIpAddr3.Text = "0"
        'BaudRateBox3
        Me.BaudRateBox3.Controls.Add(Me.Prn3_57600)
        Me.BaudRateBox3.Controls.Add(Me.Prn3_38400)
        Me.BaudRateBox3.Controls.Add(Me.Prn3_19200)
        Me.BaudRateBox3.Controls.Add(Me.Prn3_9600)
        Me.BaudRateBox3.Controls.Add(Me.Prn3_4800)
        Me.BaudRateBox3.Controls.Add(Me.Prn3_2400)
        Me.BaudRateBox3.Location = New System.Drawing.Point(330, 64)
        Me.BaudRateBox3.Name = "BaudRateBox3"
        Me.BaudRateBox3.Size = New System.Drawing.Size(145, 80)
        Me.BaudRateBox3.TabIndex = 0
        Me.BaudRateBox3.TabStop = False
        Me.BaudRateBox3.Text = "Baud Rate"
        Me.BaudRateBox3.Visible = False
        'Prn3_57600
        Me.Prn3_57600.Location = New System.Drawing.Point(72, 56)
        Me.Prn3_57600.Name = "Prn3_57600"
        Me.Prn3_57600.Size = New System.Drawing.Size(64, 16)
        Me.Prn3_57600.TabIndex = 5
        Me.Prn3_57600.Text = "57600"
        'Prn3_38400
        Me.Prn3_38400.Location = New System.Drawing.Point(72, 40)
        Me.Prn3_38400.Name = "Prn3_38400"
        Me.Prn3_38400.Size = New System.Drawing.Size(64, 16)
        Me.Prn3_38400.TabIndex = 4
        Me.Prn3_38400.Text = "38400"
        'Prn3_19200
        Me.Prn3_19200.Location = New System.Drawing.Point(72, 24)
        Me.Prn3_19200.Name = "Prn3_19200"
        Me.Prn3_19200.Size = New System.Drawing.Size(64, 16)
        Me.Prn3_19200.TabIndex = 3
        Me.Prn3_19200.Text = "19200"
        'Prn3_9600
        Me.Prn3_9600.Location = New System.Drawing.Point(8, 56)
        Me.Prn3_9600.Name = "Prn3_9600"
        Me.Prn3_9600.Size = New System.Drawing.Size(56, 16)
        Me.Prn3_9600.TabIndex = 2
        Me.Prn3_9600.Text = "9600"
        'Prn3_4800
        Me.Prn3_4800.Location = New System.Drawing.Point(8, 40)
        Me.Prn3_4800.Name = "Prn3_4800"
        Me.Prn3_4800.Size = New System.Drawing.Size(56, 16)
        Me.Prn3_4800.TabIndex = 1
        Me.Prn3_4800.Text = "4800"
        'Prn3_2400
        Me.Prn3_2400.Location = New System.Drawing.Point(8, 24)
        Me.Prn3_2400.Name = "Prn3_2400"
        Me.Prn3_2400.Size = New System.Drawing.Size(56, 16)
        Me.Prn3_2400.TabIndex = 0
        Me.Prn3_2400.Text = "2400"
        'ComBox3
        Me.ComBox3.Controls.Add(Me.UsbSelect3)
        Me.ComBox3.Controls.Add(Me.LanSelect3)
        Me.ComBox3.Controls.Add(Me.ComSelect3)
        Me.ComBox3.Location = New System.Drawing.Point(170, 8)
        Me.ComBox3.Name = "ComBox3"
        Me.ComBox3.Size = New System.Drawing.Size(262, 40)
        Me.ComBox3.TabIndex = 7
        Me.ComBox3.TabStop = False
        Me.ComBox3.Text = "Communication"
        Me.ComBox3.Visible = False
        'UsbSelect3
        Me.UsbSelect3.Location = New System.Drawing.Point(168, 16)
        Me.UsbSelect3.Name = "UsbSelect3"
        Me.UsbSelect3.Size = New System.Drawing.Size(60, 16)
        Me.UsbSelect3.TabIndex = 4
        Me.UsbSelect3.Text = "USB"
        'LanSelect3
        Me.LanSelect3.Location = New System.Drawing.Point(72, 16)
        Me.LanSelect3.Name = "LanSelect3"
        Me.LanSelect3.Size = New System.Drawing.Size(90, 16)
        Me.LanSelect3.TabIndex = 2
        Me.LanSelect3.Text = "ETHERNET"
        'ComSelect3
        Me.ComSelect3.Location = New System.Drawing.Point(8, 16)
        Me.ComSelect3.Name = "ComSelect3"
        Me.ComSelect3.Size = New System.Drawing.Size(56, 16)
        Me.ComSelect3.TabIndex = 0
        Me.ComSelect3.Text = "COM"
        'CashNumBox3
        Me.CashNumBox3.Controls.Add(Me.CashId3)
        Me.CashNumBox3.Location = New System.Drawing.Point(10, 64)
        Me.CashNumBox3.Name = "CashNumBox3"
        Me.CashNumBox3.Size = New System.Drawing.Size(145, 56)
        Me.CashNumBox3.TabIndex = 6
        Me.CashNumBox3.TabStop = False
        Me.CashNumBox3.Text = "Cash Number"
        Me.CashNumBox3.Visible = False
        'CashId3
        Me.CashId3.Location = New System.Drawing.Point(8, 24)
        Me.CashId3.Name = "CashId3"
        Me.CashId3.Size = New System.Drawing.Size(120, 21)
        Me.CashId3.TabIndex = 0
        Me.CashId3.Text = "0"
        'Prn3_Installed
        Me.Prn3_Installed.Location = New System.Drawing.Point(16, 16)
        Me.Prn3_Installed.Name = "Prn3_Installed"
        Me.Prn3_Installed.Size = New System.Drawing.Size(128, 24)
        Me.Prn3_Installed.TabIndex = 3
        Me.Prn3_Installed.Text = "Printer Installed"
        'PrnModelBox3
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FPH6000)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP81II)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP90III)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP260)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP81)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP90II)
        Me.PrnModelBox3.Controls.Add(Me.Prn3_FP90)
        Me.PrnModelBox3.Location = New System.Drawing.Point(10, 128)
        Me.PrnModelBox3.Name = "PrnModelBox3"
        Me.PrnModelBox3.Size = New System.Drawing.Size(145, 95)
        Me.PrnModelBox3.TabIndex = 2
        Me.PrnModelBox3.TabStop = False
        Me.PrnModelBox3.Text = "Printer Model"
        Me.PrnModelBox3.Visible = False
        'Prn3_FPH6000
        Me.Prn3_FPH6000.Location = New System.Drawing.Point(8, 72)
        Me.Prn3_FPH6000.Name = "Prn3_FPH6000"
        Me.Prn3_FPH6000.Size = New System.Drawing.Size(78, 17)
        Me.Prn3_FPH6000.TabIndex = 16
        Me.Prn3_FPH6000.Text = "FPH6000"
        'Prn3_FP81II
        Me.Prn3_FP81II.Location = New System.Drawing.Point(77, 40)
        Me.Prn3_FP81II.Name = "Prn3_FP81II"
        Me.Prn3_FP81II.Size = New System.Drawing.Size(60, 16)
        Me.Prn3_FP81II.TabIndex = 15
        Me.Prn3_FP81II.Text = "FP81II"
        'Prn3_FP90III
        Me.Prn3_FP90III.Location = New System.Drawing.Point(8, 56)
        Me.Prn3_FP90III.Name = "Prn3_FP90III"
        Me.Prn3_FP90III.Size = New System.Drawing.Size(66, 16)
        Me.Prn3_FP90III.TabIndex = 14
        Me.Prn3_FP90III.Text = "FP90III"
        'Prn3_FP260
        Me.Prn3_FP260.Location = New System.Drawing.Point(77, 56)
        Me.Prn3_FP260.Name = "Prn3_FP260"
        Me.Prn3_FP260.Size = New System.Drawing.Size(60, 16)
        Me.Prn3_FP260.TabIndex = 3
        Me.Prn3_FP260.Text = "FP260"
        'Prn3_FP81
        Me.Prn3_FP81.Location = New System.Drawing.Point(77, 24)
        Me.Prn3_FP81.Name = "Prn3_FP81"
        Me.Prn3_FP81.Size = New System.Drawing.Size(60, 16)
        Me.Prn3_FP81.TabIndex = 2
        Me.Prn3_FP81.Text = "FP81"
        'Prn3_FP90II
        Me.Prn3_FP90II.Location = New System.Drawing.Point(8, 40)
        Me.Prn3_FP90II.Name = "Prn3_FP90II"
        Me.Prn3_FP90II.Size = New System.Drawing.Size(66, 16)
        Me.Prn3_FP90II.TabIndex = 1
        Me.Prn3_FP90II.Text = "FP90II"
        'Prn3_FP90
        Me.Prn3_FP90.Location = New System.Drawing.Point(8, 24)
        Me.Prn3_FP90.Name = "Prn3_FP90"
        Me.Prn3_FP90.Size = New System.Drawing.Size(56, 16)
        Me.Prn3_FP90.TabIndex = 0
        Me.Prn3_FP90.Text = "FP90"
        'TcpIpPortBox4
        Me.TcpIpPortBox4.Controls.Add(Me.TextTcpIpPort4)
        Me.TcpIpPortBox4.Location = New System.Drawing.Point(170, 64)
        Me.TcpIpPortBox4.Name = "TcpIpPortBox4"
        Me.TcpIpPortBox4.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpPortBox4.TabIndex = 9
        Me.TcpIpPortBox4.TabStop = False
        Me.TcpIpPortBox4.Text = "TCP/IP Port Number"
        Me.TcpIpPortBox4.Visible = False
        'TextTcpIpPort4
        Me.TextTcpIpPort4.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpPort4.Name = "TextTcpIpPort4"
        Me.TextTcpIpPort4.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpPort4.TabIndex = 0
        Me.TextTcpIpPort4.Text = "0"
        'ComBox4
        Me.ComBox4.Controls.Add(Me.UsbSelect4)
        Me.ComBox4.Controls.Add(Me.LanSelect4)
        Me.ComBox4.Controls.Add(Me.ComSelect4)
        Me.ComBox4.Location = New System.Drawing.Point(170, 8)
        Me.ComBox4.Name = "ComBox4"
        Me.ComBox4.Size = New System.Drawing.Size(262, 40)
        Me.ComBox4.TabIndex = 7
        Me.ComBox4.TabStop = False
        Me.ComBox4.Text = "Communication"
        Me.ComBox4.Visible = False
        'UsbSelect4
        Me.UsbSelect4.Location = New System.Drawing.Point(168, 16)
        Me.UsbSelect4.Name = "UsbSelect4"
        Me.UsbSelect4.Size = New System.Drawing.Size(60, 16)
        Me.UsbSelect4.TabIndex = 4
        Me.UsbSelect4.Text = "USB"
        'LanSelect4
        Me.LanSelect4.Location = New System.Drawing.Point(72, 16)
        Me.LanSelect4.Name = "LanSelect4"
        Me.LanSelect4.Size = New System.Drawing.Size(90, 16)
        Me.LanSelect4.TabIndex = 2
        Me.LanSelect4.Text = "ETHERNET"
        'ComSelect4
        Me.ComSelect4.Location = New System.Drawing.Point(8, 16)
        Me.ComSelect4.Name = "ComSelect4"
        Me.ComSelect4.Size = New System.Drawing.Size(56, 16)
        Me.ComSelect4.TabIndex = 0
        Me.ComSelect4.Text = "COM"
        'CashNumBox4
        Me.CashNumBox4.Controls.Add(Me.CashId4)
        Me.CashNumBox4.Location = New System.Drawing.Point(10, 64)
        Me.CashNumBox4.Name = "CashNumBox4"
        Me.CashNumBox4.Size = New System.Drawing.Size(145, 56)
        Me.CashNumBox4.TabIndex = 6
        Me.CashNumBox4.TabStop = False
        Me.CashNumBox4.Text = "Cash Number"
        Me.CashNumBox4.Visible = False
        'CashId4
        Me.CashId4.Location = New System.Drawing.Point(8, 24)
        Me.CashId4.Name = "CashId4"
        Me.CashId4.Size = New System.Drawing.Size(120, 21)
        Me.CashId4.TabIndex = 0
        Me.CashId4.Text = "0"
        'Prn4_Installed
        Me.Prn4_Installed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prn4_Installed.Location = New System.Drawing.Point(16, 16)
        Me.Prn4_Installed.Name = "Prn4_Installed"
        Me.Prn4_Installed.Size = New System.Drawing.Size(128, 24)
        Me.Prn4_Installed.TabIndex = 3
        Me.Prn4_Installed.Text = "Printer Installed"
        'PrnModelBox4
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FPH6000)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP81II)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP90III)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP260)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP81)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP90II)
        Me.PrnModelBox4.Controls.Add(Me.Prn4_FP90)
        Me.PrnModelBox4.Location = New System.Drawing.Point(10, 128)
        Me.PrnModelBox4.Name = "PrnModelBox4"
        Me.PrnModelBox4.Size = New System.Drawing.Size(145, 95)
        Me.PrnModelBox4.TabIndex = 2
        Me.PrnModelBox4.TabStop = False
        Me.PrnModelBox4.Text = "Printer Model"
        Me.PrnModelBox4.Visible = False
        'Prn4_FPH6000
        Me.Prn4_FPH6000.Location = New System.Drawing.Point(8, 72)
        Me.Prn4_FPH6000.Name = "Prn4_FPH6000"
        Me.Prn4_FPH6000.Size = New System.Drawing.Size(78, 16)
        Me.Prn4_FPH6000.TabIndex = 6
        Me.Prn4_FPH6000.Text = "FPH6000"
        'Prn4_FP81II
        Me.Prn4_FP81II.Location = New System.Drawing.Point(77, 40)
        Me.Prn4_FP81II.Name = "Prn4_FP81II"
        Me.Prn4_FP81II.Size = New System.Drawing.Size(66, 16)
        Me.Prn4_FP81II.TabIndex = 5
        Me.Prn4_FP81II.Text = "FP81II"
        'Prn4_FP90III
        Me.Prn4_FP90III.Location = New System.Drawing.Point(8, 56)
        Me.Prn4_FP90III.Name = "Prn4_FP90III"
        Me.Prn4_FP90III.Size = New System.Drawing.Size(66, 16)
        Me.Prn4_FP90III.TabIndex = 4
        Me.Prn4_FP90III.Text = "FP90III"
        'Prn4_FP260
        Me.Prn4_FP260.Location = New System.Drawing.Point(77, 56)
        Me.Prn4_FP260.Name = "Prn4_FP260"
        Me.Prn4_FP260.Size = New System.Drawing.Size(60, 16)
        Me.Prn4_FP260.TabIndex = 3
        Me.Prn4_FP260.Text = "FP260"
        'Prn4_FP81
        Me.Prn4_FP81.Location = New System.Drawing.Point(77, 24)
        Me.Prn4_FP81.Name = "Prn4_FP81"
        Me.Prn4_FP81.Size = New System.Drawing.Size(60, 16)
        Me.Prn4_FP81.TabIndex = 2
        Me.Prn4_FP81.Text = "FP81"
        'Prn4_FP90II
        Me.Prn4_FP90II.Location = New System.Drawing.Point(8, 40)
        Me.Prn4_FP90II.Name = "Prn4_FP90II"
        Me.Prn4_FP90II.Size = New System.Drawing.Size(66, 16)
        Me.Prn4_FP90II.TabIndex = 1
        Me.Prn4_FP90II.Text = "FP90II"
        'Prn4_FP90
        Me.Prn4_FP90.Location = New System.Drawing.Point(8, 24)
        Me.Prn4_FP90.Name = "Prn4_FP90"
        Me.Prn4_FP90.Size = New System.Drawing.Size(56, 16)
        Me.Prn4_FP90.TabIndex = 0
        Me.Prn4_FP90.Text = "FP90"
        'BaudRateBox4
        Me.BaudRateBox4.Controls.Add(Me.Prn4_57600)
        Me.BaudRateBox4.Controls.Add(Me.Prn4_38400)
        Me.BaudRateBox4.Controls.Add(Me.Prn4_19200)
        Me.BaudRateBox4.Controls.Add(Me.Prn4_9600)
        Me.BaudRateBox4.Controls.Add(Me.Prn4_4800)
        Me.BaudRateBox4.Controls.Add(Me.Prn4_2400)
        Me.BaudRateBox4.Location = New System.Drawing.Point(330, 64)
        Me.BaudRateBox4.Name = "BaudRateBox4"
        Me.BaudRateBox4.Size = New System.Drawing.Size(145, 80)
        Me.BaudRateBox4.TabIndex = 0
        Me.BaudRateBox4.TabStop = False
        Me.BaudRateBox4.Text = "Baud Rate"
        Me.BaudRateBox4.Visible = False
        'Prn4_57600
        Me.Prn4_57600.Location = New System.Drawing.Point(72, 56)
        Me.Prn4_57600.Name = "Prn4_57600"
        Me.Prn4_57600.Size = New System.Drawing.Size(64, 16)
        Me.Prn4_57600.TabIndex = 5
        Me.Prn4_57600.Text = "57600"
        'Prn4_38400
        Me.Prn4_38400.Location = New System.Drawing.Point(72, 40)
        Me.Prn4_38400.Name = "Prn4_38400"
        Me.Prn4_38400.Size = New System.Drawing.Size(64, 16)
        Me.Prn4_38400.TabIndex = 4
        Me.Prn4_38400.Text = "38400"
        'Prn4_19200
        Me.Prn4_19200.Location = New System.Drawing.Point(72, 24)
        Me.Prn4_19200.Name = "Prn4_19200"
        Me.Prn4_19200.Size = New System.Drawing.Size(64, 16)
        Me.Prn4_19200.TabIndex = 3
        Me.Prn4_19200.Text = "19200"
        'Prn4_9600
        Me.Prn4_9600.Location = New System.Drawing.Point(8, 56)
        Me.Prn4_9600.Name = "Prn4_9600"
        Me.Prn4_9600.Size = New System.Drawing.Size(56, 16)
        Me.Prn4_9600.TabIndex = 2
        Me.Prn4_9600.Text = "9600"
        'Prn4_4800
        Me.Prn4_4800.Location = New System.Drawing.Point(8, 40)
        Me.Prn4_4800.Name = "Prn4_4800"
        Me.Prn4_4800.Size = New System.Drawing.Size(56, 16)
        Me.Prn4_4800.TabIndex = 1
        Me.Prn4_4800.Text = "4800"
        'Prn4_2400
        Me.Prn4_2400.Location = New System.Drawing.Point(8, 24)
        Me.Prn4_2400.Name = "Prn4_2400"
        Me.Prn4_2400.Size = New System.Drawing.Size(56, 16)
        Me.Prn4_2400.TabIndex = 0
        Me.Prn4_2400.Text = "2400"
        'ExitButtom
        Me.ExitButtom.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ExitButtom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButtom.Location = New System.Drawing.Point(400, 480)
        Me.ExitButtom.Name = "ExitButtom"
        Me.ExitButtom.Size = New System.Drawing.Size(104, 32)
        Me.ExitButtom.TabIndex = 9
        Me.ExitButtom.Text = "EXIT"
        Me.ExitButtom.UseVisualStyleBackColor = False
        'ApplyButton
        Me.ApplyButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.ApplyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ApplyButton.Location = New System.Drawing.Point(272, 480)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Size = New System.Drawing.Size(104, 32)
        Me.ApplyButton.TabIndex = 10
        Me.ApplyButton.Text = "APPLY"
        Me.ApplyButton.UseVisualStyleBackColor = False
        'OkButton
        Me.OkButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.OkButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkButton.Location = New System.Drawing.Point(144, 480)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(104, 32)
        Me.OkButton.TabIndex = 11
        Me.OkButton.Text = "OK"
        Me.OkButton.UseVisualStyleBackColor = False
        'tabControl
        Me.tabControl.Controls.Add(Me.TabPage7)
        Me.tabControl.Controls.Add(Me.TabPage8)
        Me.tabControl.Controls.Add(Me.TabPage1)
        Me.tabControl.Controls.Add(Me.TabPage2)
        Me.tabControl.Controls.Add(Me.TabPage3)
        Me.tabControl.Controls.Add(Me.TabPage4)
        Me.tabControl.Controls.Add(Me.TabPage5)
        Me.tabControl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabControl.Location = New System.Drawing.Point(8, 112)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(496, 360)
        Me.tabControl.TabIndex = 12
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.fileFormatBox)
        Me.TabPage7.Controls.Add(Me.InputFilePath)
        Me.TabPage7.Controls.Add(Me.FileCheckBox)
        Me.TabPage7.Controls.Add(Me.FilePathlbl)
        Me.TabPage7.Controls.Add(Me.InputFileName)
        Me.TabPage7.Controls.Add(Me.SeparatorBox)
        Me.TabPage7.Controls.Add(Me.ExtensionBox)
        Me.TabPage7.Controls.Add(Me.DeleteInputFile)
        Me.TabPage7.Controls.Add(Me.FileNamelbl)
        Me.TabPage7.Location = New System.Drawing.Point(4, 24)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(488, 332)
        Me.TabPage7.TabIndex = 4
        Me.TabPage7.Text = "Input Options"
        'fileFormatBox
        Me.fileFormatBox.Controls.Add(Me.ditronFormat)
        Me.fileFormatBox.Controls.Add(Me.epsonFormat)
        Me.fileFormatBox.Location = New System.Drawing.Point(168, 72)
        Me.fileFormatBox.Name = "fileFormatBox"
        Me.fileFormatBox.Size = New System.Drawing.Size(296, 59)
        Me.fileFormatBox.TabIndex = 15
        Me.fileFormatBox.TabStop = False
        Me.fileFormatBox.Text = "Txt File Format"
        'ditronFormat
        Me.ditronFormat.Location = New System.Drawing.Point(155, 23)
        Me.ditronFormat.Name = "ditronFormat"
        Me.ditronFormat.Size = New System.Drawing.Size(77, 26)
        Me.ditronFormat.TabIndex = 1
        Me.ditronFormat.Text = "D  Type"
        'epsonFormat
        Me.epsonFormat.Checked = True
        Me.epsonFormat.Location = New System.Drawing.Point(8, 24)
        Me.epsonFormat.Name = "epsonFormat"
        Me.epsonFormat.Size = New System.Drawing.Size(128, 26)
        Me.epsonFormat.TabIndex = 0
        Me.epsonFormat.TabStop = True
        Me.epsonFormat.Text = "EpsonFpMate"
        'TabPage8
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.transferFileBox)
        Me.TabPage8.Controls.Add(Me.ZrepLogBox)
        Me.TabPage8.Controls.Add(Me.lblLogFileSize)
        Me.TabPage8.Controls.Add(Me.LogFileSize)
        Me.TabPage8.Controls.Add(Me.OutputFileBox)
        Me.TabPage8.Controls.Add(Me.InputLogBox)
        Me.TabPage8.Controls.Add(Me.OutputLogBox)
        Me.TabPage8.Location = New System.Drawing.Point(4, 24)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(488, 332)
        Me.TabPage8.TabIndex = 5
        Me.TabPage8.Text = "Output Options"
        'transferFileBox
        Me.transferFileBox.Controls.Add(Me.Label6)
        Me.transferFileBox.Controls.Add(Me.dailyTransferPath)
        Me.transferFileBox.Location = New System.Drawing.Point(8, 60)
        Me.transferFileBox.Name = "transferFileBox"
        Me.transferFileBox.Size = New System.Drawing.Size(456, 38)
        Me.transferFileBox.TabIndex = 18
        Me.transferFileBox.TabStop = False
        Me.transferFileBox.Text = "Daily Transfer Path"
        Me.transferFileBox.Visible = False
        'Label6
        Me.Label6.Location = New System.Drawing.Point(109, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "[path]"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'dailyTransferPath
        Me.dailyTransferPath.Location = New System.Drawing.Point(168, 11)
        Me.dailyTransferPath.Name = "dailyTransferPath"
        Me.dailyTransferPath.Size = New System.Drawing.Size(280, 21)
        Me.dailyTransferPath.TabIndex = 1
        Me.dailyTransferPath.Text = "C:\"
        'ZrepLogBox
        Me.ZrepLogBox.Controls.Add(Me.lblClosureLogFileExt)
        Me.ZrepLogBox.Controls.Add(Me.ClosureLogFileExt)
        Me.ZrepLogBox.Controls.Add(Me.lblClosureLogFilePath)
        Me.ZrepLogBox.Controls.Add(Me.ClosureLogFileName)
        Me.ZrepLogBox.Controls.Add(Me.ClosureLogFilePath)
        Me.ZrepLogBox.Controls.Add(Me.ClosureLogFileManagement)
        Me.ZrepLogBox.Controls.Add(Me.lblclosureLogFileName)
        Me.ZrepLogBox.Location = New System.Drawing.Point(8, 235)
        Me.ZrepLogBox.Name = "ZrepLogBox"
        Me.ZrepLogBox.Size = New System.Drawing.Size(456, 60)
        Me.ZrepLogBox.TabIndex = 17
        Me.ZrepLogBox.TabStop = False
        Me.ZrepLogBox.Text = "Z-Report Log"
        'lblClosureLogFileExt
        Me.lblClosureLogFileExt.Location = New System.Drawing.Point(320, 12)
        Me.lblClosureLogFileExt.Name = "lblClosureLogFileExt"
        Me.lblClosureLogFileExt.Size = New System.Drawing.Size(72, 16)
        Me.lblClosureLogFileExt.TabIndex = 7
        Me.lblClosureLogFileExt.Text = "Extension"
        Me.lblClosureLogFileExt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'ClosureLogFileExt
        Me.ClosureLogFileExt.Enabled = False
        Me.ClosureLogFileExt.Location = New System.Drawing.Point(400, 11)
        Me.ClosureLogFileExt.Name = "ClosureLogFileExt"
        Me.ClosureLogFileExt.Size = New System.Drawing.Size(48, 21)
        Me.ClosureLogFileExt.TabIndex = 5
        Me.ClosureLogFileExt.Text = ".txt"
        'lblClosureLogFilePath
        Me.lblClosureLogFilePath.Location = New System.Drawing.Point(112, 38)
        Me.lblClosureLogFilePath.Name = "lblClosureLogFilePath"
        Me.lblClosureLogFilePath.Size = New System.Drawing.Size(48, 16)
        Me.lblClosureLogFilePath.TabIndex = 4
        Me.lblClosureLogFilePath.Text = "[path]"
        Me.lblClosureLogFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ClosureLogFileName
        Me.ClosureLogFileName.Location = New System.Drawing.Point(168, 11)
        Me.ClosureLogFileName.Name = "ClosureLogFileName"
        Me.ClosureLogFileName.Size = New System.Drawing.Size(120, 21)
        Me.ClosureLogFileName.TabIndex = 2
        'ClosureLogFilePath
        Me.ClosureLogFilePath.Location = New System.Drawing.Point(168, 35)
        Me.ClosureLogFilePath.Name = "ClosureLogFilePath"
        Me.ClosureLogFilePath.Size = New System.Drawing.Size(280, 21)
        Me.ClosureLogFilePath.TabIndex = 1
        'ClosureLogFileManagement
        Me.ClosureLogFileManagement.Location = New System.Drawing.Point(8, 30)
        Me.ClosureLogFileManagement.Name = "ClosureLogFileManagement"
        Me.ClosureLogFileManagement.Size = New System.Drawing.Size(80, 16)
        Me.ClosureLogFileManagement.TabIndex = 0
        Me.ClosureLogFileManagement.Text = "Enabled"
        'lblclosureLogFileName
        Me.lblclosureLogFileName.Location = New System.Drawing.Point(96, 12)
        Me.lblclosureLogFileName.Name = "lblclosureLogFileName"
        Me.lblclosureLogFileName.Size = New System.Drawing.Size(72, 16)
        Me.lblclosureLogFileName.TabIndex = 3
        Me.lblclosureLogFileName.Text = "File Name"
        'lblLogFileSize
        Me.lblLogFileSize.Location = New System.Drawing.Point(8, 304)
        Me.lblLogFileSize.Name = "lblLogFileSize"
        Me.lblLogFileSize.Size = New System.Drawing.Size(176, 16)
        Me.lblLogFileSize.TabIndex = 16
        Me.lblLogFileSize.Text = "Max Log File Size (kbytes)"
        Me.lblLogFileSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'LogFileSize
        Me.LogFileSize.Location = New System.Drawing.Point(184, 304)
        Me.LogFileSize.Name = "LogFileSize"
        Me.LogFileSize.Size = New System.Drawing.Size(64, 21)
        Me.LogFileSize.TabIndex = 15
        Me.LogFileSize.Text = "TextBox1"
        Me.LogFileSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'OutputFileBox
        Me.OutputFileBox.Controls.Add(Me.lblOutputFilePath)
        Me.OutputFileBox.Controls.Add(Me.OutputFilePath)
        Me.OutputFileBox.Controls.Add(Me.OutputFileManagement)
        Me.OutputFileBox.Location = New System.Drawing.Point(8, 12)
        Me.OutputFileBox.Name = "OutputFileBox"
        Me.OutputFileBox.Size = New System.Drawing.Size(456, 38)
        Me.OutputFileBox.TabIndex = 14
        Me.OutputFileBox.TabStop = False
        Me.OutputFileBox.Text = "Output File"
        'lblOutputFilePath
        Me.lblOutputFilePath.Location = New System.Drawing.Point(109, 13)
        Me.lblOutputFilePath.Name = "lblOutputFilePath"
        Me.lblOutputFilePath.Size = New System.Drawing.Size(48, 16)
        Me.lblOutputFilePath.TabIndex = 4
        Me.lblOutputFilePath.Text = "[path]"
        Me.lblOutputFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'OutputFilePath
        Me.OutputFilePath.Location = New System.Drawing.Point(168, 11)
        Me.OutputFilePath.Name = "OutputFilePath"
        Me.OutputFilePath.Size = New System.Drawing.Size(280, 21)
        Me.OutputFilePath.TabIndex = 1
        'OutputFileManagement
        Me.OutputFileManagement.Location = New System.Drawing.Point(8, 16)
        Me.OutputFileManagement.Name = "OutputFileManagement"
        Me.OutputFileManagement.Size = New System.Drawing.Size(88, 16)
        Me.OutputFileManagement.TabIndex = 0
        Me.OutputFileManagement.Text = "Enabled"
        'InputLogBox
        Me.InputLogBox.Controls.Add(Me.lblInputLogFileExt)
        Me.InputLogBox.Controls.Add(Me.InputLogFileExt)
        Me.InputLogBox.Controls.Add(Me.lblInputLogFilePath)
        Me.InputLogBox.Controls.Add(Me.InputLogFileName)
        Me.InputLogBox.Controls.Add(Me.InputLogFilePath)
        Me.InputLogBox.Controls.Add(Me.InputLogFileManagement)
        Me.InputLogBox.Controls.Add(Me.lblInputLogFileName)
        Me.InputLogBox.Location = New System.Drawing.Point(8, 101)
        Me.InputLogBox.Name = "InputLogBox"
        Me.InputLogBox.Size = New System.Drawing.Size(456, 60)
        Me.InputLogBox.TabIndex = 13
        Me.InputLogBox.TabStop = False
        Me.InputLogBox.Text = "Input Log"
        'lblInputLogFileExt
        Me.lblInputLogFileExt.Location = New System.Drawing.Point(320, 12)
        Me.lblInputLogFileExt.Name = "lblInputLogFileExt"
        Me.lblInputLogFileExt.Size = New System.Drawing.Size(72, 16)
        Me.lblInputLogFileExt.TabIndex = 6
        Me.lblInputLogFileExt.Text = "Extension"
        Me.lblInputLogFileExt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'InputLogFileExt
        Me.InputLogFileExt.Enabled = False
        Me.InputLogFileExt.Location = New System.Drawing.Point(400, 11)
        Me.InputLogFileExt.Name = "InputLogFileExt"
        Me.InputLogFileExt.Size = New System.Drawing.Size(48, 21)
        Me.InputLogFileExt.TabIndex = 5
        Me.InputLogFileExt.Text = ".txt"
        'lblInputLogFilePath
        Me.lblInputLogFilePath.Location = New System.Drawing.Point(112, 38)
        Me.lblInputLogFilePath.Name = "lblInputLogFilePath"
        Me.lblInputLogFilePath.Size = New System.Drawing.Size(48, 16)
        Me.lblInputLogFilePath.TabIndex = 4
        Me.lblInputLogFilePath.Text = "[path]"
        Me.lblInputLogFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'InputLogFileName
        Me.InputLogFileName.Location = New System.Drawing.Point(168, 11)
        Me.InputLogFileName.Name = "InputLogFileName"
        Me.InputLogFileName.Size = New System.Drawing.Size(120, 21)
        Me.InputLogFileName.TabIndex = 2
        'InputLogFilePath
        Me.InputLogFilePath.Location = New System.Drawing.Point(168, 35)
        Me.InputLogFilePath.Name = "InputLogFilePath"
        Me.InputLogFilePath.Size = New System.Drawing.Size(280, 21)
        Me.InputLogFilePath.TabIndex = 1
        'InputLogFileManagement
        Me.InputLogFileManagement.Location = New System.Drawing.Point(8, 30)
        Me.InputLogFileManagement.Name = "InputLogFileManagement"
        Me.InputLogFileManagement.Size = New System.Drawing.Size(88, 16)
        Me.InputLogFileManagement.TabIndex = 0
        Me.InputLogFileManagement.Text = "Enabled"
        'lblInputLogFileName
        Me.lblInputLogFileName.Location = New System.Drawing.Point(88, 12)
        Me.lblInputLogFileName.Name = "lblInputLogFileName"
        Me.lblInputLogFileName.Size = New System.Drawing.Size(72, 16)
        Me.lblInputLogFileName.TabIndex = 3
        Me.lblInputLogFileName.Text = "File Name"
        Me.lblInputLogFileName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'OutputLogBox
        Me.OutputLogBox.Controls.Add(Me.lblOutputLogFileExt)
        Me.OutputLogBox.Controls.Add(Me.OutputLogFileExt)
        Me.OutputLogBox.Controls.Add(Me.lblOutputLogFilePath)
        Me.OutputLogBox.Controls.Add(Me.OutputLogFileName)
        Me.OutputLogBox.Controls.Add(Me.OutputLogFilePath)
        Me.OutputLogBox.Controls.Add(Me.OutputLogFileManagement)
        Me.OutputLogBox.Controls.Add(Me.lblOutputLogFileName)
        Me.OutputLogBox.Location = New System.Drawing.Point(8, 168)
        Me.OutputLogBox.Name = "OutputLogBox"
        Me.OutputLogBox.Size = New System.Drawing.Size(456, 60)
        Me.OutputLogBox.TabIndex = 12
        Me.OutputLogBox.TabStop = False
        Me.OutputLogBox.Text = "Output Log"
        'lblOutputLogFileExt
        Me.lblOutputLogFileExt.Location = New System.Drawing.Point(320, 12)
        Me.lblOutputLogFileExt.Name = "lblOutputLogFileExt"
        Me.lblOutputLogFileExt.Size = New System.Drawing.Size(72, 16)
        Me.lblOutputLogFileExt.TabIndex = 7
        Me.lblOutputLogFileExt.Text = "Extension"
        Me.lblOutputLogFileExt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'OutputLogFileExt
        Me.OutputLogFileExt.Enabled = False
        Me.OutputLogFileExt.Location = New System.Drawing.Point(400, 11)
        Me.OutputLogFileExt.Name = "OutputLogFileExt"
        Me.OutputLogFileExt.Size = New System.Drawing.Size(48, 21)
        Me.OutputLogFileExt.TabIndex = 5
        Me.OutputLogFileExt.Text = ".txt"
        'lblOutputLogFilePath
        Me.lblOutputLogFilePath.Location = New System.Drawing.Point(112, 38)
        Me.lblOutputLogFilePath.Name = "lblOutputLogFilePath"
        Me.lblOutputLogFilePath.Size = New System.Drawing.Size(48, 16)
        Me.lblOutputLogFilePath.TabIndex = 4
        Me.lblOutputLogFilePath.Text = "[path]"
        Me.lblOutputLogFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'OutputLogFileName
        Me.OutputLogFileName.Location = New System.Drawing.Point(168, 11)
        Me.OutputLogFileName.Name = "OutputLogFileName"
        Me.OutputLogFileName.Size = New System.Drawing.Size(120, 21)
        Me.OutputLogFileName.TabIndex = 2
        'OutputLogFilePath
        Me.OutputLogFilePath.Location = New System.Drawing.Point(168, 35)
        Me.OutputLogFilePath.Name = "OutputLogFilePath"
        Me.OutputLogFilePath.Size = New System.Drawing.Size(280, 21)
        Me.OutputLogFilePath.TabIndex = 1
        'OutputLogFileManagement
        Me.OutputLogFileManagement.Location = New System.Drawing.Point(8, 30)
        Me.OutputLogFileManagement.Name = "OutputLogFileManagement"
        Me.OutputLogFileManagement.Size = New System.Drawing.Size(80, 16)
        Me.OutputLogFileManagement.TabIndex = 0
        Me.OutputLogFileManagement.Text = "Enabled"
        'lblOutputLogFileName
        Me.lblOutputLogFileName.Location = New System.Drawing.Point(96, 12)
        Me.lblOutputLogFileName.Name = "lblOutputLogFileName"
        Me.lblOutputLogFileName.Size = New System.Drawing.Size(72, 16)
        Me.lblOutputLogFileName.TabIndex = 3
        Me.lblOutputLogFileName.Text = "File Name"
        'TabPage1
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.usbPrinter1)
        Me.TabPage1.Controls.Add(Me.commTest1)
        Me.TabPage1.Controls.Add(Me.noSetUpMessage1)
        Me.TabPage1.Controls.Add(Me.Prn1_Installed)
        Me.TabPage1.Controls.Add(Me.CashNumBox1)
        Me.TabPage1.Controls.Add(Me.PrnModelBox1)
        Me.TabPage1.Controls.Add(Me.ComBox1)
        Me.TabPage1.Controls.Add(Me.TcpIpAddr1)
        Me.TabPage1.Controls.Add(Me.ComPortBox1)
        Me.TabPage1.Controls.Add(Me.BaudRateBox1)
        Me.TabPage1.Controls.Add(Me.TcpIpPortBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(488, 332)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Printer 1"
        'commTest1
        Me.commTest1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.commTest1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commTest1.Location = New System.Drawing.Point(350, 173)
        Me.commTest1.Name = "commTest1"
        Me.commTest1.Size = New System.Drawing.Size(114, 50)
        Me.commTest1.TabIndex = 12
        Me.commTest1.Text = "Communication Test"
        Me.commTest1.UseVisualStyleBackColor = False
        Me.commTest1.Visible = False
        'noSetUpMessage1
        Me.noSetUpMessage1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noSetUpMessage1.Location = New System.Drawing.Point(16, 230)
        Me.noSetUpMessage1.Name = "noSetUpMessage1"
        Me.noSetUpMessage1.Size = New System.Drawing.Size(448, 88)
        Me.noSetUpMessage1.TabIndex = 8
        'usbPrinter1
        Me.usbPrinter1.Controls.Add(Me.Label7)
        Me.usbPrinter1.Controls.Add(Me.usbPrinterSn1)
        Me.usbPrinter1.Location = New System.Drawing.Point(170, 64)
        Me.usbPrinter1.Name = "usbPrinter1"
        Me.usbPrinter1.Size = New System.Drawing.Size(232, 56)
        Me.usbPrinter1.TabIndex = 9
        Me.usbPrinter1.TabStop = False
        Me.usbPrinter1.Text = "USB Printer"
        Me.usbPrinter1.Visible = False
        'Label7
        Me.Label7.Location = New System.Drawing.Point(14, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(93, 19)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Serial Number"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'usbPrinterSn1
        Me.usbPrinterSn1.Location = New System.Drawing.Point(108, 24)
        Me.usbPrinterSn1.MaxLength = 10
        Me.usbPrinterSn1.Name = "usbPrinterSn1"
        Me.usbPrinterSn1.Size = New System.Drawing.Size(99, 21)
        Me.usbPrinterSn1.TabIndex = 0
        'TabPage2
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.commTest2)
        Me.TabPage2.Controls.Add(Me.noSetUpMessage2)
        Me.TabPage2.Controls.Add(Me.Prn2_Installed)
        Me.TabPage2.Controls.Add(Me.PrnModelBox2)
        Me.TabPage2.Controls.Add(Me.CashNumBox2)
        Me.TabPage2.Controls.Add(Me.ComBox2)
        Me.TabPage2.Controls.Add(Me.TcpIpPortBox2)
        Me.TabPage2.Controls.Add(Me.TcpIpAddr2)
        Me.TabPage2.Controls.Add(Me.BaudRateBox2)
        Me.TabPage2.Controls.Add(Me.usbPrinter2)
        Me.TabPage2.Controls.Add(Me.ComPortBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(488, 332)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Printer 2"
        'commTest2
        Me.commTest2.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.commTest2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commTest2.Location = New System.Drawing.Point(350, 173)
        Me.commTest2.Name = "commTest2"
        Me.commTest2.Size = New System.Drawing.Size(114, 50)
        Me.commTest2.TabIndex = 17
        Me.commTest2.Text = "Communication Test"
        Me.commTest2.UseVisualStyleBackColor = False
        Me.commTest2.Visible = False
        'noSetUpMessage2
        Me.noSetUpMessage2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noSetUpMessage2.Location = New System.Drawing.Point(16, 230)
        Me.noSetUpMessage2.Name = "noSetUpMessage2"
        Me.noSetUpMessage2.Size = New System.Drawing.Size(448, 88)
        Me.noSetUpMessage2.TabIndex = 10
        'usbPrinter2
        Me.usbPrinter2.Controls.Add(Me.Label8)
        Me.usbPrinter2.Controls.Add(Me.usbPrinterSn2)
        Me.usbPrinter2.Location = New System.Drawing.Point(170, 64)
        Me.usbPrinter2.Name = "usbPrinter2"
        Me.usbPrinter2.Size = New System.Drawing.Size(232, 56)
        Me.usbPrinter2.TabIndex = 16
        Me.usbPrinter2.TabStop = False
        Me.usbPrinter2.Text = "USB Printer"
        Me.usbPrinter2.Visible = False
        'Label8
        Me.Label8.Location = New System.Drawing.Point(14, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 19)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Serial Number"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'usbPrinterSn2
        Me.usbPrinterSn2.Location = New System.Drawing.Point(108, 24)
        Me.usbPrinterSn2.MaxLength = 10
        Me.usbPrinterSn2.Name = "usbPrinterSn2"
        Me.usbPrinterSn2.Size = New System.Drawing.Size(99, 21)
        Me.usbPrinterSn2.TabIndex = 0
        'ComPortBox2
        Me.ComPortBox2.Controls.Add(Me.Label3)
        Me.ComPortBox2.Controls.Add(Me.Prn2_Com)
        Me.ComPortBox2.Location = New System.Drawing.Point(170, 64)
        Me.ComPortBox2.Name = "ComPortBox2"
        Me.ComPortBox2.Size = New System.Drawing.Size(145, 80)
        Me.ComPortBox2.TabIndex = 11
        Me.ComPortBox2.TabStop = False
        Me.ComPortBox2.Text = "Com Port"
        Me.ComPortBox2.Visible = False
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Com Port"
        'Prn2_Com
        Me.Prn2_Com.Location = New System.Drawing.Point(90, 35)
        Me.Prn2_Com.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Prn2_Com.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Prn2_Com.Name = "Prn2_Com"
        Me.Prn2_Com.Size = New System.Drawing.Size(38, 21)
        Me.Prn2_Com.TabIndex = 2
        Me.Prn2_Com.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prn2_Com.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TabPage3
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.commTest3)
        Me.TabPage3.Controls.Add(Me.noSetUpMessage3)
        Me.TabPage3.Controls.Add(Me.Prn3_Installed)
        Me.TabPage3.Controls.Add(Me.PrnModelBox3)
        Me.TabPage3.Controls.Add(Me.CashNumBox3)
        Me.TabPage3.Controls.Add(Me.ComBox3)
        Me.TabPage3.Controls.Add(Me.TcpIpAddr3)
        Me.TabPage3.Controls.Add(Me.TcpIpPortBox3)
        Me.TabPage3.Controls.Add(Me.BaudRateBox3)
        Me.TabPage3.Controls.Add(Me.usbPrinter3)
        Me.TabPage3.Controls.Add(Me.ComPortBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(488, 332)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Printer 3"
        'commTest3
        Me.commTest3.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.commTest3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commTest3.Location = New System.Drawing.Point(350, 173)
        Me.commTest3.Name = "commTest3"
        Me.commTest3.Size = New System.Drawing.Size(114, 50)
        Me.commTest3.TabIndex = 18
        Me.commTest3.Text = "Communication Test"
        Me.commTest3.UseVisualStyleBackColor = False
        Me.commTest3.Visible = False
        'noSetUpMessage3
        Me.noSetUpMessage3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noSetUpMessage3.Location = New System.Drawing.Point(16, 224)
        Me.noSetUpMessage3.Name = "noSetUpMessage3"
        Me.noSetUpMessage3.Size = New System.Drawing.Size(448, 88)
        Me.noSetUpMessage3.TabIndex = 11
        'usbPrinter3
        Me.usbPrinter3.Controls.Add(Me.Label9)
        Me.usbPrinter3.Controls.Add(Me.usbPrinterSn3)
        Me.usbPrinter3.Location = New System.Drawing.Point(170, 64)
        Me.usbPrinter3.Name = "usbPrinter3"
        Me.usbPrinter3.Size = New System.Drawing.Size(232, 56)
        Me.usbPrinter3.TabIndex = 13
        Me.usbPrinter3.TabStop = False
        Me.usbPrinter3.Text = "USB Printer"
        Me.usbPrinter3.Visible = False
        'Label9
        Me.Label9.Location = New System.Drawing.Point(14, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 19)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Serial Number"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'usbPrinterSn3
        Me.usbPrinterSn3.Location = New System.Drawing.Point(108, 24)
        Me.usbPrinterSn3.MaxLength = 10
        Me.usbPrinterSn3.Name = "usbPrinterSn3"
        Me.usbPrinterSn3.Size = New System.Drawing.Size(99, 21)
        Me.usbPrinterSn3.TabIndex = 0
        'ComPortBox3
        Me.ComPortBox3.Controls.Add(Me.Label4)
        Me.ComPortBox3.Controls.Add(Me.Prn3_Com)
        Me.ComPortBox3.Location = New System.Drawing.Point(170, 64)
        Me.ComPortBox3.Name = "ComPortBox3"
        Me.ComPortBox3.Size = New System.Drawing.Size(145, 80)
        Me.ComPortBox3.TabIndex = 12
        Me.ComPortBox3.TabStop = False
        Me.ComPortBox3.Text = "Com Port"
        Me.ComPortBox3.Visible = False
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Com Port"
        'Prn3_Com
        Me.Prn3_Com.Location = New System.Drawing.Point(90, 35)
        Me.Prn3_Com.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Prn3_Com.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Prn3_Com.Name = "Prn3_Com"
        Me.Prn3_Com.Size = New System.Drawing.Size(38, 21)
        Me.Prn3_Com.TabIndex = 2
        Me.Prn3_Com.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prn3_Com.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TabPage4
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.commTest4)
        Me.TabPage4.Controls.Add(Me.noSetUpMessage4)
        Me.TabPage4.Controls.Add(Me.TcpIpAddr4)
        Me.TabPage4.Controls.Add(Me.Prn4_Installed)
        Me.TabPage4.Controls.Add(Me.PrnModelBox4)
        Me.TabPage4.Controls.Add(Me.CashNumBox4)
        Me.TabPage4.Controls.Add(Me.ComBox4)
        Me.TabPage4.Controls.Add(Me.TcpIpPortBox4)
        Me.TabPage4.Controls.Add(Me.BaudRateBox4)
        Me.TabPage4.Controls.Add(Me.usbPrinter4)
        Me.TabPage4.Controls.Add(Me.ComPortBox4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(488, 332)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Printer 4"
        'commTest4
        Me.commTest4.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.commTest4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.commTest4.Location = New System.Drawing.Point(350, 173)
        Me.commTest4.Name = "commTest4"
        Me.commTest4.Size = New System.Drawing.Size(114, 50)
        Me.commTest4.TabIndex = 18
        Me.commTest4.Text = "Communication Test"
        Me.commTest4.UseVisualStyleBackColor = False
        Me.commTest4.Visible = False
        'noSetUpMessage4
        Me.noSetUpMessage4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noSetUpMessage4.Location = New System.Drawing.Point(16, 230)
        Me.noSetUpMessage4.Name = "noSetUpMessage4"
        Me.noSetUpMessage4.Size = New System.Drawing.Size(448, 88)
        Me.noSetUpMessage4.TabIndex = 11
        'TcpIpAddr4
        Me.TcpIpAddr4.Controls.Add(Me.TextTcpIpAddr4)
        Me.TcpIpAddr4.Location = New System.Drawing.Point(330, 64)
        Me.TcpIpAddr4.Name = "TcpIpAddr4"
        Me.TcpIpAddr4.Size = New System.Drawing.Size(145, 56)
        Me.TcpIpAddr4.TabIndex = 10
        Me.TcpIpAddr4.TabStop = False
        Me.TcpIpAddr4.Text = "TCP/IP Address"
        Me.TcpIpAddr4.Visible = False
        'TextTcpIpAddr4
        Me.TextTcpIpAddr4.Location = New System.Drawing.Point(8, 24)
        Me.TextTcpIpAddr4.Name = "TextTcpIpAddr4"
        Me.TextTcpIpAddr4.Size = New System.Drawing.Size(120, 21)
        Me.TextTcpIpAddr4.TabIndex = 0
        Me.TextTcpIpAddr4.Text = "0"
        'usbPrinter4
        Me.usbPrinter4.Controls.Add(Me.Label10)
        Me.usbPrinter4.Controls.Add(Me.usbPrinterSn4)
        Me.usbPrinter4.Location = New System.Drawing.Point(170, 64)
        Me.usbPrinter4.Name = "usbPrinter4"
        Me.usbPrinter4.Size = New System.Drawing.Size(232, 56)
        Me.usbPrinter4.TabIndex = 13
        Me.usbPrinter4.TabStop = False
        Me.usbPrinter4.Text = "USB Printer"
        Me.usbPrinter4.Visible = False
        'Label10
        Me.Label10.Location = New System.Drawing.Point(14, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 19)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Serial Number"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'usbPrinterSn4
        Me.usbPrinterSn4.Location = New System.Drawing.Point(108, 24)
        Me.usbPrinterSn4.MaxLength = 10
        Me.usbPrinterSn4.Name = "usbPrinterSn4"
        Me.usbPrinterSn4.Size = New System.Drawing.Size(99, 21)
        Me.usbPrinterSn4.TabIndex = 0
        'ComPortBox4
        Me.ComPortBox4.Controls.Add(Me.Label5)
        Me.ComPortBox4.Controls.Add(Me.Prn4_Com)
        Me.ComPortBox4.Location = New System.Drawing.Point(170, 64)
        Me.ComPortBox4.Name = "ComPortBox4"
        Me.ComPortBox4.Size = New System.Drawing.Size(145, 80)
        Me.ComPortBox4.TabIndex = 12
        Me.ComPortBox4.TabStop = False
        Me.ComPortBox4.Text = "Com Port"
        Me.ComPortBox4.Visible = False
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Com Port"
        'Prn4_Com
        Me.Prn4_Com.Location = New System.Drawing.Point(90, 35)
        Me.Prn4_Com.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.Prn4_Com.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Prn4_Com.Name = "Prn4_Com"
        Me.Prn4_Com.Size = New System.Drawing.Size(38, 21)
        Me.Prn4_Com.TabIndex = 2
        Me.Prn4_Com.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Prn4_Com.Value = New Decimal(New Integer() {1, 0, 0, 0})
        'TabPage5
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.qPayCommParam)
        Me.TabPage5.Controls.Add(Me.selEFTPOS)
        Me.TabPage5.Controls.Add(Me.checkEFTPOS)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(488, 332)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "EFT-POS"
        'qPayCommParam
        Me.qPayCommParam.Controls.Add(Me.GroupBox8)
        Me.qPayCommParam.Controls.Add(Me.GroupBox7)
        Me.qPayCommParam.Controls.Add(Me.tcpIpAddressBox)
        Me.qPayCommParam.Controls.Add(Me.tcpIpPortBox)
        Me.qPayCommParam.Location = New System.Drawing.Point(288, 16)
        Me.qPayCommParam.Name = "qPayCommParam"
        Me.qPayCommParam.Size = New System.Drawing.Size(168, 288)
        Me.qPayCommParam.TabIndex = 6
        Me.qPayCommParam.TabStop = False
        Me.qPayCommParam.Text = "QPay Comm Parameters"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.eftposPrinterSelected)
        Me.GroupBox8.Controls.Add(Me.fpPrinterSelected)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 200)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(136, 80)
        Me.GroupBox8.TabIndex = 11
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "EFT-POS Receipt"
        'eftposPrinterSelected
        Me.eftposPrinterSelected.Location = New System.Drawing.Point(8, 48)
        Me.eftposPrinterSelected.Name = "eftposPrinterSelected"
        Me.eftposPrinterSelected.Size = New System.Drawing.Size(120, 16)
        Me.eftposPrinterSelected.TabIndex = 1
        Me.eftposPrinterSelected.Text = "EFT-POS Printer"
        'fpPrinterSelected
        Me.fpPrinterSelected.Location = New System.Drawing.Point(8, 24)
        Me.fpPrinterSelected.Name = "fpPrinterSelected"
        Me.fpPrinterSelected.Size = New System.Drawing.Size(112, 16)
        Me.fpPrinterSelected.TabIndex = 0
        Me.fpPrinterSelected.Text = "Fiscal Printer"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.qpayTimeOut)
        Me.GroupBox7.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(136, 48)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "TimeOut"
        'Label1
        Me.Label1.Location = New System.Drawing.Point(72, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Seconds"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'qpayTimeOut
        Me.qpayTimeOut.Location = New System.Drawing.Point(8, 16)
        Me.qpayTimeOut.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.qpayTimeOut.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.qpayTimeOut.Name = "qpayTimeOut"
        Me.qpayTimeOut.Size = New System.Drawing.Size(56, 21)
        Me.qpayTimeOut.TabIndex = 0
        Me.qpayTimeOut.Value = New Decimal(New Integer() {60, 0, 0, 0})
        'tcpIpAddressBox
        Me.tcpIpAddressBox.Controls.Add(Me.qpayTcpIpAddress)
        Me.tcpIpAddressBox.Location = New System.Drawing.Point(16, 80)
        Me.tcpIpAddressBox.Name = "tcpIpAddressBox"
        Me.tcpIpAddressBox.Size = New System.Drawing.Size(136, 48)
        Me.tcpIpAddressBox.TabIndex = 9
        Me.tcpIpAddressBox.TabStop = False
        Me.tcpIpAddressBox.Text = "TCP/IP Address"
        'qpayTcpIpAddress
        Me.qpayTcpIpAddress.Location = New System.Drawing.Point(8, 16)
        Me.qpayTcpIpAddress.Name = "qpayTcpIpAddress"
        Me.qpayTcpIpAddress.Size = New System.Drawing.Size(120, 21)
        Me.qpayTcpIpAddress.TabIndex = 0
        Me.qpayTcpIpAddress.Text = "0"
        'tcpIpPortBox
        Me.tcpIpPortBox.Controls.Add(Me.qpayTcpIpPort)
        Me.tcpIpPortBox.Location = New System.Drawing.Point(16, 24)
        Me.tcpIpPortBox.Name = "tcpIpPortBox"
        Me.tcpIpPortBox.Size = New System.Drawing.Size(136, 48)
        Me.tcpIpPortBox.TabIndex = 8
        Me.tcpIpPortBox.TabStop = False
        Me.tcpIpPortBox.Text = "TCP/IP Port Number"
        'qpayTcpIpPort
        Me.qpayTcpIpPort.Location = New System.Drawing.Point(8, 16)
        Me.qpayTcpIpPort.Name = "qpayTcpIpPort"
        Me.qpayTcpIpPort.Size = New System.Drawing.Size(120, 21)
        Me.qpayTcpIpPort.TabIndex = 0
        Me.qpayTcpIpPort.Text = "0"
        'selEFTPOS
        Me.selEFTPOS.Controls.Add(Me.RadioButton1)
        Me.selEFTPOS.Controls.Add(Me.otherEFTPOS)
        Me.selEFTPOS.Controls.Add(Me.querciaEFTPOS)
        Me.selEFTPOS.Location = New System.Drawing.Point(104, 16)
        Me.selEFTPOS.Name = "selEFTPOS"
        Me.selEFTPOS.Size = New System.Drawing.Size(168, 168)
        Me.selEFTPOS.TabIndex = 5
        Me.selEFTPOS.TabStop = False
        Me.selEFTPOS.Text = "EFT-POS Selection"
        'RadioButton1
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(16, 88)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(128, 24)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "Other"
        'otherEFTPOS
        Me.otherEFTPOS.Enabled = False
        Me.otherEFTPOS.Location = New System.Drawing.Point(16, 56)
        Me.otherEFTPOS.Name = "otherEFTPOS"
        Me.otherEFTPOS.Size = New System.Drawing.Size(128, 24)
        Me.otherEFTPOS.TabIndex = 1
        Me.otherEFTPOS.Text = "INGENICO"
        'querciaEFTPOS
        Me.querciaEFTPOS.Location = New System.Drawing.Point(16, 24)
        Me.querciaEFTPOS.Name = "querciaEFTPOS"
        Me.querciaEFTPOS.Size = New System.Drawing.Size(128, 24)
        Me.querciaEFTPOS.TabIndex = 0
        Me.querciaEFTPOS.Text = "QPay-MC Quercia"
        'checkEFTPOS
        Me.checkEFTPOS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkEFTPOS.Location = New System.Drawing.Point(16, 32)
        Me.checkEFTPOS.Name = "checkEFTPOS"
        Me.checkEFTPOS.Size = New System.Drawing.Size(88, 24)
        Me.checkEFTPOS.TabIndex = 4
        Me.checkEFTPOS.Text = "Installed"
        'EnaNearToEndPaperMsg
        Me.EnaNearToEndPaperMsg.Location = New System.Drawing.Point(3, 9)
        Me.EnaNearToEndPaperMsg.Name = "EnaNearToEndPaperMsg"
        Me.EnaNearToEndPaperMsg.Size = New System.Drawing.Size(242, 16)
        Me.EnaNearToEndPaperMsg.TabIndex = 19
        Me.EnaNearToEndPaperMsg.Text = "Enable Paper Near To End Message"
        Me.EnaNearToEndPaperMsg.Visible = False
        'automaticAllVoid
        Me.automaticAllVoid.Location = New System.Drawing.Point(11, 23)
        Me.automaticAllVoid.Name = "automaticAllVoid"
        Me.automaticAllVoid.Size = New System.Drawing.Size(224, 16)
        Me.automaticAllVoid.TabIndex = 0
        Me.automaticAllVoid.Text = "Automatic All Void in Case of Error"
        Me.automaticAllVoid.Visible = False
        'closeFiscal
        Me.closeFiscal.Location = New System.Drawing.Point(160, 8)
        Me.closeFiscal.Name = "closeFiscal"
        Me.closeFiscal.Size = New System.Drawing.Size(144, 16)
        Me.closeFiscal.TabIndex = 0
        Me.closeFiscal.Text = "Close Fiscal Receipt"
        'voidReceipt
        Me.voidReceipt.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.voidReceipt.Location = New System.Drawing.Point(24, 32)
        Me.voidReceipt.Name = "voidReceipt"
        Me.voidReceipt.Size = New System.Drawing.Size(104, 16)
        Me.voidReceipt.TabIndex = 4
        Me.voidReceipt.Text = "Void Receipt"
        Me.voidReceipt.UseVisualStyleBackColor = False
        'timeSetting
        Me.timeSetting.Location = New System.Drawing.Point(344, 32)
        Me.timeSetting.Name = "timeSetting"
        Me.timeSetting.Size = New System.Drawing.Size(136, 16)
        Me.timeSetting.TabIndex = 19
        Me.timeSetting.Text = "Printer Clock Setup"
        'TabControl2
        Me.TabControl2.Controls.Add(Me.countryOptions)
        Me.TabControl2.Controls.Add(Me.opSettings)
        Me.TabControl2.Controls.Add(Me.errManagementBox)
        Me.TabControl2.Controls.Add(Me.enableCommands)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(8, 8)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(496, 96)
        Me.TabControl2.TabIndex = 16
        'countryOptions
        Me.countryOptions.Controls.Add(Me.FiscalCountryBox)
        Me.countryOptions.Controls.Add(Me.LanguageBox)
        Me.countryOptions.Location = New System.Drawing.Point(4, 22)
        Me.countryOptions.Name = "countryOptions"
        Me.countryOptions.Size = New System.Drawing.Size(488, 70)
        Me.countryOptions.TabIndex = 4
        Me.countryOptions.Text = "Country Options"
        'FiscalCountryBox
        Me.FiscalCountryBox.Controls.Add(Me.countryComboBox)
        Me.FiscalCountryBox.Controls.Add(Me.ItalyCountry)
        Me.FiscalCountryBox.Controls.Add(Me.GreeceCountry)
        Me.FiscalCountryBox.Location = New System.Drawing.Point(8, 0)
        Me.FiscalCountryBox.Name = "FiscalCountryBox"
        Me.FiscalCountryBox.Size = New System.Drawing.Size(200, 64)
        Me.FiscalCountryBox.TabIndex = 9
        Me.FiscalCountryBox.TabStop = False
        Me.FiscalCountryBox.Text = "Fiscal Country"
        'countryComboBox
        Me.countryComboBox.Location = New System.Drawing.Point(8, 24)
        Me.countryComboBox.Name = "countryComboBox"
        Me.countryComboBox.Size = New System.Drawing.Size(80, 21)
        Me.countryComboBox.TabIndex = 6
        Me.countryComboBox.Text = "Greece"
        'ItalyCountry
        Me.ItalyCountry.Image = CType(resources.GetObject("ItalyCountry.Image"), System.Drawing.Image)
        Me.ItalyCountry.Location = New System.Drawing.Point(112, 16)
        Me.ItalyCountry.Name = "ItalyCountry"
        Me.ItalyCountry.Size = New System.Drawing.Size(60, 40)
        Me.ItalyCountry.TabIndex = 3
        Me.ItalyCountry.TabStop = False
        'GreeceCountry
        Me.GreeceCountry.Image = CType(resources.GetObject("GreeceCountry.Image"), System.Drawing.Image)
        Me.GreeceCountry.Location = New System.Drawing.Point(112, 16)
        Me.GreeceCountry.Name = "GreeceCountry"
        Me.GreeceCountry.Size = New System.Drawing.Size(60, 40)
        Me.GreeceCountry.TabIndex = 5
        Me.GreeceCountry.TabStop = False
        'LanguageBox
        Me.LanguageBox.Controls.Add(Me.LanguageComboBox)
        Me.LanguageBox.Controls.Add(Me.GreeceLan)
        Me.LanguageBox.Controls.Add(Me.UkLan)
        Me.LanguageBox.Controls.Add(Me.ItalyLan)
        Me.LanguageBox.Location = New System.Drawing.Point(232, 0)
        Me.LanguageBox.Name = "LanguageBox"
        Me.LanguageBox.Size = New System.Drawing.Size(200, 64)
        Me.LanguageBox.TabIndex = 8
        Me.LanguageBox.TabStop = False
        Me.LanguageBox.Text = "Language"
        'LanguageComboBox
        Me.LanguageComboBox.Location = New System.Drawing.Point(8, 24)
        Me.LanguageComboBox.Name = "LanguageComboBox"
        Me.LanguageComboBox.Size = New System.Drawing.Size(80, 21)
        Me.LanguageComboBox.TabIndex = 6
        Me.LanguageComboBox.Text = "English"
        'GreeceLan
        Me.GreeceLan.Image = CType(resources.GetObject("GreeceLan.Image"), System.Drawing.Image)
        Me.GreeceLan.Location = New System.Drawing.Point(96, 16)
        Me.GreeceLan.Name = "GreeceLan"
        Me.GreeceLan.Size = New System.Drawing.Size(72, 40)
        Me.GreeceLan.TabIndex = 5
        Me.GreeceLan.TabStop = False
        'UkLan
        Me.UkLan.Image = CType(resources.GetObject("UkLan.Image"), System.Drawing.Image)
        Me.UkLan.Location = New System.Drawing.Point(96, 16)
        Me.UkLan.Name = "UkLan"
        Me.UkLan.Size = New System.Drawing.Size(80, 40)
        Me.UkLan.TabIndex = 4
        Me.UkLan.TabStop = False
        'ItalyLan
        Me.ItalyLan.Image = CType(resources.GetObject("ItalyLan.Image"), System.Drawing.Image)
        Me.ItalyLan.Location = New System.Drawing.Point(96, 16)
        Me.ItalyLan.Name = "ItalyLan"
        Me.ItalyLan.Size = New System.Drawing.Size(72, 40)
        Me.ItalyLan.TabIndex = 3
        Me.ItalyLan.TabStop = False
        'opSettings
        Me.opSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.opSettings.Controls.Add(Me.OperatingModeBox)
        Me.opSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opSettings.Location = New System.Drawing.Point(4, 22)
        Me.opSettings.Name = "opSettings"
        Me.opSettings.Size = New System.Drawing.Size(488, 70)
        Me.opSettings.TabIndex = 0
        Me.opSettings.Text = "Operating Setup"
        'OperatingModeBox
        Me.OperatingModeBox.Controls.Add(Me.FreeRunning)
        Me.OperatingModeBox.Controls.Add(Me.SingleShot)
        Me.OperatingModeBox.Location = New System.Drawing.Point(16, 0)
        Me.OperatingModeBox.Name = "OperatingModeBox"
        Me.OperatingModeBox.Size = New System.Drawing.Size(264, 56)
        Me.OperatingModeBox.TabIndex = 7
        Me.OperatingModeBox.TabStop = False
        Me.OperatingModeBox.Text = "Operating Mode"
        'FreeRunning
        Me.FreeRunning.Location = New System.Drawing.Point(8, 24)
        Me.FreeRunning.Name = "FreeRunning"
        Me.FreeRunning.Size = New System.Drawing.Size(96, 16)
        Me.FreeRunning.TabIndex = 5
        Me.FreeRunning.Text = "Free Running"
        'SingleShot
        Me.SingleShot.Location = New System.Drawing.Point(160, 24)
        Me.SingleShot.Name = "SingleShot"
        Me.SingleShot.Size = New System.Drawing.Size(83, 16)
        Me.SingleShot.TabIndex = 6
        Me.SingleShot.Text = "Single Shot"
        'errManagementBox
        Me.errManagementBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.errManagementBox.Controls.Add(Me.lblRollReplaceTime)
        Me.errManagementBox.Controls.Add(Me.rollReplaceTime)
        Me.errManagementBox.Controls.Add(Me.paperNearToEndBox)
        Me.errManagementBox.Controls.Add(Me.EnableMsgBox)
        Me.errManagementBox.Controls.Add(Me.automaticAllVoid)
        Me.errManagementBox.Location = New System.Drawing.Point(4, 22)
        Me.errManagementBox.Name = "errManagementBox"
        Me.errManagementBox.Size = New System.Drawing.Size(488, 70)
        Me.errManagementBox.TabIndex = 2
        Me.errManagementBox.Text = "Error Management"
        'lblRollReplaceTime
        Me.lblRollReplaceTime.Location = New System.Drawing.Point(317, 12)
        Me.lblRollReplaceTime.Name = "lblRollReplaceTime"
        Me.lblRollReplaceTime.Size = New System.Drawing.Size(157, 12)
        Me.lblRollReplaceTime.TabIndex = 22
        Me.lblRollReplaceTime.Text = "Paper Replace Time (sec)"
        Me.lblRollReplaceTime.Visible = False
        'rollReplaceTime
        Me.rollReplaceTime.Location = New System.Drawing.Point(272, 10)
        Me.rollReplaceTime.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.rollReplaceTime.Name = "rollReplaceTime"
        Me.rollReplaceTime.Size = New System.Drawing.Size(45, 20)
        Me.rollReplaceTime.TabIndex = 21
        Me.rollReplaceTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rollReplaceTime.Value = New Decimal(New Integer() {80, 0, 0, 0})
        Me.rollReplaceTime.Visible = False
        'paperNearToEndBox
        Me.paperNearToEndBox.Controls.Add(Me.EnaNearToEndPaperMsg)
        Me.paperNearToEndBox.Controls.Add(Me.restricted)
        Me.paperNearToEndBox.Controls.Add(Me.always)
        Me.paperNearToEndBox.Location = New System.Drawing.Point(8, 36)
        Me.paperNearToEndBox.Name = "paperNearToEndBox"
        Me.paperNearToEndBox.Size = New System.Drawing.Size(466, 31)
        Me.paperNearToEndBox.TabIndex = 20
        Me.paperNearToEndBox.TabStop = False
        Me.paperNearToEndBox.Visible = False
        'restricted
        Me.restricted.AutoSize = True
        Me.restricted.Location = New System.Drawing.Point(357, 9)
        Me.restricted.Name = "restricted"
        Me.restricted.Size = New System.Drawing.Size(83, 17)
        Me.restricted.TabIndex = 21
        Me.restricted.Text = "Restricted"
        Me.restricted.UseVisualStyleBackColor = True
        'always
        Me.always.AutoSize = True
        Me.always.Checked = True
        Me.always.Location = New System.Drawing.Point(264, 9)
        Me.always.Name = "always"
        Me.always.Size = New System.Drawing.Size(64, 17)
        Me.always.TabIndex = 20
        Me.always.TabStop = True
        Me.always.Text = "Always"
        Me.always.UseVisualStyleBackColor = True
        'enableCommands
        Me.enableCommands.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.enableCommands.Controls.Add(Me.programExit)
        Me.enableCommands.Controls.Add(Me.closeNoFiscal)
        Me.enableCommands.Controls.Add(Me.dailyClosure)
        Me.enableCommands.Controls.Add(Me.voidReceipt)
        Me.enableCommands.Controls.Add(Me.timeSetting)
        Me.enableCommands.Controls.Add(Me.closeFiscal)
        Me.enableCommands.Location = New System.Drawing.Point(4, 22)
        Me.enableCommands.Name = "enableCommands"
        Me.enableCommands.Size = New System.Drawing.Size(488, 70)
        Me.enableCommands.TabIndex = 3
        Me.enableCommands.Text = "Commands Enabled"
        'programExit
        Me.programExit.Location = New System.Drawing.Point(344, 8)
        Me.programExit.Name = "programExit"
        Me.programExit.Size = New System.Drawing.Size(136, 16)
        Me.programExit.TabIndex = 22
        Me.programExit.Text = "EpsonFpMate Exit"
        'closeNoFiscal
        Me.closeNoFiscal.Location = New System.Drawing.Point(160, 32)
        Me.closeNoFiscal.Name = "closeNoFiscal"
        Me.closeNoFiscal.Size = New System.Drawing.Size(168, 16)
        Me.closeNoFiscal.TabIndex = 21
        Me.closeNoFiscal.Text = "Close No Fiscal Receipt"
        'dailyClosure
        Me.dailyClosure.Location = New System.Drawing.Point(24, 8)
        Me.dailyClosure.Name = "dailyClosure"
        Me.dailyClosure.Size = New System.Drawing.Size(112, 16)
        Me.dailyClosure.TabIndex = 20
        Me.dailyClosure.Text = "Z Report"
        'AxEpsonFPControl
        Me.AxEpsonFPControl.Enabled = True
        Me.AxEpsonFPControl.Location = New System.Drawing.Point(38, 483)
        Me.AxEpsonFPControl.Name = "AxEpsonFPControl"
        Me.AxEpsonFPControl.OcxState = CType(resources.GetObject("AxEpsonFPControl.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxEpsonFPControl.Size = New System.Drawing.Size(66, 33)
        Me.AxEpsonFPControl.TabIndex = 17
        'Form0_Main
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(516, 524)
        Me.Controls.Add(Me.AxEpsonFPControl)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.ApplyButton)
        Me.Controls.Add(Me.ExitButtom)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form0_Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EpsonFpMateConfig"
        Me.TcpIpPortBox1.ResumeLayout(False)
        Me.TcpIpPortBox1.PerformLayout()
        Me.TcpIpAddr1.ResumeLayout(False)
        Me.TcpIpAddr1.PerformLayout()
        Me.CashNumBox1.ResumeLayout(False)
        Me.CashNumBox1.PerformLayout()
        Me.ComBox1.ResumeLayout(False)
        Me.PrnModelBox1.ResumeLayout(False)
        Me.ComPortBox1.ResumeLayout(False)
        Me.ComPortBox1.PerformLayout()
        CType(Me.Prn1_Com, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BaudRateBox1.ResumeLayout(False)
        Me.FileCheckBox.ResumeLayout(False)
        Me.FileCheckBox.PerformLayout()
        Me.SeparatorBox.ResumeLayout(False)
        Me.ExtensionBox.ResumeLayout(False)
        Me.TcpIpPortBox2.ResumeLayout(False)
        Me.TcpIpPortBox2.PerformLayout()
        Me.TcpIpAddr2.ResumeLayout(False)
        Me.TcpIpAddr2.PerformLayout()
        Me.ComBox2.ResumeLayout(False)
        Me.CashNumBox2.ResumeLayout(False)
        Me.CashNumBox2.PerformLayout()
        Me.PrnModelBox2.ResumeLayout(False)
        Me.BaudRateBox2.ResumeLayout(False)
        Me.TcpIpPortBox3.ResumeLayout(False)
        Me.TcpIpPortBox3.PerformLayout()
        Me.TcpIpAddr3.ResumeLayout(False)
        Me.TcpIpAddr3.PerformLayout()
        Me.BaudRateBox3.ResumeLayout(False)
        Me.ComBox3.ResumeLayout(False)
        Me.CashNumBox3.ResumeLayout(False)
        Me.CashNumBox3.PerformLayout()
        Me.PrnModelBox3.ResumeLayout(False)
        Me.TcpIpPortBox4.ResumeLayout(False)
        Me.TcpIpPortBox4.PerformLayout()
        Me.ComBox4.ResumeLayout(False)
        Me.CashNumBox4.ResumeLayout(False)
        Me.CashNumBox4.PerformLayout()
        Me.PrnModelBox4.ResumeLayout(False)
        Me.BaudRateBox4.ResumeLayout(False)
        Me.tabControl.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.fileFormatBox.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.transferFileBox.ResumeLayout(False)
        Me.transferFileBox.PerformLayout()
        Me.ZrepLogBox.ResumeLayout(False)
        Me.ZrepLogBox.PerformLayout()
        Me.OutputFileBox.ResumeLayout(False)
        Me.OutputFileBox.PerformLayout()
        Me.InputLogBox.ResumeLayout(False)
        Me.InputLogBox.PerformLayout()
        Me.OutputLogBox.ResumeLayout(False)
        Me.OutputLogBox.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.usbPrinter1.ResumeLayout(False)
        Me.usbPrinter1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.usbPrinter2.ResumeLayout(False)
        Me.usbPrinter2.PerformLayout()
        Me.ComPortBox2.ResumeLayout(False)
        Me.ComPortBox2.PerformLayout()
        CType(Me.Prn2_Com, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.usbPrinter3.ResumeLayout(False)
        Me.usbPrinter3.PerformLayout()
        Me.ComPortBox3.ResumeLayout(False)
        Me.ComPortBox3.PerformLayout()
        CType(Me.Prn3_Com, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TcpIpAddr4.ResumeLayout(False)
        Me.TcpIpAddr4.PerformLayout()
        Me.usbPrinter4.ResumeLayout(False)
        Me.usbPrinter4.PerformLayout()
        Me.ComPortBox4.ResumeLayout(False)
        Me.ComPortBox4.PerformLayout()
        CType(Me.Prn4_Com, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.qPayCommParam.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.qpayTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcpIpAddressBox.ResumeLayout(False)
        Me.tcpIpAddressBox.PerformLayout()
        Me.tcpIpPortBox.ResumeLayout(False)
        Me.tcpIpPortBox.PerformLayout()
        Me.selEFTPOS.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.countryOptions.ResumeLayout(False)
        Me.FiscalCountryBox.ResumeLayout(False)
        CType(Me.ItalyCountry, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreeceCountry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LanguageBox.ResumeLayout(False)
        CType(Me.GreeceLan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UkLan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItalyLan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.opSettings.ResumeLayout(False)
        Me.OperatingModeBox.ResumeLayout(False)
        Me.errManagementBox.ResumeLayout(False)
        CType(Me.rollReplaceTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.paperNearToEndBox.ResumeLayout(False)
        Me.paperNearToEndBox.PerformLayout()
        Me.enableCommands.ResumeLayout(False)
        CType(Me.AxEpsonFPControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
