''' <summary>
''' Checks that a fresh start with no settings files opens the window titled EpsonFpMateConfig, with
''' both rows of tabs in order and all three buttons, and shows no message box.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub TheWindowOpensWithItsTabsAndButtons()
        StartProgram()

        Assert.True(Form.Visible)
        Assert.Equal("EpsonFpMateConfig", Form.Text)
        Assert.Equal({"Country Options", "Operating Setup", "Error Management", "Commands Enabled"},
                     Form.TabControl2.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Assert.Equal({"Input Options", "Output Options", "Printer 1", "Printer 2", "Printer 3", "Printer 4", "EFT-POS"},
                     Form.tabControl.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
        Assert.True(Form.OkButton.Visible AndAlso Form.ApplyButton.Visible AndAlso Form.ExitButtom.Visible)
        Assert.Empty(Messages)
    End Sub

End Class
