''' <summary>The settings file EpsonFpMate.xml: APPLY, OK and EXIT, and loading it at the start.</summary>
Public Class SettingsTests
    Inherits FormTest

    ''' <summary>
    ''' Changes one check box, one text box, one combo box and one number box, and these are read
    ''' back below.
    ''' </summary>
    Private Sub ChangeSomeSettings()
        Form.Prn1_Installed.Checked = True
        Form.InputFileName.Text = "abc*"
        Form.LanguageComboBox.SelectedItem = "Italian"
        Form.rollReplaceTime.Value = 120
    End Sub

    <Fact>
    Public Sub ApplyWritesWhatTheWindowShowsAndKeepsItOpen()
        StartProgram()
        ChangeSomeSettings()

        Form.ApplyButton.PerformClick()

        ' The root holds one element per input control, named after the control and holding its
        ' value as text, such as True or 120.
        Dim root As XmlElement = LoadXml(SettingFile)
        Assert.Equal("EpsonFpMate", root.Name)
        Assert.Equal("True", root("Prn1_Installed").InnerText)
        Assert.Equal("False", root("Prn2_Installed").InnerText)
        Assert.Equal("abc*", root("InputFileName").InnerText)
        Assert.Equal("Italian", root("LanguageComboBox").InnerText)
        Assert.Equal("120", root("rollReplaceTime").InnerText)
        ' epsonFormat was never changed but is still written.
        Assert.Equal("True", root("epsonFormat").InnerText)
        ' Labels, group boxes and buttons get no element.
        Assert.Null(root("FileNamelbl"))
        Assert.Null(root("PrnModelBox1"))
        Assert.Null(root("OkButton"))
        Assert.True(Form.Visible)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ANewStartShowsTheSavedValuesAndWithNoFileTheDesignersValues()
        StartProgram()
        Assert.False(Form.Prn1_Installed.Checked)
        ' With no file, the designer's values show: sco*, English and 80.
        Assert.Equal("sco*", Form.InputFileName.Text)
        Assert.Equal("English", Form.LanguageComboBox.Text)
        Assert.Equal(80D, Form.rollReplaceTime.Value)
        ChangeSomeSettings()
        Form.ApplyButton.PerformClick()

        StartProgram()

        Assert.True(Form.Prn1_Installed.Checked)
        Assert.Equal("abc*", Form.InputFileName.Text)
        ' InputFilePath was not changed and is read back as an empty text.
        Assert.Equal("", Form.InputFilePath.Text)
        Assert.Equal("Italian", Form.LanguageComboBox.Text)
        Assert.Equal(120D, Form.rollReplaceTime.Value)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub ElementsThatNameNoInputControlAreIgnored()
        ' One element names no control and one names a label, and both must be skipped without a
        ' message.
        IO.File.WriteAllText(SettingFile, "<EpsonFpMate><NoSuchControl>1</NoSuchControl><FileNamelbl>x</FileNamelbl>" &
                             "<InputFileName>in*</InputFileName></EpsonFpMate>")

        StartProgram()

        Assert.Equal("in*", Form.InputFileName.Text)
        ' The label keeps its designer text.
        Assert.Equal("File Name", Form.FileNamelbl.Text)
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub OkWritesAndCloses()
        StartProgram()
        ChangeSomeSettings()

        Form.OkButton.PerformClick()

        Assert.Equal("abc*", LoadXml(SettingFile)("InputFileName").InnerText)
        ' OK writes the file and then closes the window.
        Assert.False(Form.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesAndWritesNothing()
        StartProgram()
        ChangeSomeSettings()

        Form.ExitButtom.PerformClick()

        ' The constructor deleted the file, so its absence shows that EXIT wrote nothing.
        Assert.False(IO.File.Exists(SettingFile))
        Assert.False(Form.Visible)
    End Sub

    <Fact>
    Public Sub ASettingFileThatIsNotXmlIsReportedWithTheVersionAndTheWindowStillOpens()
        ' The InputFileName element is never closed, so the file is not valid XML.
        IO.File.WriteAllText(SettingFile, "<EpsonFpMate><InputFileName>abc*</EpsonFpMate>")

        StartProgram()

        Dim message As String = Assert.Single(Messages)
        ' The single message holds the program's assembly version and error code 1012.
        Assert.Contains("EpsnoFpMateConfig Version: " & GetType(Form0_Main).Assembly.GetName().Version.ToString(), message)
        Assert.Contains("Error  1012,", message)
        Assert.True(Form.Visible)
        ' The broken file loads nothing, so the designer's value stays.
        Assert.Equal("sco*", Form.InputFileName.Text)
    End Sub

    ''' <summary>
    ''' Returns the root element of the file, which the asserts index by child name; a missing child
    ''' gives Nothing.
    ''' </summary>
    Private Shared Function LoadXml(ByVal path As String) As XmlElement
        Dim xmlDoc As New XmlDocument()
        xmlDoc.Load(path)
        Return xmlDoc.DocumentElement
    End Function

End Class
