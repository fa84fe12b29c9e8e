' STAND-IN for the printer maker's EpsonFP2 ActiveX driver (AxEpsonFP2.AxEpsonFPControl), a device
' driver that is not to be had here. It is a plain Control that lets the form build and run, with only
' the members that the form calls.
Imports System.ComponentModel

Namespace AxEpsonFP2

    Public Class AxEpsonFPControl
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
