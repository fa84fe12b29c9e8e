''' <summary>The option rules: each control that enables or shows others, after a click and after a new start.</summary>
Public Class OptionTests
    Inherits FormTest

    <Fact>
    Public Sub InputOptionsFollowTheExtensionTheFormatAndTheCheck()
        StartProgram()
        ' With no settings file, both the format and the separator groups start disabled.
        Assert.False(Form.fileFormatBox.Enabled OrElse Form.SeparatorBox.Enabled)
        Form.ExtensionXml.Checked = True
        Assert.False(Form.fileFormatBox.Enabled)
        Assert.False(Form.SeparatorBox.Enabled)
        ' Only the TXT extension enables the format group, and the separator group also follows
        ' the chosen format.
        Form.ExtensionTxt.Checked = True
        Assert.True(Form.fileFormatBox.Enabled)
        Assert.True(Form.SeparatorBox.Enabled)
        ' The Ditron format keeps the format group enabled but disables the separator group.
        Form.ditronFormat.Checked = True
        Assert.True(Form.fileFormatBox.Enabled)
        Assert.False(Form.SeparatorBox.Enabled)
        Form.epsonFormat.Checked = True
        Assert.True(Form.SeparatorBox.Enabled)

        ' The three check controls are enabled together by CheckEnabled alone and disabled
        ' together when it is cleared.
        Assert.False(Form.CheckModeBox.Enabled OrElse Form.txtExtCheck.Enabled OrElse Form.FileCheckRequired.Enabled)
        Form.CheckEnabled.Checked = True
        Assert.True(Form.CheckModeBox.Enabled AndAlso Form.txtExtCheck.Enabled AndAlso Form.FileCheckRequired.Enabled)
        Form.CheckEnabled.Checked = False
        Assert.False(Form.CheckModeBox.Enabled OrElse Form.txtExtCheck.Enabled OrElse Form.FileCheckRequired.Enabled)
    End Sub

    <Fact>
    Public Sub EachOutputEnabledBoxEnablesItsPathAndName()
        StartProgram()
        ' Each check box maps to the text boxes it enables: the output file has only a path, while
        ' each of the three logs has a path and a name.
        Dim boxes As New Dictionary(Of CheckBox, TextBox()) From {
            {Form.OutputFileManagement, {Form.OutputFilePath}},
            {Form.InputLogFileManagement, {Form.InputLogFilePath, Form.InputLogFileName}},
            {Form.OutputLogFileManagement, {Form.OutputLogFilePath, Form.OutputLogFileName}},
            {Form.ClosureLogFileManagement, {Form.ClosureLogFilePath, Form.ClosureLogFileName}}}
        For Each enabling In boxes
            Assert.All(enabling.Value, Sub(box) Assert.False(box.Enabled))
            enabling.Key.Checked = True
            Assert.All(enabling.Value, Sub(box) Assert.True(box.Enabled))
            enabling.Key.Checked = False
            Assert.All(enabling.Value, Sub(box) Assert.False(box.Enabled))
            ' Each box is left checked, so the next box starts disabled while the earlier boxes
            ' are on, which shows that one box does not enable another box's fields.
            enabling.Key.Checked = True
        Next
        ' Even with all four boxes checked, the log extension boxes stay disabled.
        Assert.False(Form.InputLogFileExt.Enabled OrElse Form.OutputLogFileExt.Enabled OrElse Form.ClosureLogFileExt.Enabled)
    End Sub

    <Fact>
    Public Sub MessageBoxesShowThePaperNearToEndGroupAndItsMessageTheReplaceTime()
        StartProgram()
        ' Visible reads false for any control on a tab page that is not in front, so the page is
        ' brought forward before visibility is checked.
        ShowTab(Form.errManagementBox)
        Assert.False(Form.paperNearToEndBox.Visible)
        Form.EnableMsgBox.Checked = True
        Assert.True(Form.paperNearToEndBox.Visible)
        Assert.True(Form.EnaNearToEndPaperMsg.Visible)
        ' The paper near-to-end group shows with the message boxes, but its choices stay disabled
        ' and the replace time stays hidden until its own message is enabled.
        Assert.False(Form.restricted.Enabled OrElse Form.always.Enabled OrElse Form.rollReplaceTime.Visible)

        Form.EnaNearToEndPaperMsg.Checked = True
        Assert.True(Form.restricted.Enabled AndAlso Form.always.Enabled)
        ' The replace time shows together with its label.
        Assert.True(Form.lblRollReplaceTime.Visible AndAlso Form.rollReplaceTime.Visible)
        Form.EnaNearToEndPaperMsg.Checked = False
        Assert.False(Form.restricted.Enabled OrElse Form.always.Enabled OrElse Form.rollReplaceTime.Visible)

        ' Clearing the outer check box hides the whole group, whatever its inner box holds.
        Form.EnableMsgBox.Checked = False
        Assert.False(Form.paperNearToEndBox.Visible)
    End Sub

    <Fact>
    Public Sub EftPosSelectionNeedsItInstalledAndQPayParametersNeedQuercia()
        StartProgram()
        Assert.False(Form.selEFTPOS.Enabled OrElse Form.qPayCommParam.Enabled)
        Form.checkEFTPOS.Checked = True
        Assert.True(Form.selEFTPOS.Enabled)
        Assert.False(Form.qPayCommParam.Enabled)
        ' Of the EFT-POS choices, only querciaEFTPOS enables qPayCommParam.
        Form.querciaEFTPOS.Checked = True
        Assert.True(Form.qPayCommParam.Enabled)
        ' Clearing checkEFTPOS disables qPayCommParam even though querciaEFTPOS stays selected.
        Form.checkEFTPOS.Checked = False
        Assert.False(Form.selEFTPOS.Enabled OrElse Form.qPayCommParam.Enabled)
    End Sub

    <Fact>
    Public Sub OnlyTheChosenCountrysAndLanguagesPicturesShow()
        StartProgram()
        ' The defaults show the Greece country picture and the UK language picture, with English
        ' as the current language.
        Assert.True(Form.GreeceCountry.Visible)
        Assert.False(Form.ItalyCountry.Visible)
        Assert.True(Form.UkLan.Visible)
        Assert.False(Form.ItalyLan.Visible OrElse Form.GreeceLan.Visible)
        Assert.Equal("English", Form.currentLanguage)

        ' Setting SelectedItem raises the selection change as a user's pick does, so the pictures
        ' and currentLanguage follow it.
        Form.countryComboBox.SelectedItem = "Italy"
        Form.LanguageComboBox.SelectedItem = "Greek"

        Assert.True(Form.ItalyCountry.Visible)
        Assert.False(Form.GreeceCountry.Visible)
        Assert.True(Form.GreeceLan.Visible)
        Assert.False(Form.UkLan.Visible OrElse Form.ItalyLan.Visible)
        Assert.Equal("Greek", Form.currentLanguage)
    End Sub

    <Fact>
    Public Sub TheRulesHoldAfterANewStartThatLoadsSavedSettings()
        StartProgram()
        Form.ExtensionXml.Checked = True
        Form.InputLogFileManagement.Checked = True
        Form.EnableMsgBox.Checked = True
        Form.checkEFTPOS.Checked = True
        Form.querciaEFTPOS.Checked = True
        Form.countryComboBox.SelectedItem = "Italy"
        Form.LanguageComboBox.SelectedItem = "Italian"
        ' APPLY writes the settings file, and the next StartProgram disposes this form and builds
        ' a new one that loads that file.
        Form.ApplyButton.PerformClick()

        StartProgram()

        ' The saved XML extension keeps the format groups disabled after loading, so the rules are
        ' applied on load as well as on clicks.
        Assert.False(Form.fileFormatBox.Enabled OrElse Form.SeparatorBox.Enabled)
        Assert.True(Form.InputLogFilePath.Enabled AndAlso Form.InputLogFileName.Enabled)
        ' Boxes that were never checked stay disabled after the load.
        Assert.False(Form.OutputFilePath.Enabled OrElse Form.CheckModeBox.Enabled)
        Assert.True(Form.qPayCommParam.Enabled)
        Assert.True(Form.ItalyCountry.Visible)
        Assert.False(Form.GreeceCountry.Visible)
        Assert.True(Form.ItalyLan.Visible)
        Assert.False(Form.UkLan.Visible)
        Assert.Equal("Italian", Form.currentLanguage)
        ' The tab is brought to the front before the visibility checks below.
        ShowTab(Form.errManagementBox)
        Assert.True(Form.paperNearToEndBox.Visible)
        ' The replace time stays hidden because EnaNearToEndPaperMsg was never checked.
        Assert.False(Form.rollReplaceTime.Visible)
        Assert.Empty(Messages)
    End Sub

End Class
