''' <summary>The jobs that run through the controller and the board: status, interrupts, measurements.</summary>
Public Class DeviceTests

    <Fact>
    Public Sub StatusReadBackShowsTheFlagsThatAreSet()
        ' OnUi runs these steps on Board's single window thread; a failed Assert there is captured
        ' and rethrown on the test thread, and steps still running after 30 seconds end in a
        ' TimeoutException.
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Replug("FTD2XX_REGISTERS=15=24,16=FE")
                 ' Click calls OnClick, so the check box toggles before its handler runs, as it
                 ' does for a user.
                 Click(window.checkAutoUpdateStatus)
                 Click(window.commandStatusReadback)
                 Assert.Equal("24", window.IRQSTATBox.Text)
                 Assert.Equal("OT Warning IRQ!", window.CheckIRQOTWarning.Text)
                 Assert.Equal("PGOOD Timeout IRQ!", window.checkIRQPGOODTimeout.Text)
                 Assert.Equal("No UV Warning IRQ", window.CheckIRQUVWarning.Text)
                 Assert.Equal("Buck1 PG fault!", window.CheckPGSTATLBuck1.Text)
                 Assert.Equal("No Buck2 PG fault", window.CheckPGSTATLBuck2.Text)
                 Assert.Equal("Interrupt Pending", window.InterruptFlag.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClearInterruptAndHardReset()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 ' Restart clears FTD2XX_REGISTERS on every start, so the pending interrupt comes
                 ' only from this Replug.
                 Replug("FTD2XX_REGISTERS=15=24")
                 Click(window.checkAutoUpdateStatus)
                 Click(window.checkAutoUpdateCommand)
                 Click(window.comClearInterrupt)
                 Assert.Equal("No Interrupt Pending", window.InterruptFlag.Text)
                 Click(window.commandStatusReadback)
                 Assert.Equal("00", window.IRQSTATBox.Text)

                 ' The values are written through the command boxes first, so that the hard reset
                 ' below has something to return to its defaults.
                 window.BUCK1writeBox.Text = "0A"
                 window.DVB1AwriteBox.Text = "05"
                 Click(window.commandUpdatecommand)
                 Assert.Equal("0A", window.BUCK1readBox.Text)
                 Click(window.comHardReset)
                 Click(window.commandStatusReadback)
                 Assert.Equal("00", window.BUCK1readBox.Text)
                 Assert.Equal("19", window.DVB1AreadBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub MeasuredValuesAreShownAsVoltages()
        OnUi(Sub()
                 Dim window As D3676 = Start("FTD2XX_VOLTAGES=C0 10 20 30 40 50 60 70 80 00 00")
                 ' Wait pumps the window's messages, so its timer can poll the measured values
                 ' given at Start and fill the boxes.
                 Wait(300)
                 Assert.Equal("6.14", window.VinActualBox.Text)
                 Assert.Equal("0.26", window.LDO1ActualBox.Text)
                 Assert.Equal("0.77", window.LDO3ActualBox.Text)
                 Assert.Equal("1.28", window.Buck1ActualBox.Text)
                 Assert.Equal("2.05", window.Buck4ActualBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub BoardWithoutTheExpanderIsTakenForALinduino()
        OnUi(Sub()
                 Dim window As D3676 = Start("FTD2XX_SILENT=C0")
                 Wait(300)
                 Assert.True(window.Linduino)
                 Assert.Equal("Unavailable w/ Linduino", window.InterruptFlag.Text)
             End Sub)
    End Sub

End Class
