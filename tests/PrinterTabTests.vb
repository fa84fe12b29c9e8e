''' <summary>The Printer 1 to 4 tabs: installed, the link choice, and the EpsonFP2 configuration.</summary>
Public Class PrinterTabTests
    Inherits FormTest

    ''' <summary>
    ''' Each printer's controls have the same names with the printer number added, for example
    ''' ComBox2.
    ''' </summary>
    Private ReadOnly Printers As Integer() = {1, 2, 3, 4}

    ''' <summary>The names of printer n's groups and button that can be seen.</summary>
    Private Function Shown(ByVal n As Integer) As String()
        ' The order of this array fixes the order of the result, so the tests compare ordered
        ' lists; Find throws unless exactly one control has the name.
        Return {"PrnModelBox", "ComBox", "CashNumBox", "commTest", "ComPortBox", "BaudRateBox", "TcpIpAddr", "TcpIpPortBox", "usbPrinter"} _
            .Where(Function(name) Find(Of Control)(name & n).Visible).ToArray()
    End Function

    Private Sub Install(ByVal n As Integer, ByVal installed As Boolean)
        ' The tab is shown first, because Visible reads false for controls on a tab page that is
        ' not in front.
        ShowTab(Find(Of TabPage)("TabPage" & n))
        Find(Of CheckBox)("Prn" & n & "_Installed").Checked = installed
    End Sub

    <Fact>
    Public Sub InstallingShowsThePrintersGroupsAndUninstallingHidesThem()
        StartProgram()
        For Each n In Printers
            ShowTab(Find(Of TabPage)("TabPage" & n))
            Assert.Empty(Shown(n))
            Install(n, True)
            ' Installing with no link chosen shows only the four groups and the button that every
            ' link shares.
            Assert.Equal({"PrnModelBox", "ComBox", "CashNumBox", "commTest"}, Shown(n))
            ' A link is chosen before uninstalling, so uninstalling must also hide that link's
            ' groups.
            Find(Of RadioButton)("LanSelect" & n).Checked = True
            Install(n, False)
            Assert.Empty(Shown(n))
        Next
    End Sub

    <Fact>
    Public Sub EachLinkShowsOnlyItsOwnGroups()
        StartProgram()
        For Each n In Printers
            Install(n, True)
            ' Each link choice shows the four shared items plus only its own groups, in the order
            ' of Shown.
            Find(Of RadioButton)("ComSelect" & n).Checked = True
            Assert.Equal({"PrnModelBox", "ComBox", "CashNumBox", "commTest", "ComPortBox", "BaudRateBox"}, Shown(n))
            Find(Of RadioButton)("LanSelect" & n).Checked = True
            Assert.Equal({"PrnModelBox", "ComBox", "CashNumBox", "commTest", "TcpIpAddr", "TcpIpPortBox"}, Shown(n))
            Find(Of RadioButton)("UsbSelect" & n).Checked = True
            Assert.Equal({"PrnModelBox", "ComBox", "CashNumBox", "commTest", "usbPrinter"}, Shown(n))
        Next
    End Sub

    <Fact>
    Public Sub AfterApplyAndANewStartAnInstalledPrinterShowsTheSameGroups()
        StartProgram()
        Install(3, True)
        ' The USB link is chosen and saved for printer 3, while printer 1 stays uninstalled.
        Find(Of RadioButton)("UsbSelect3").Checked = True
        Form.ApplyButton.PerformClick()

        StartProgram()

        ShowTab(Form.TabPage3)
        Assert.Equal({"PrnModelBox", "ComBox", "CashNumBox", "commTest", "usbPrinter"}, Shown(3))
        ShowTab(Form.TabPage1)
        ' Printer 1 was never installed, so it shows nothing after the load.
        Assert.Empty(Shown(1))
    End Sub

    <Fact>
    Public Sub TheEpsonFp2ConfigurationHoldsTheLinkSetUp()
        StartProgram()
        For Each n In Printers
            ' With no EpsonFP2 configuration file, each message is empty and each link group is
            ' enabled.
            Assert.Equal("", Find(Of Label)("noSetUpMessage" & n).Text)
            Assert.True(Find(Of GroupBox)("ComBox" & n).Enabled)
        Next
        ' A configuration that names ETHERNET is written, and the next start must read it.
        IO.File.WriteAllText(ConfigFile, "<EpsonFp2Config><CommModality>ETHERNET</CommModality></EpsonFp2Config>")

        StartProgram()

        For Each n In Printers
            Dim message = Find(Of Label)("noSetUpMessage" & n)
            Assert.Contains("EpsonFP2 configuration", message.Text)
            Assert.Contains("ETHERNET", message.Text)
            ' The message must fit inside its tab page.
            Assert.True(message.Bottom <= message.Parent.ClientSize.Height, "message " & n & " runs past its tab")
            ' The label must be tall enough for its text once the text wraps to the label's width.
            Assert.True(TextRenderer.MeasureText(message.Text, message.Font, New Drawing.Size(message.Width, 0), TextFormatFlags.WordBreak).Height <= message.Height, "message " & n & " is clipped")
            For Each box In {"ComBox", "ComPortBox", "BaudRateBox", "TcpIpAddr", "TcpIpPortBox", "usbPrinter"}
                ' Every link group is disabled while the configuration sets the link.
                Assert.False(Find(Of GroupBox)(box & n).Enabled)
            Next
        Next
        Assert.Empty(Messages)
    End Sub

End Class
