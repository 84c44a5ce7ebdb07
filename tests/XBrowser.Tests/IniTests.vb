''' <summary>
''' Exercises Updater's INI reader and writer on a fresh file: the temp file is deleted at once, so
''' the first read sees no file and returns the default. Writing a key again replaces its line in
''' place, equal keys in two sections stay apart, and a key missing from a section yields the
''' default. Runs inside Ui.Run because Updater is a form.
''' </summary>
Public Class IniTests
    <Fact>
    Public Sub IniFile_ReplacesKeysKeepsSectionsApartAndFallsBackToDefaults()
        Ui.Run(Sub()
        Dim file As String = Path.GetTempFileName()
        IO.File.Delete(file)
        Dim updater As New XBrowser.Updater()
        Assert.Equal("none", updater.INI_ReadValueFromFile("Config", "Java", "none", file))
        Assert.True(updater.INI_WriteValueToFile("Config", "Java", "True", file))
        Assert.True(updater.INI_WriteValueToFile("Other", "Java", "False", file))
        Assert.True(updater.INI_WriteValueToFile("Config", "Html5", "True", file))
        Assert.True(updater.INI_WriteValueToFile("Config", "Java", "False", file))
        Assert.Equal({"[Config]", "Java=False", "Html5=True", "[Other]", "Java=False"}, IO.File.ReadAllLines(file))
        Assert.Equal("False", updater.INI_ReadValueFromFile("Config", "Java", "", file))
        Assert.Equal("True", updater.INI_ReadValueFromFile("Config", "Html5", "", file))
        Assert.Equal("none", updater.INI_ReadValueFromFile("Other", "Html5", "none", file))
               End Sub)
    End Sub
End Class
