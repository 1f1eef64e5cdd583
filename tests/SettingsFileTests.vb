Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>Saving the settings to the data file and loading them back.</summary>
Public Class SettingsFileTests

    <Fact>
    Public Sub StoredSettingsComeBackOnLoad()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 Dim resistors As ResistorValuesform = window.ResistorValues3676
                 ' Registers, resistors and the start-up, shut-down and auto-update options are
                 ' all set before storing, so each one is checked after the round trip.
                 window.BUCK1writeBox.Text = "0A"
                 window.LDOAwriteBox.Text = "15"
                 window.USERwriteBox.Text = "5A"
                 resistors.RupB3 = 1500
                 resistors.RloLDO2 = 400
                 resistors.RloLDO4 = 1200
                 resistors.RupLDO4trnc = 2
                 window.OptStartupLoadStored.Checked = True
                 window.OptShutdownStoreCurrent.Checked = True
                 Click(window.checkAutoUpdateStatus)
                 Click(window.checkAutoUpdateCommand)
                 Click(window.CommandStoreCurrent)

                 ' Defaults reset BUCK1 to 00 and RloLDO2 to 348, so later values can only come
                 ' from the stored file.
                 Click(window.commandLoadDefaults)
                 Assert.Equal("00", window.BUCK1writeBox.Text)
                 Assert.Equal(348, resistors.RloLDO2)
                 Click(window.commandLoadStored)

                 Assert.Equal("0A", window.BUCK1writeBox.Text, ignoreCase:=True)
                 Assert.Equal("15", window.LDOAwriteBox.Text)
                 Assert.Equal("5A", window.USERwriteBox.Text)
                 Assert.Equal(1500, resistors.RupB3)
                 Assert.Equal(400, resistors.RloLDO2)
                 Assert.Equal(1200, resistors.RloLDO4)
                 Assert.Equal(2, resistors.RupLDO4trnc)
                 ' The multipliers are recomputed from the loaded resistors. LDO2 gives 1000 / 400
                 ' + 1 = 3.5, and LDO4 uses the default upper 732 over 1200.
                 Assert.Equal(3.5F, resistors.Vout6Mult)
                 Assert.Equal(732.0F / 1200 + 1, resistors.Vout7Mult)
                 Assert.True(window.OptStartupLoadStored.Checked)
                 Assert.True(window.OptShutdownStoreCurrent.Checked)
                 Assert.False(window.checkAutoUpdateStatus.Checked)
                 Assert.False(window.checkAutoUpdateCommand.Checked)
                 ' The read boxes show the loaded values as well.
                 Assert.Equal("0A", window.BUCK1readBox.Text)
                 Assert.Equal("5A", window.USERreadBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub LoadWithoutAFileWarnsAndChangesNothing()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 window.BUCK1writeBox.Text = "0C"
                 Dim said As String = Nothing
                 ' With no data file, Load Stored only warns, and the edited box keeps 0C.
                 Modal(Sub() Click(window.commandLoadStored), Sub() said = Answer(DialogResult.OK))
                 Assert.Contains("Data file could not be found.", said)
                 Assert.Equal("0C", window.BUCK1writeBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub StartUpLoadsTheFileSavedWithLoadStored()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 window.BUCK2writeBox.Text = "07"
                 window.OptStartupLoadStored.Checked = True
                 Click(window.CommandStoreCurrent)
                 ' Load-at-startup was stored, so the new window comes up with BUCK2 at 07 in both
                 ' its write and read boxes.
                 window = Restart()
                 Assert.Equal("07", window.BUCK2writeBox.Text, ignoreCase:=True)
                 Assert.True(window.OptStartupLoadStored.Checked)
                 Assert.Equal("07", window.BUCK2readBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub ClosingWithStoreCurrentWritesTheFile()
        OnUi(Sub()
                 Dim window As D3676 = Start()
                 window.BUCK1writeBox.Text = "0B"
                 window.OptShutdownStoreCurrent.Checked = True
                 ' Closing with the store-on-shutdown option writes LTC3676Data.dat. It is read
                 ' back here with BinaryFormatter as the window's persistent-data type.
                 window.Close()
                 Using file As New FileStream("LTC3676Data.dat", FileMode.Open)
                     Dim saved = CType(New BinaryFormatter().Deserialize(file), D3676.LTC3676PersistentData)
                     Assert.Equal("0B", saved.BUCK1regval)
                     Assert.True(saved.ShutdownSave)
                 End Using
             End Sub)
    End Sub

End Class
