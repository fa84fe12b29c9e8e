Imports System.Windows.Forms
Imports System.ComponentModel


Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning another control to a field
    ''' detaches its handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents ComPortBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TestPrinterCommunication takes the baud rate from this box as the Text of the radio button
    ''' checked directly inside it, passed through Val. The Text must therefore begin with the
    ''' rate's digits to give a non-zero rate.
    ''' </summary>
    Friend WithEvents BaudRateBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each printer has the same set of controls, with the printer number in the prefix, Prn1_ to
    ''' Prn4_. When a control is added for one printer, keep the four sets matched.
    ''' </summary>
    Friend WithEvents Prn1_57600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_38400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_19200 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_9600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_4800 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_2400 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Shown only while Prn1_Installed is checked. The other three PrnModelBox groups follow their
    ''' own printer's check box in the same way.
    ''' </summary>
    Friend WithEvents PrnModelBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Prn1_FP90 As System.Windows.Forms.RadioButton
    Friend WithEvents PrnModelBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Prn2_FP90 As System.Windows.Forms.RadioButton
    Friend WithEvents BaudRateBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PrnModelBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Prn3_FP90 As System.Windows.Forms.RadioButton
    Friend WithEvents BaudRateBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PrnModelBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Prn4_FP90 As System.Windows.Forms.RadioButton
    Friend WithEvents BaudRateBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Prn2_57600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_38400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_19200 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_9600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_4800 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_2400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_57600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_38400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_19200 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_9600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_4800 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_2400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_57600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_38400 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_19200 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_9600 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_4800 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_2400 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Closes the form without calling Write_XmlSettingFile, so changes made since the last Apply
    ''' or OK are not written to EpsonFpMate.xml.
    ''' </summary>
    Friend WithEvents ExitButtom As System.Windows.Forms.Button
    ''' <summary>
    ''' Writes the settings file but keeps the form open, whereas OkButton writes and then closes.
    ''' </summary>
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents OkButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Label is not one of the saved control types, so Write_XmlSettingFile writes no element for
    ''' this or any other label.
    ''' </summary>
    Friend WithEvents FileNamelbl As System.Windows.Forms.Label
    ''' <summary>
    ''' Saved and restored as the text True or False, like every other check box.
    ''' </summary>
    Friend WithEvents DeleteInputFile As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Its handler shows or hides this printer's model, link, cash number and test controls, then
    ''' recomputes which link groups are visible.
    ''' </summary>
    Friend WithEvents Prn1_Installed As System.Windows.Forms.CheckBox
    Friend WithEvents Prn2_Installed As System.Windows.Forms.CheckBox
    Friend WithEvents Prn3_Installed As System.Windows.Forms.CheckBox
    Friend WithEvents Prn4_Installed As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Clearing it hides both paperNearToEndBox and EnaNearToEndPaperMsg. Hiding leaves
    ''' EnaNearToEndPaperMsg.Checked as it was, so the enabled state that box gave its options stays
    ''' too.
    ''' </summary>
    Friend WithEvents EnableMsgBox As System.Windows.Forms.CheckBox
    Friend WithEvents CashNumBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Kept as free text. Write_XmlSettingFile saves the Text unchanged and Read_XmlSettingFile
    ''' puts it back unchanged.
    ''' </summary>
    Friend WithEvents CashId1 As System.Windows.Forms.TextBox
    Friend WithEvents ComBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CashNumBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CashId2 As System.Windows.Forms.TextBox
    Friend WithEvents CashId3 As System.Windows.Forms.TextBox
    Friend WithEvents CashNumBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CashId4 As System.Windows.Forms.TextBox
    Friend WithEvents ComBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Shown only while printer 1 is installed and LanSelect1 is chosen. TestPrinterCommunication
    ''' passes the text of TextTcpIpAddr1 as typed.
    ''' </summary>
    Friend WithEvents TcpIpAddr1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Any string can be typed into the address boxes, so their text may not be a well-formed
    ''' address.
    ''' </summary>
    Friend WithEvents TextTcpIpAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents TcpIpAddr2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextTcpIpAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents TcpIpAddr3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextTcpIpAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents CashNumBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TextBox holds free text. Nothing in the control's type limits the port boxes to digits or
    ''' to a valid port range.
    ''' </summary>
    Friend WithEvents TextTcpIpPort1 As System.Windows.Forms.TextBox
    Friend WithEvents TextTcpIpPort2 As System.Windows.Forms.TextBox
    Friend WithEvents TextTcpIpPort3 As System.Windows.Forms.TextBox
    Friend WithEvents TextTcpIpPort4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Together with ComSelect1 and UsbSelect1, this picks printer 1's link. Switching from one
    ''' button to another raises CheckedChanged on both, so SetPrn1_Communication runs twice with
    ''' the same final result.
    ''' </summary>
    Friend WithEvents LanSelect1 As System.Windows.Forms.RadioButton
    Friend WithEvents ComSelect1 As System.Windows.Forms.RadioButton
    Friend WithEvents LanSelect2 As System.Windows.Forms.RadioButton
    Friend WithEvents ComSelect2 As System.Windows.Forms.RadioButton
    Friend WithEvents LanSelect3 As System.Windows.Forms.RadioButton
    Friend WithEvents ComSelect3 As System.Windows.Forms.RadioButton
    Friend WithEvents LanSelect4 As System.Windows.Forms.RadioButton
    Friend WithEvents ComSelect4 As System.Windows.Forms.RadioButton
    Friend WithEvents TcpIpPortBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TcpIpPortBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TcpIpPortBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TcpIpPortBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ExtensionBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' ExtensionXml and ExtensionTxt both drive fileFormatBox and SeparatorBox through the same two
    ''' assignments.
    ''' </summary>
    Friend WithEvents ExtensionXml As System.Windows.Forms.RadioButton
    Friend WithEvents ExtensionTxt As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Each separator button is saved as its own True or False element, so the chosen separator is
    ''' recovered from the element that holds True.
    ''' </summary>
    Friend WithEvents SepSemiColon As System.Windows.Forms.RadioButton
    Friend WithEvents SepSlash As System.Windows.Forms.RadioButton
    Friend WithEvents SepBackSlash As System.Windows.Forms.RadioButton
    Friend WithEvents SepStar As System.Windows.Forms.RadioButton
    Friend WithEvents SepColon As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorBox As System.Windows.Forms.GroupBox
    Friend WithEvents InputFileName As System.Windows.Forms.TextBox
    Friend WithEvents InputFilePath As System.Windows.Forms.TextBox
    Friend WithEvents FilePathlbl As System.Windows.Forms.Label
    Friend WithEvents FileCheckBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Saved and restored through its Text, not its SelectedIndex.
    ''' </summary>
    Friend WithEvents CheckModeBox As System.Windows.Forms.ComboBox
    Friend WithEvents CheckEnabled As System.Windows.Forms.CheckBox
    Friend WithEvents lblCheckMode As System.Windows.Forms.Label
    Friend WithEvents txtExtCheck As System.Windows.Forms.TextBox
    Friend WithEvents lblExtCheck As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TcpIpAddr4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextTcpIpAddr4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents OutputLogBox As System.Windows.Forms.GroupBox
    Friend WithEvents InputLogBox As System.Windows.Forms.GroupBox
    Friend WithEvents OutputFileBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Its handler enables the output log path and name boxes only while it is checked.
    ''' </summary>
    Friend WithEvents OutputLogFileManagement As System.Windows.Forms.CheckBox
    Friend WithEvents InputLogFileManagement As System.Windows.Forms.CheckBox
    Friend WithEvents InputLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents OutputFileManagement As System.Windows.Forms.CheckBox
    Friend WithEvents OutputFilePath As System.Windows.Forms.TextBox
    Friend WithEvents OutputLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents lblOutputFilePath As System.Windows.Forms.Label
    Friend WithEvents lblInputLogFilePath As System.Windows.Forms.Label
    Friend WithEvents lblOutputLogFilePath As System.Windows.Forms.Label
    Friend WithEvents lblInputLogFileName As System.Windows.Forms.Label
    Friend WithEvents InputLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblOutputLogFileName As System.Windows.Forms.Label
    Friend WithEvents OutputLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents InputLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblInputLogFileExt As System.Windows.Forms.Label
    Friend WithEvents lblOutputLogFileExt As System.Windows.Forms.Label
    Friend WithEvents OutputLogFileName As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox, so the size is stored as whatever text was typed. The XML routines neither parse
    ''' nor check it.
    ''' </summary>
    Friend WithEvents LogFileSize As System.Windows.Forms.TextBox
    Friend WithEvents lblLogFileSize As System.Windows.Forms.Label
    Friend WithEvents Prn1_FP260 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_FP81 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn1_FP90II As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_FP260 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_FP81 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn2_FP90II As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_FP260 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_FP81 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn3_FP90II As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_FP260 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_FP81 As System.Windows.Forms.RadioButton
    Friend WithEvents Prn4_FP90II As System.Windows.Forms.RadioButton
    Friend WithEvents ZrepLogBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblClosureLogFileExt As System.Windows.Forms.Label
    Friend WithEvents ClosureLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblclosureLogFileName As System.Windows.Forms.Label
    Friend WithEvents ClosureLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents ClosureLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents ClosureLogFileManagement As System.Windows.Forms.CheckBox
    Friend WithEvents lblClosureLogFilePath As System.Windows.Forms.Label
    Friend WithEvents SepPipe As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Its handler enables the restricted and always options, and shows the roll replacement time
    ''' controls, only while it is checked.
    ''' </summary>
    Friend WithEvents EnaNearToEndPaperMsg As System.Windows.Forms.CheckBox
    Friend WithEvents FileCheckRequired As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Enables selEFTPOS on its own. qPayCommParam needs both this box and querciaEFTPOS checked.
    ''' </summary>
    Friend WithEvents checkEFTPOS As System.Windows.Forms.CheckBox
    Friend WithEvents selEFTPOS As System.Windows.Forms.GroupBox
    Friend WithEvents querciaEFTPOS As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' If checking this button clears querciaEFTPOS in the same group, querciaEFTPOS's handler then
    ''' disables qPayCommParam.
    ''' </summary>
    Friend WithEvents otherEFTPOS As System.Windows.Forms.RadioButton
    Friend WithEvents qPayCommParam As System.Windows.Forms.GroupBox
    Friend WithEvents tcpIpAddressBox As System.Windows.Forms.GroupBox
    Friend WithEvents tcpIpPortBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Saved and restored as plain text, with the other TextBox values.
    ''' </summary>
    Friend WithEvents qpayTcpIpAddress As System.Windows.Forms.TextBox
    Friend WithEvents qpayTcpIpPort As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal here as well and is bounded by this control's own Minimum and Maximum.
    ''' </summary>
    Friend WithEvents qpayTimeOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents fpPrinterSelected As System.Windows.Forms.RadioButton
    Friend WithEvents eftposPrinterSelected As System.Windows.Forms.RadioButton
    Friend WithEvents automaticAllVoid As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TabControl is not a saved type, so Write_XmlSettingFile queues its tab pages and reaches the
    ''' controls on every page, visible or not.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents closeFiscal As System.Windows.Forms.CheckBox

#Region "Definition"

    ''' <summary>
    ''' Holds the application folder and is set first in Form0_Main_Load. Both EpsonFpMate.xml and
    ''' EpsonFp2Config.xml are looked up here, so neither XML routine can run before Load sets it.
    ''' </summary>
    Dim sPath As String

    ''' <summary>
    ''' These codes run from 1000 to 1057 with no gaps or repeats, one per routine, so a reported
    ''' number points to a single routine. A new routine should take the next free value rather than
    ''' reuse one.
    ''' </summary>
    Private Const ERROR_Form0_Main_Load As Integer = 1000
    Private Const ERROR_Form0_Main_Activate As Integer = 1001
    Private Const ERROR_Prn1_Installed_CheckedChanged As Integer = 1002
    Private Const ERROR_Prn2_Installed_CheckedChanged As Integer = 1003
    Private Const ERROR_Prn3_Installed_CheckedChanged As Integer = 1004
    Private Const ERROR_Prn4_Installed_CheckedChanged As Integer = 1005
    Private Const ERROR_SingleShot_CheckedChanged As Integer = 1006
    Private Const ERROR_FreeRunning_CheckedChanged As Integer = 1007
    Private Const ERROR_ApplyButton_Click As Integer = 1008
    Private Const ERROR_ExitButtom_Click As Integer = 1009
    Private Const ERROR_OkButton_Click As Integer = 1010
    Private Const ERROR_Write_XmlSettingFile As Integer = 1011
    Private Const ERROR_Read_XmlSettingFile As Integer = 1012
    Private Const ERROR_Read_EpsonFp2Config_Xml As Integer = 1013
    Private Const ERROR_ComButton1_CheckedChanged As Integer = 1014
    Private Const ERROR_TcpIpButton1_CheckedChanged As Integer = 1015
    Private Const ERROR_ComButton2_CheckedChanged As Integer = 1016
    Private Const ERROR_TcpIpButton2_CheckedChanged As Integer = 1017
    Private Const ERROR_ComButton3_CheckedChanged As Integer = 1018
    Private Const ERROR_TcpIpButton3_CheckedChanged As Integer = 1019
    Private Const ERROR_ComButton4_CheckedChanged As Integer = 1020
    Private Const ERROR_TcpIpButton4_CheckedChanged As Integer = 1021
    Private Const ERROR_ExtensionTxt_CheckedChanged As Integer = 1022
    Private Const ERROR_ExtensionXml_CheckedChanged As Integer = 1023
    Private Const ERROR_CheckEnabled_CheckedChanged As Integer = 1024
    Private Const ERROR_OutputFileManagement_CheckedChanged As Integer = 1025
    Private Const ERROR_InputLogFileManagement_CheckedChanged As Integer = 1026
    Private Const ERROR_OutputLogFileManagement_CheckedChanged As Integer = 1027
    Private Const ERROR_ClosureLogFileManagement_CheckedChanged As Integer = 1028
    Private Const ERROR_EnableMsgBox_CheckedChanged As Integer = 1029
    Private Const ERROR_Prn1_FP90_CheckedChanged As Integer = 1030
    Private Const ERROR_Prn2_FP90_CheckedChanged As Integer = 1031
    Private Const ERROR_Prn3_FP90_CheckedChanged As Integer = 1032
    Private Const ERROR_Prn4_FP90_CheckedChanged As Integer = 1033
    Private Const ERROR_FileCheckRequired_CheckedChanged As Integer = 1034
    Private Const ERROR_checkEFTPOS_CheckedChanged As Integer = 1035
    Private Const ERROR_querciaEFTPOS_CheckedChanged As Integer = 1036
    Private Const ERROR_LanguageComboBox_SelectedIndexChanged As Integer = 1037
    Private Const ERROR_countryComboBox_SelectedIndexChanged As Integer = 1038
    Private Const ERROR_epsonFormat_CheckedChanged As Integer = 1039
    Private Const ERROR_ditronFormat_CheckedChanged As Integer = 1040
    Private Const ERROR_ShowPrinterInstalledMsgBox As Integer = 1041
    Private Const ERROR_ShowNoSetUpMessage As Integer = 1042
    Private Const ERROR_SetPrn1_Communication As Integer = 1043
    Private Const ERROR_SetPrn2_Communication As Integer = 1044
    Private Const ERROR_SetPrn3_Communication As Integer = 1045
    Private Const ERROR_SetPrn4_Communication As Integer = 1046
    Private Const ERROR_UsbSelect1_CheckedChanged As Integer = 1047
    Private Const ERROR_UsbSelect2_CheckedChanged As Integer = 1048
    Private Const ERROR_UsbSelect3_CheckedChanged As Integer = 1049
    Private Const ERROR_UsbSelect4_CheckedChanged As Integer = 1050
    Private Const ERROR_EnableComSetting As Integer = 1051
    Private Const ERROR_initCommunicationTabs As Integer = 1052
    Private Const ERROR_EnaNearToEndPaperMsg_CheckedChanged As Integer = 1053
    Private Const ERROR_commTest1_Click As Integer = 1054
    Private Const ERROR_commTest2_Click As Integer = 1055
    Private Const ERROR_commTest3_Click As Integer = 1056
    Private Const ERROR_commTest4_Click As Integer = 1057

#End Region

#Region "Variables"

    ''' <summary>
    ''' Dim at class level makes these fields Private, unlike the Public ones below. The Booleans
    ''' start as False.
    ''' </summary>
    Dim CollectingXmlData As Boolean
    Dim MessageFP90FwRel As Boolean
    ''' <summary>
    ''' Set True as soon as EpsonFp2Config.xml loads, before CommModality is read. If that read
    ''' fails, this can be True while commSetUpDisabled stays False.
    ''' </summary>
    Public EpsonFp2ConfigSetting As Boolean
    ''' <summary>
    ''' These Public strings start as Nothing, not as an empty string. Code that reads them before
    ''' they are assigned must handle Nothing.
    ''' </summary>
    Public EpsonFp2CommModality As String
    ''' <summary>
    ''' Copied from LanguageComboBox.Text each time its selection changes. The language panels'
    ''' visibility is tested against the same text.
    ''' </summary>
    Public currentLanguage As String
    ''' <summary>
    ''' Becomes True only after CommModality has been read. EnableComSetting and ShowNoSetUpMessage
    ''' read it, so it must be set before initCommunicationTabs runs.
    ''' </summary>
    Dim commSetUpDisabled As Boolean

    ''' <summary>
    ''' Both strings are Nothing until assigned.
    ''' </summary>
    Dim EpsonFpMateConfigVersion As String
    ''' <summary>
    ''' Filled in by Load from the assembly versions of this form and of the EpsonFP2 control
    ''' wrapper, in major.minor.build.revision form.
    ''' </summary>
    Dim EpsonFp2ControlVersion As String


#End Region

#Region "Form Properties"

    ''' <summary>
    ''' This field is declared without a value, so it starts as False. Any check on it treats the
    ''' user as not an administrator until it is set.
    ''' </summary>
    Dim administratorUser As Boolean
#End Region

#Region "Form Events"

    ''' <summary>
    ''' InitializeComponent creates the controls that the fields above refer to. Until it returns
    ''' they are Nothing, so nothing that touches a control can run before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs once when the form first loads, and the order of steps matters. sPath and the combo
    ''' items come first, then the EpsonFP2 configuration and the saved settings, and last the
    ''' communication tabs, which depend on both.
    ''' </summary>
    Private Sub Form0_Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' DirectoryPath is the folder of the running application, not the current working
            ' directory.
            sPath = My.Application.Info.DirectoryPath
            EpsonFpMateConfigVersion = GetType(Form0_Main).Assembly.GetName().Version.ToString()
            ' GetType names the assembly that defines AxEpsonFP2.AxEpsonFPControl, so this version
            ' is the one this program was built and loaded with.
            EpsonFp2ControlVersion = GetType(AxEpsonFP2.AxEpsonFPControl).Assembly.GetName().Version.ToString()
            ' Items are added before Read_XmlSettingFile so that a restored Text can match one of
            ' them. The country and language handlers compare against these exact spellings.
            Me.countryComboBox.Items.AddRange(New Object() {"Greece", "Italy"})
            Me.LanguageComboBox.Items.AddRange(New Object() {"English", "Italian", "Greek"})

            ' Must come before initCommunicationTabs, which reads the commSetUpDisabled flag this
            ' call may set.
            Read_EpsonFp2Config_Xml()
            ' Restoring a check box or radio button raises its CheckedChanged at once, so some
            ' handlers run before the controls they depend on are restored. The calls after this
            ' one re-run them on the final values.
            Read_XmlSettingFile()
            ' Re-runs the four Installed handlers once every value is restored, then enables or
            ' disables the link groups and sets the notice labels.
            initCommunicationTabs()

            ' The rules that the designer's values do not follow, whether loading changed them or not.
            CheckEnabled_CheckedChanged(Nothing, Nothing)
            ' CheckedChanged is raised only when Checked really changes, so a restored value equal
            ' to the designer's raises nothing. Calling each handler directly covers that case.
            ' None of them reads sender or e, so Nothing is passed.
            OutputFileManagement_CheckedChanged(Nothing, Nothing)
            InputLogFileManagement_CheckedChanged(Nothing, Nothing)
            OutputLogFileManagement_CheckedChanged(Nothing, Nothing)
            ClosureLogFileManagement_CheckedChanged(Nothing, Nothing)
            EnaNearToEndPaperMsg_CheckedChanged(Nothing, Nothing)
            checkEFTPOS_CheckedChanged(Nothing, Nothing)
            ' SelectedIndexChanged may not fire when Text is restored, and both handlers read
            ' Text, so calling them here applies whatever Text was loaded.
            countryComboBox_SelectedIndexChanged(Nothing, Nothing)
            LanguageComboBox_SelectedIndexChanged(Nothing, Nothing)
        Catch ex As Exception
            ' Inside a Catch block VB fills in Err, so the box gets both this routine's code,
            ' 1000, and the runtime error number. An exception here skips the remaining steps of
            ' Load, but most called routines catch their own errors.
            showRunTimeErrorMegBox(ERROR_Form0_Main_Load, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ApplyButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ApplyButton.Click
        Try
            ' Write_XmlSettingFile catches and reports its own errors, so this Catch is reached
            ' only if something else throws.
            Write_XmlSettingFile()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ApplyButton_Click, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        Try
            ' Write_XmlSettingFile reports a failed save itself and returns normally, so the form
            ' still closes after that error box.
            Write_XmlSettingFile()
            Me.Close()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_OkButton_Click, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ExitButtom_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitButtom.Click
        Try
            Me.Close()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ExitButtom_Click, Err.Number, ex.Message)
        End Try
    End Sub

#End Region

#Region "Xml Files"

    ''' <summary>
    ''' Writes EpsonFpMate.xml: one element per input control, named as the control, holding its value.
    ''' </summary>
    Private Sub Write_XmlSettingFile()
        ' Walks the control tree breadth first. Controls of a saved type become elements; any
        ' other control is treated only as a container whose children are queued.
        Try
            Dim xmlDoc As New XmlDocument()
            ' AppendChild returns the node it added, so root is the new EpsonFpMate element. The
            ' file is rebuilt from scratch on each call, not merged with the old one.
            Dim root As XmlElement = xmlDoc.AppendChild(xmlDoc.CreateElement("EpsonFpMate"))
            ' The queue starts with the form's top-level controls, and children go to the back.
            ' Elements are therefore written level by level: a group box's radio buttons come
            ' after every top-level control.
            Dim pending As New Queue(Of Control)(Me.Controls.Cast(Of Control)())
            While pending.Count > 0
                Dim ctrl As Control = pending.Dequeue()
                If TypeOf ctrl Is CheckBox Then
                    ' Boolean.ToString writes True or False, which CBool reads back in
                    ' Read_XmlSettingFile.
                    root.AppendChild(xmlDoc.CreateElement(ctrl.Name)).InnerText = CType(ctrl, CheckBox).Checked.ToString()
                ElseIf TypeOf ctrl Is RadioButton Then
                    root.AppendChild(xmlDoc.CreateElement(ctrl.Name)).InnerText = CType(ctrl, RadioButton).Checked.ToString()
                ElseIf TypeOf ctrl Is NumericUpDown Then
                    ' Decimal.ToString uses the current culture, and so does CDec on reading. A
                    ' value such as 30.5 therefore reads back correctly only under the same
                    ' decimal separator.
                    root.AppendChild(xmlDoc.CreateElement(ctrl.Name)).InnerText = CType(ctrl, NumericUpDown).Value.ToString()
                ElseIf TypeOf ctrl Is TextBox OrElse TypeOf ctrl Is ComboBox Then
                    ' The element name comes from ctrl.Name. Renaming a control in the designer
                    ' means its old saved value is never matched on reading.
                    root.AppendChild(xmlDoc.CreateElement(ctrl.Name)).InnerText = ctrl.Text
                Else
                    ' Saved controls are never descended into. Any other control, including a
                    ' Label or TabPage, has its children queued whether it is visible or enabled.
                    For Each child As Control In ctrl.Controls
                        pending.Enqueue(child)
                    Next
                End If
            End While
            ' Save replaces any existing file at this path.
            xmlDoc.Save(IO.Path.Combine(sPath, "EpsonFpMate.xml"))
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Write_XmlSettingFile, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads EpsonFpMate.xml, where it exists, into the controls that its elements name.
    ''' </summary>
    Private Sub Read_XmlSettingFile()
        ' Mirrors Write_XmlSettingFile: each child element of the root is matched by name to a
        ' control anywhere on the form.
        Try
            Dim settingFile As String = IO.Path.Combine(sPath, "EpsonFpMate.xml")
            ' With no file the designer values stay. Exit Sub still passes through Finally, which
            ' clears CollectingXmlData.
            If Not IO.File.Exists(settingFile) Then Exit Sub
            ' True only while the loop below runs, so handlers raised by its assignments run while
            ' it is set.
            CollectingXmlData = True
            Dim xmlDoc As New XmlDocument()
            xmlDoc.Load(settingFile)
            ' The "*" selector returns only the element children of the root, in document order.
            ' That is the breadth-first order Write_XmlSettingFile produced.
            For Each setting As XmlElement In xmlDoc.DocumentElement.SelectNodes("*")
                ' Searching with True looks inside nested containers too, so a control in a group
                ' box or on a tab page is found by its name alone.
                Dim found() As Control = Me.Controls.Find(setting.Name, True)
                ' An element with no matching control, such as one left by a renamed control, is
                ' skipped.
                If found.Length = 0 Then Continue For
                If TypeOf found(0) Is CheckBox Then
                    ' CBool accepts the True and False written by Write_XmlSettingFile. Any other
                    ' text throws, which ends the loop and leaves the elements applied so far in
                    ' place.
                    CType(found(0), CheckBox).Checked = CBool(setting.InnerText)
                ElseIf TypeOf found(0) Is RadioButton Then
                    ' Setting Checked True on an auto-check radio button clears the others in its
                    ' container. So does the True element for the chosen button, whatever order
                    ' the group's elements come in.
                    CType(found(0), RadioButton).Checked = CBool(setting.InnerText)
                ElseIf TypeOf found(0) Is NumericUpDown Then
                    ' The Value setter throws ArgumentOutOfRangeException for a number outside the
                    ' control's Minimum and Maximum, for example a saved 120 against a Maximum of
                    ' 60. That also ends the loop.
                    CType(found(0), NumericUpDown).Value = CDec(setting.InnerText)
                ElseIf TypeOf found(0) Is TextBox OrElse TypeOf found(0) Is ComboBox Then
                    ' A ComboBox gets its Text back exactly as saved, whether or not it matches an
                    ' item.
                    found(0).Text = setting.InnerText
                End If
            Next
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Read_XmlSettingFile, Err.Number, ex.Message)
        Finally
            ' Runs on success, on error and on the early exit for a missing file.
            CollectingXmlData = False
        End Try
    End Sub

    ''' <summary>
    ''' Where EpsonFp2Config.xml exists, the EpsonFP2 control's configuration holds the printers'
    ''' communication set-up.
    ''' </summary>
    Private Sub Read_EpsonFp2Config_Xml()
        ' This routine changes state only when the file exists. Otherwise commSetUpDisabled stays
        ' False and the link groups stay editable.
        Try
            Dim configFile As String = IO.Path.Combine(sPath, "EpsonFp2Config.xml")
            If Not IO.File.Exists(configFile) Then Exit Sub
            Dim xmlDoc As New XmlDocument()
            xmlDoc.Load(configFile)
            ' Set before the node is read. If the CommModality node is absent, SelectSingleNode
            ' returns Nothing and InnerText throws, leaving this flag True and commSetUpDisabled
            ' False.
            EpsonFp2ConfigSetting = True
            ' The XPath is absolute and case-sensitive: the root must be EpsonFp2Config with a
            ' CommModality child.
            EpsonFp2CommModality = xmlDoc.SelectSingleNode("/EpsonFp2Config/CommModality").InnerText
            ' Set last, so it is True only when CommModality was read. ShowNoSetUpMessage
            ' therefore never builds its text from an unassigned mode.
            commSetUpDisabled = True
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Read_EpsonFp2Config_Xml, Err.Number, ex.Message)
        End Try
    End Sub

#End Region

#Region "Printer Communication"

    ''' <summary>
    ''' initCommunicationTabs also calls this with Nothing arguments, and the handler reads neither
    ''' of them.
    ''' </summary>
    Private Sub Prn1_Installed_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Prn1_Installed.CheckedChanged
        Try
            Me.PrnModelBox1.Visible = Me.Prn1_Installed.Checked
            Me.ComBox1.Visible = Me.Prn1_Installed.Checked
            Me.CashNumBox1.Visible = Me.Prn1_Installed.Checked
            Me.commTest1.Visible = Me.Prn1_Installed.Checked
            ' The link groups depend on both this check box and the chosen link, so they are
            ' recomputed here rather than simply hidden.
            SetPrn1_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Prn1_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' ComSelect1, LanSelect1 and UsbSelect1 each lead to SetPrn1_Communication; they differ only
    ''' in the error code they report.
    ''' </summary>
    Private Sub ComButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComSelect1.CheckedChanged
        Try
            SetPrn1_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ComButton1_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub TcpIpButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LanSelect1.CheckedChanged
        Try
            SetPrn1_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_TcpIpButton1_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub UsbSelect1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UsbSelect1.CheckedChanged
        Try
            SetPrn1_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_UsbSelect1_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the groups of printer 1's chosen link, while printer 1 is installed.
    ''' </summary>
    Private Sub SetPrn1_Communication()
        Try
            ' And on Booleans evaluates both sides. Each group shows only when printer 1 is
            ' installed and its link is chosen: installed with LanSelect1 checked shows TcpIpAddr1
            ' and TcpIpPortBox1 and hides the COM and USB groups.
            Me.ComPortBox1.Visible = Me.Prn1_Installed.Checked And Me.ComSelect1.Checked
            Me.BaudRateBox1.Visible = Me.Prn1_Installed.Checked And Me.ComSelect1.Checked
            Me.TcpIpAddr1.Visible = Me.Prn1_Installed.Checked And Me.LanSelect1.Checked
            Me.TcpIpPortBox1.Visible = Me.Prn1_Installed.Checked And Me.LanSelect1.Checked
            ' With Prn1_Installed cleared, all five groups are hidden whatever link is chosen.
            Me.usbPrinter1.Visible = Me.Prn1_Installed.Checked And Me.UsbSelect1.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_SetPrn1_Communication, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub commTest1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles commTest1.Click
        Try
            ' Passes printer 1's own controls. The same helper serves all four printers, and only
            ' these arguments differ.
            TestPrinterCommunication(Me.ComBox1, Me.Prn1_Com, Me.BaudRateBox1, Me.TextTcpIpAddr1, Me.TextTcpIpPort1, Me.usbPrinterSn1)
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_commTest1_Click, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as printer 1, applied to the Prn2_ controls and commTest2.
    ''' </summary>
    Private Sub Prn2_Installed_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Prn2_Installed.CheckedChanged
        Try
            Me.PrnModelBox2.Visible = Me.Prn2_Installed.Checked
            Me.ComBox2.Visible = Me.Prn2_Installed.Checked
            Me.CashNumBox2.Visible = Me.Prn2_Installed.Checked
            Me.commTest2.Visible = Me.Prn2_Installed.Checked
            SetPrn2_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Prn2_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ComButton2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComSelect2.CheckedChanged
        Try
            SetPrn2_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ComButton2_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub TcpIpButton2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LanSelect2.CheckedChanged
        Try
            SetPrn2_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_TcpIpButton2_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub UsbSelect2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UsbSelect2.CheckedChanged
        Try
            SetPrn2_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_UsbSelect2_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the groups of printer 2's chosen link, while printer 2 is installed.
    ''' </summary>
    Private Sub SetPrn2_Communication()
        Try
            ' Same rule as printer 1: installed with ComSelect2 checked shows ComPortBox2 and
            ' BaudRateBox2 and hides the other three groups.
            Me.ComPortBox2.Visible = Me.Prn2_Installed.Checked And Me.ComSelect2.Checked
            Me.BaudRateBox2.Visible = Me.Prn2_Installed.Checked And Me.ComSelect2.Checked
            Me.TcpIpAddr2.Visible = Me.Prn2_Installed.Checked And Me.LanSelect2.Checked
            Me.TcpIpPortBox2.Visible = Me.Prn2_Installed.Checked And Me.LanSelect2.Checked
            Me.usbPrinter2.Visible = Me.Prn2_Installed.Checked And Me.UsbSelect2.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_SetPrn2_Communication, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub commTest2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles commTest2.Click
        Try
            ' Printer 2's controls, in the same argument order as for printer 1.
            TestPrinterCommunication(Me.ComBox2, Me.Prn2_Com, Me.BaudRateBox2, Me.TextTcpIpAddr2, Me.TextTcpIpPort2, Me.usbPrinterSn2)
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_commTest2_Click, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as printer 1, applied to the Prn3_ controls and commTest3.
    ''' </summary>
    Private Sub Prn3_Installed_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Prn3_Installed.CheckedChanged
        Try
            Me.PrnModelBox3.Visible = Me.Prn3_Installed.Checked
            Me.ComBox3.Visible = Me.Prn3_Installed.Checked
            Me.CashNumBox3.Visible = Me.Prn3_Installed.Checked
            Me.commTest3.Visible = Me.Prn3_Installed.Checked
            SetPrn3_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Prn3_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ComButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComSelect3.CheckedChanged
        Try
            SetPrn3_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ComButton3_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub TcpIpButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LanSelect3.CheckedChanged
        Try
            SetPrn3_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_TcpIpButton3_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub UsbSelect3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UsbSelect3.CheckedChanged
        Try
            SetPrn3_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_UsbSelect3_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the groups of printer 3's chosen link, while printer 3 is installed.
    ''' </summary>
    Private Sub SetPrn3_Communication()
        Try
            ' Visible only when Prn3_Installed and ComSelect3 are both checked; the next four
            ' lines follow the same pattern.
            Me.ComPortBox3.Visible = Me.Prn3_Installed.Checked And Me.ComSelect3.Checked
            Me.BaudRateBox3.Visible = Me.Prn3_Installed.Checked And Me.ComSelect3.Checked
            Me.TcpIpAddr3.Visible = Me.Prn3_Installed.Checked And Me.LanSelect3.Checked
            Me.TcpIpPortBox3.Visible = Me.Prn3_Installed.Checked And Me.LanSelect3.Checked
            Me.usbPrinter3.Visible = Me.Prn3_Installed.Checked And Me.UsbSelect3.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_SetPrn3_Communication, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub commTest3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles commTest3.Click
        Try
            ' Printer 3's controls, in the same argument order as for printer 1.
            TestPrinterCommunication(Me.ComBox3, Me.Prn3_Com, Me.BaudRateBox3, Me.TextTcpIpAddr3, Me.TextTcpIpPort3, Me.usbPrinterSn3)
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_commTest3_Click, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same rules as printer 1, applied to the Prn4_ controls and commTest4.
    ''' </summary>
    Private Sub Prn4_Installed_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Prn4_Installed.CheckedChanged
        Try
            Me.PrnModelBox4.Visible = Me.Prn4_Installed.Checked
            Me.ComBox4.Visible = Me.Prn4_Installed.Checked
            Me.CashNumBox4.Visible = Me.Prn4_Installed.Checked
            Me.commTest4.Visible = Me.Prn4_Installed.Checked
            SetPrn4_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_Prn4_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ComButton4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComSelect4.CheckedChanged
        Try
            SetPrn4_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ComButton4_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub TcpIpButton4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LanSelect4.CheckedChanged
        Try
            SetPrn4_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_TcpIpButton4_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub UsbSelect4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles UsbSelect4.CheckedChanged
        Try
            SetPrn4_Communication()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_UsbSelect4_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the groups of printer 4's chosen link, while printer 4 is installed.
    ''' </summary>
    Private Sub SetPrn4_Communication()
        Try
            ' Visible only when Prn4_Installed and ComSelect4 are both checked; the next four
            ' lines follow the same pattern.
            Me.ComPortBox4.Visible = Me.Prn4_Installed.Checked And Me.ComSelect4.Checked
            Me.BaudRateBox4.Visible = Me.Prn4_Installed.Checked And Me.ComSelect4.Checked
            Me.TcpIpAddr4.Visible = Me.Prn4_Installed.Checked And Me.LanSelect4.Checked
            Me.TcpIpPortBox4.Visible = Me.Prn4_Installed.Checked And Me.LanSelect4.Checked
            Me.usbPrinter4.Visible = Me.Prn4_Installed.Checked And Me.UsbSelect4.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_SetPrn4_Communication, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub commTest4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles commTest4.Click
        Try
            ' Printer 4's controls, in the same argument order as for printer 1.
            TestPrinterCommunication(Me.ComBox4, Me.Prn4_Com, Me.BaudRateBox4, Me.TextTcpIpAddr4, Me.TextTcpIpPort4, Me.usbPrinterSn4)
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_commTest4_Click, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub EnableComSetting()
        Try
            ' Six groups per printer, twenty-four in all. Disabling a GroupBox also disables every
            ' control inside it, so the radio buttons and text boxes within cannot be edited.
            For Each box As GroupBox In New GroupBox() {Me.ComBox1, Me.ComPortBox1, Me.BaudRateBox1, Me.TcpIpAddr1, Me.TcpIpPortBox1, Me.usbPrinter1,
                                                        Me.ComBox2, Me.ComPortBox2, Me.BaudRateBox2, Me.TcpIpAddr2, Me.TcpIpPortBox2, Me.usbPrinter2,
                                                        Me.ComBox3, Me.ComPortBox3, Me.BaudRateBox3, Me.TcpIpAddr3, Me.TcpIpPortBox3, Me.usbPrinter3,
                                                        Me.ComBox4, Me.ComPortBox4, Me.BaudRateBox4, Me.TcpIpAddr4, Me.TcpIpPortBox4, Me.usbPrinter4}
                ' Each box is set from commSetUpDisabled whether or not its printer is installed;
                ' visibility is handled separately by the SetPrn routines.
                box.Enabled = Not commSetUpDisabled
            Next
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_EnableComSetting, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ShowNoSetUpMessage()
        Try
            ' Starts empty, so when the set-up is not disabled the four labels are cleared instead
            ' of keeping older text.
            Dim message As String = ""
            If commSetUpDisabled Then
                ' EpsonFp2CommModality always has a value when commSetUpDisabled is True, because
                ' Read_EpsonFp2Config_Xml assigns it first.
                message = "The communication set-up is held by the EpsonFP2 configuration (CommModality: " & EpsonFp2CommModality & ")."
            End If
            ' Every printer tab shows the same text.
            Me.noSetUpMessage1.Text = message
            Me.noSetUpMessage2.Text = message
            Me.noSetUpMessage3.Text = message
            Me.noSetUpMessage4.Text = message
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ShowNoSetUpMessage, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub initCommunicationTabs()
        Try
            ' Each Installed handler also calls its SetPrn routine. These four calls bring
            ' visibility in line with the restored check boxes and link choices.
            Prn1_Installed_CheckedChanged(Nothing, Nothing)
            Prn2_Installed_CheckedChanged(Nothing, Nothing)
            Prn3_Installed_CheckedChanged(Nothing, Nothing)
            Prn4_Installed_CheckedChanged(Nothing, Nothing)
            ' EnableComSetting and ShowNoSetUpMessage both read commSetUpDisabled, so they run
            ' after Read_EpsonFp2Config_Xml has set it.
            EnableComSetting()
            ShowNoSetUpMessage()
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_initCommunicationTabs, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Has AxEpsonFPControl open and close a printer's link as its tab sets it, and shows the result.
    ''' Called by commTest1_Click .. commTest4_Click, which report its errors.
    ''' </summary>
    Private Sub TestPrinterCommunication(ByVal comBox As GroupBox, ByVal comPort As NumericUpDown, ByVal baudRateBox As GroupBox,
                                         ByVal tcpIpAddr As TextBox, ByVal tcpIpPort As TextBox, ByVal usbPrinterSn As TextBox)
        ' Returns the Text of the first checked RadioButton directly inside the box, or Nothing if
        ' none is checked. Buttons nested deeper inside the box are not looked at.
        Dim checkedText = Function(box As GroupBox) box.Controls.OfType(Of RadioButton)().Where(Function(r) r.Checked).Select(Function(r) r.Text).FirstOrDefault()
        ' The baud rate is Val of the checked Text converted by CInt, so "19200" gives 19200. The
        ' port Value is a Decimal rounded by CInt. The address, port and serial texts go
        ' unchanged, whichever link is chosen.
        Dim result As Integer = Me.AxEpsonFPControl.OpenLink(checkedText(comBox), CInt(comPort.Value), CInt(Val(checkedText(baudRateBox))),
                                                             tcpIpAddr.Text, tcpIpPort.Text, usbPrinterSn.Text)
        ' CloseLink runs straight after OpenLink, before the message appears, so the test leaves
        ' no link open. An exception from OpenLink skips this call and goes to the calling
        ' commTest handler.
        Me.AxEpsonFPControl.CloseLink()
        ' A zero result counts as success. Any other value is shown together with the control's
        ' ErrorDescription.
        If result = 0 Then
            MsgBox("Printer communication OK", MsgBoxStyle.Information)
        Else
            MsgBox("Printer communication error " & result & ": " & Me.AxEpsonFPControl.ErrorDescription, MsgBoxStyle.Exclamation)
        End If
    End Sub

#End Region

#Region "Options"

    ''' <summary>
    ''' The Txt file format applies to .Txt files only, and the separator to the EpsonFpMate format only:
    ''' D Type and XML have their own.
    ''' </summary>
    Private Sub ExtensionTxt_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtensionTxt.CheckedChanged
        Try
            ' fileFormatBox depends on the extension alone, while SeparatorBox needs both Txt and
            ' epsonFormat. Txt with ditronFormat enables fileFormatBox and disables SeparatorBox;
            ' Xml disables both.
            Me.fileFormatBox.Enabled = Me.ExtensionTxt.Checked
            Me.SeparatorBox.Enabled = Me.ExtensionTxt.Checked And Me.epsonFormat.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ExtensionTxt_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same two assignments as ExtensionTxt_CheckedChanged. Keeping all four handlers
    ''' identical means a change to any of the four buttons leaves both boxes consistent.
    ''' </summary>
    Private Sub ExtensionXml_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ExtensionXml.CheckedChanged
        Try
            Me.fileFormatBox.Enabled = Me.ExtensionTxt.Checked
            Me.SeparatorBox.Enabled = Me.ExtensionTxt.Checked And Me.epsonFormat.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ExtensionXml_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A change of format recomputes the same two boxes, because SeparatorBox depends on the format
    ''' as well.
    ''' </summary>
    Private Sub epsonFormat_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles epsonFormat.CheckedChanged
        Try
            Me.fileFormatBox.Enabled = Me.ExtensionTxt.Checked
            Me.SeparatorBox.Enabled = Me.ExtensionTxt.Checked And Me.epsonFormat.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_epsonFormat_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same assignments as the other three handlers, so choosing ditronFormat disables
    ''' SeparatorBox.
    ''' </summary>
    Private Sub ditronFormat_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ditronFormat.CheckedChanged
        Try
            Me.fileFormatBox.Enabled = Me.ExtensionTxt.Checked
            Me.SeparatorBox.Enabled = Me.ExtensionTxt.Checked And Me.epsonFormat.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ditronFormat_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub CheckEnabled_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEnabled.CheckedChanged
        Try
            ' The check mode, extension and required flag are editable only while checking is
            ' enabled. Their values are still saved when disabled, since Write_XmlSettingFile
            ' ignores Enabled.
            Me.CheckModeBox.Enabled = Me.CheckEnabled.Checked
            Me.txtExtCheck.Enabled = Me.CheckEnabled.Checked
            Me.FileCheckRequired.Enabled = Me.CheckEnabled.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_CheckEnabled_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OutputFileManagement_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles OutputFileManagement.CheckedChanged
        Try
            ' Only the path box is tied to this check box.
            Me.OutputFilePath.Enabled = Me.OutputFileManagement.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_OutputFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub InputLogFileManagement_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles InputLogFileManagement.CheckedChanged
        Try
            ' The path and name boxes follow the check box; InputLogFileExt is left as it is.
            Me.InputLogFilePath.Enabled = Me.InputLogFileManagement.Checked
            Me.InputLogFileName.Enabled = Me.InputLogFileManagement.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_InputLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OutputLogFileManagement_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles OutputLogFileManagement.CheckedChanged
        Try
            ' The path and name boxes follow the check box; OutputLogFileExt is left as it is.
            Me.OutputLogFilePath.Enabled = Me.OutputLogFileManagement.Checked
            Me.OutputLogFileName.Enabled = Me.OutputLogFileManagement.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_OutputLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ClosureLogFileManagement_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ClosureLogFileManagement.CheckedChanged
        Try
            ' The path and name boxes follow the check box; ClosureLogFileExt is left as it is.
            Me.ClosureLogFilePath.Enabled = Me.ClosureLogFileManagement.Checked
            Me.ClosureLogFileName.Enabled = Me.ClosureLogFileManagement.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_ClosureLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub EnableMsgBox_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EnableMsgBox.CheckedChanged
        Try
            ' Uses Visible, not Enabled, so the paper-end controls vanish entirely while message
            ' boxes are off.
            Me.paperNearToEndBox.Visible = Me.EnableMsgBox.Checked
            Me.EnaNearToEndPaperMsg.Visible = Me.EnableMsgBox.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_EnableMsgBox_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub EnaNearToEndPaperMsg_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EnaNearToEndPaperMsg.CheckedChanged
        Try
            ' The two options are disabled but stay visible, whereas the roll replacement time and
            ' its label are hidden.
            Me.restricted.Enabled = Me.EnaNearToEndPaperMsg.Checked
            Me.always.Enabled = Me.EnaNearToEndPaperMsg.Checked
            Me.lblRollReplaceTime.Visible = Me.EnaNearToEndPaperMsg.Checked
            Me.rollReplaceTime.Visible = Me.EnaNearToEndPaperMsg.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_EnaNearToEndPaperMsg_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub checkEFTPOS_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles checkEFTPOS.CheckedChanged
        Try
            ' selEFTPOS depends on checkEFTPOS alone.
            Me.selEFTPOS.Enabled = Me.checkEFTPOS.Checked
            ' Both conditions must hold. EFTPOS enabled with otherEFTPOS chosen still disables
            ' qPayCommParam.
            Me.qPayCommParam.Enabled = Me.checkEFTPOS.Checked And Me.querciaEFTPOS.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_checkEFTPOS_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub querciaEFTPOS_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles querciaEFTPOS.CheckedChanged
        Try
            ' Also tests checkEFTPOS, so choosing quercia while EFTPOS is off keeps qPayCommParam
            ' disabled.
            Me.qPayCommParam.Enabled = Me.checkEFTPOS.Checked And Me.querciaEFTPOS.Checked
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_querciaEFTPOS_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub countryComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles countryComboBox.SelectedIndexChanged
        Try
            ' Exact, case-sensitive comparison with the items added in Load. Any other text,
            ' including empty, hides both panels.
            Me.GreeceCountry.Visible = (Me.countryComboBox.Text = "Greece")
            Me.ItalyCountry.Visible = (Me.countryComboBox.Text = "Italy")
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_countryComboBox_SelectedIndexChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub LanguageComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LanguageComboBox.SelectedIndexChanged
        Try
            ' Set before the visibility checks, so currentLanguage matches the combo text once
            ' this handler has run.
            currentLanguage = Me.LanguageComboBox.Text
            Me.UkLan.Visible = (currentLanguage = "English")
            Me.ItalyLan.Visible = (currentLanguage = "Italian")
            ' An empty or unknown Text hides all three panels.
            Me.GreeceLan.Visible = (currentLanguage = "Greek")
        Catch ex As Exception
            showRunTimeErrorMegBox(ERROR_LanguageComboBox_SelectedIndexChanged, Err.Number, ex.Message)
        End Try
    End Sub

#End Region

End Class
