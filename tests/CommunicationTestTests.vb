Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The Communication Test buttons, through the form's AxEpsonFPControl. A listener of the test's own on
''' 127.0.0.1 stands in for the printer.
''' </summary>
Public Class CommunicationTestTests
    Inherits FormTest

    ''' <summary>
    ''' Starts the program anew, so the form holds no earlier change, then sets printer 2 to be
    ''' installed and to use the Ethernet link at the given address and port.
    ''' </summary>
    Private Sub SetUpPrinter2OnEthernet(ByVal address As String, ByVal port As Integer)
        StartProgram()
        ShowTab(Form.TabPage2)
        Form.Prn2_Installed.Checked = True
        Form.LanSelect2.Checked = True
        Form.TextTcpIpAddr2.Text = address
        Form.TextTcpIpPort2.Text = port.ToString()
    End Sub

    <Fact>
    Public Sub AListeningPrinterAnswersCommunicationOK()
        ' Port 0 lets the system pick a free port, which is read back from LocalEndpoint, so the
        ' test never clashes with a port already in use.
        Dim printer As New TcpListener(IPAddress.Loopback, 0)
        printer.Start()
        Try
            SetUpPrinter2OnEthernet("127.0.0.1", CType(printer.LocalEndpoint, IPEndPoint).Port)

            Form.commTest2.PerformClick()

            Assert.Equal("Printer communication OK", Assert.Single(Messages))
            ' Pending is true only while a connection waits to be accepted, so this shows that the
            ' click really opened a TCP connection to the listener.
            Assert.True(printer.Pending())
        Finally
            printer.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub WithNothingListeningTheMessageGivesTheControlsError()
        ' Binding and then stopping the listener gives a port that was free a moment ago and now
        ' has nothing listening, so the connection is refused.
        Dim printer As New TcpListener(IPAddress.Loopback, 0)
        printer.Start()
        Dim port As Integer = CType(printer.LocalEndpoint, IPEndPoint).Port
        printer.Stop()
        SetUpPrinter2OnEthernet("127.0.0.1", port)

        Form.commTest2.PerformClick()

        Assert.StartsWith("Printer communication error ", Assert.Single(Messages))
        ' The text after the first ": " in the message must be exactly the control's
        ' ErrorDescription.
        Assert.Equal(Form.AxEpsonFPControl.ErrorDescription, Messages(0).Substring(Messages(0).IndexOf(": ") + 2))
        ' Without this check, an empty description and an empty message tail would pass the check
        ' above.
        Assert.NotEqual("", Form.AxEpsonFPControl.ErrorDescription)
    End Sub

    <Fact>
    Public Sub AnEmptyAddressOrAMissingComPortGivesAnErrorMessage()
        ' The test expects an empty address to fail the link on printer 2.
        SetUpPrinter2OnEthernet("", 9100)
        Form.commTest2.PerformClick()

        ShowTab(Form.TabPage1)
        Form.Prn1_Installed.Checked = True
        Form.ComSelect1.Checked = True
        ' The test expects no COM port 20 on the machine, so opening printer 1's link fails too.
        Form.Prn1_Com.Value = 20
        Form.Prn1_9600.Checked = True
        Form.commTest1.PerformClick()

        ' Two clicks give two error messages, and the window stays open after both failures.
        Assert.Equal(2, Messages.Count)
        Assert.All(Messages, Sub(message) Assert.StartsWith("Printer communication error ", message))
        Assert.True(Form.Visible)
    End Sub

End Class
