Imports System.Reflection

''' <summary>
''' Starts the program's real form as a user does, in the program's folder, and answers each message
''' box it shows, keeping the box's text in Messages. Each test starts with no settings files.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly ProgramFolder As String = IO.Path.GetDirectoryName(GetType(Form0_Main).Assembly.Location)
    Protected ReadOnly SettingFile As String = IO.Path.Combine(ProgramFolder, "EpsonFpMate.xml")
    Protected ReadOnly ConfigFile As String = IO.Path.Combine(ProgramFolder, "EpsonFp2Config.xml")
    Protected ReadOnly Messages As New List(Of String)
    Protected Form As Form0_Main
    Private answering As Timer

    Public Sub New()
        IO.File.Delete(SettingFile)
        IO.File.Delete(ConfigFile)
    End Sub

    ''' <summary>Closes the window that is open and starts the program anew.</summary>
    Protected Function StartProgram() As Form0_Main
        If answering Is Nothing Then
            answering = New Timer With {.Interval = 50}
            AddHandler answering.Tick, AddressOf AnswerMessageBoxes
            answering.Start()
        End If
        If Form IsNot Nothing Then Form.Dispose()
        Form = New Form0_Main()
        Form.Show()
        Application.DoEvents()
        Return Form
    End Function

    Protected Function Find(Of T As Control)(ByVal name As String) As T
        Return CType(Form.Controls.Find(name, True).Single(), T)
    End Function

    ''' <summary>Brings a tab page to the front, as a click on its tab does.</summary>
    Protected Sub ShowTab(ByVal page As TabPage)
        CType(page.Parent, TabControl).SelectedTab = page
        Application.DoEvents()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetProperty("UIAMessage", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If answering IsNot Nothing Then answering.Dispose()
        If Form IsNot Nothing Then Form.Dispose()
        IO.File.Delete(SettingFile)
        IO.File.Delete(ConfigFile)
    End Sub

End Class
