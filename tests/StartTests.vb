''' <summary>
''' Checks start-up and the QS view button. Start is given values for registers 16 and 17. The
''' window title must end with the assembly version, the mode must be Normal, and the read and
''' power-good boxes must show the board's registers. The QS view button must pass a fixed LTC3676
''' search address to the shell; SHELL32_LOG names the file where the test reads it back.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheBoardAndShowsItsRegisters()
        OnUi(Sub()
                 Dim window As D3676 = Start("FTD2XX_REGISTERS=16=7F,17=BF")
                 Dim version As String = GetType(D3676).Assembly.GetName().Version.ToString()
                 Assert.EndsWith(" -- Version " & version, window.Text)
                 Assert.Equal("Normal Mode", window.ModeTextBox.Text)
                 Assert.Equal("00", window.BUCK1readBox.Text)
                 Assert.Equal("19", window.DVB1AreadBox.Text)
                 Assert.Equal("FF", window.MSKPGreadBox.Text)
                 Assert.Equal("7F", window.PGSTATLBox.Text)
                 Assert.Equal("BF", window.PGSTATRTBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub QSViewHandsTheSearchAddressToTheShell()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim log As String = Path.Combine(Environment.CurrentDirectory, "shell.log")
                 Environment.SetEnvironmentVariable("SHELL32_LOG", log)
                 Click(window.cmdQSView)
                 Environment.SetEnvironmentVariable("SHELL32_LOG", Nothing)
                 Assert.Equal("ShellExecuteA open http://www.vendor.example/search/searchResults.do?siteSearch=Search&siteCriteria=LTC3676",
                              File.ReadAllText(log).TrimEnd())
             End Sub)
    End Sub

End Class
