' STAND-IN for the printer maker's EpsonFP2 ActiveX driver (AxEpsonFP2.AxEpsonFPControl), a device
' driver that is not to be had here. It is a plain Control that lets the form build and run, with only
' the members that the form calls. OpenLink opens the printer's link for real (a TCP connection, a
' serial port, or a lookup of an attached USB device) and reports an error code (0 = OK) and a text;
' it sends nothing to a printer.
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Net.Sockets

Namespace AxEpsonFP2

    Public Class AxEpsonFPControl
        Inherits Control
        Implements ISupportInitialize

        Private Const UsbDevicesPath As String = "/sys/bus/usb/devices"

        Private link As IDisposable

        Public Property OcxState As AxHost.State

        ''' <summary>The text of the last error that OpenLink reported, or "" after a success.</summary>
        Public ReadOnly Property ErrorDescription As String = ""

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Opens the link that commModality names ("COM", "ETHERNET" or "USB") with the settings that
        ''' belong to it, and returns 0 when it is open, else a nonzero error code with ErrorDescription.
        ''' </summary>
        Public Function OpenLink(ByVal commModality As String, ByVal comPort As Integer, ByVal baudRate As Integer,
                                 ByVal tcpIpAddress As String, ByVal tcpIpPort As String, ByVal usbSerialNumber As String) As Integer
            CloseLink()
            Try
                Select Case commModality
                    Case "COM"
                        Dim port As New SerialPort("COM" & comPort, baudRate)
                        link = port
                        port.Open()
                    Case "ETHERNET"
                        Dim client As New TcpClient()
                        link = client
                        client.Connect(tcpIpAddress, Integer.Parse(tcpIpPort))
                    Case "USB"
                        If Not IO.Directory.Exists(UsbDevicesPath) OrElse Not IO.Directory.GetDirectories(UsbDevicesPath).Any(
                            Function(device) IO.File.Exists(IO.Path.Combine(device, "serial")) AndAlso
                                IO.File.ReadAllText(IO.Path.Combine(device, "serial")).Trim() = usbSerialNumber) Then
                            Throw New IO.IOException("no USB device with serial number '" & usbSerialNumber & "'")
                        End If
                    Case Else
                        Throw New ArgumentException("unknown communication modality '" & commModality & "'")
                End Select
                _ErrorDescription = ""
                Return 0
            Catch ex As Exception
                CloseLink()
                _ErrorDescription = ex.Message
                Return ex.HResult
            End Try
        End Function

        Public Sub CloseLink()
            If link IsNot Nothing Then link.Dispose()
            link = Nothing
        End Sub

    End Class

End Namespace
