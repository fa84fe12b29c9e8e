' Builds a run-time error report from the current time, two version strings and the codes, then
' shows it in a modal message box.
Imports System.Security.Cryptography
Imports System.IO.Ports
Imports Microsoft.Win32


Partial Public Class Form0_Main
    Inherits Form

    Private Sub showRunTimeErrorMegBox(ByVal FunctionCode As Integer, ByVal ErrorCode As Integer, ByVal ErrorDescription As String)

        Dim msg As String = ""
        msg = msg & "Date and Time: " & System.DateTime.Now.ToString & vbCrLf & vbCrLf
        msg = msg & "EpsnoFpMateConfig Version: " & EpsonFpMateConfigVersion & vbCrLf
        msg = msg & "EpsonFp2Control Version: " & EpsonFp2ControlVersion & vbCrLf & vbCrLf
        ' Str gives non-negative codes a leading space where the sign would go.
        msg = msg & "Error " & Str(FunctionCode) & ", " & Str(ErrorCode) & " " & ErrorDescription
        ' The style flags are separate bits, so adding them combines them: the box stays on top
        ' and comes to the foreground.
        MsgBox(msg, MsgBoxStyle.SystemModal + MsgBoxStyle.Critical + MsgBoxStyle.MsgBoxSetForeground)
    End Sub

End Class
