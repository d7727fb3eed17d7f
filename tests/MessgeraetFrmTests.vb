Imports DAS51

Public Class MessgeraetFrmTests
    ''' <summary>
    ''' Fixes the port list to two names and sets every saved value the dialog reads, so each test
    ''' starts from known settings.
    ''' </summary>
    Private Shared Sub SetSaved(ByVal port As String, ByVal baudRate As String, ByVal unit As String)
        Globals.ports = {"COM3", "COM7"}
        Globals.MessgeraetCOM = port
        Globals.MessgeraetName = "Druckmessgerät"
        DAS51.My.Settings.MessgeraetCOM = port
        DAS51.My.Settings.MessgeraetBaudRate = baudRate
        DAS51.My.Settings.TemperatureUnit = unit
        DAS51.My.Settings.CSVIOFolder = "/daten/csv"
        DAS51.My.Settings.WithBluetooth = True
        DAS51.My.Settings.CxHyPercent = False
    End Sub

    <Fact>
    Public Sub LoadListsThePortsAndSelectsTheSavedValues()
        ' "F" is the unit expected to check Fahrenheit; "19200" must be one of the listed rates.
        SetSaved("COM7", "19200", "F")
        Dim form As New MessgeraetFrm()
        ShowDialog(form, Sub()
                             ' The listed ports come from Globals.ports as SetSaved gave them.
                             Assert.Equal({"COM3", "COM7"}, form.PortComboBox.Items.Cast(Of String)())
                             Assert.Equal("COM7", form.PortComboBox.SelectedItem)
                             Assert.Equal("19200", form.cmbBaudRates.SelectedItem)
                             ' The device combo box selects the name held in
                             ' Globals.MessgeraetName.
                             Assert.Equal("Druckmessgerät", form.MessgeraetComboBox.SelectedItem)
                             Assert.True(form.ChkFahrenheit.Checked)
                             Assert.True(form.ChkBluetooth.Checked)
                             Assert.False(form.CxHyPercentCheckBox.Checked)
                             Assert.Equal("/daten/csv", form.CSVIOFolderTextBox.Text)
                             Assert.Equal(DAS51.My.Resources.TTChoosePort, form.ToolTip.GetToolTip(form.PortComboBox))
                         End Sub)
    End Sub

    <Fact>
    Public Sub OkWritesTheChoicesIntoTheSettingsAndGlobals()
        SetSaved("COM7", "19200", "F")
        Dim form As New MessgeraetFrm()
        ShowDialog(form, Sub()
                             form.PortComboBox.SelectedItem = "COM3"
                             form.MessgeraetComboBox.SelectedItem = "Temperaturmessgerät"
                             form.cmbBaudRates.SelectedItem = "57600"
                             form.CSVIOFolderTextBox.Text = "/daten/neu"
                             ' With Fahrenheit cleared, OK saves the unit as "C", as checked
                             ' below.
                             form.ChkFahrenheit.Checked = False
                             form.ChkBluetooth.Checked = False
                             form.CxHyPercentCheckBox.Checked = True
                             form.OK_Button.PerformClick()
                         End Sub)
        Assert.True(form.IsDisposed)
        Assert.Equal("COM3", Globals.MessgeraetCOM)
        Assert.Equal("COM3", DAS51.My.Settings.MessgeraetCOM)
        Assert.Equal("Temperaturmessgerät", Globals.MessgeraetName)
        Assert.Equal("57600", DAS51.My.Settings.MessgeraetBaudRate)
        Assert.Equal("/daten/neu", DAS51.My.Settings.CSVIOFolder)
        Assert.Equal("C", DAS51.My.Settings.TemperatureUnit)
        Assert.False(DAS51.My.Settings.WithBluetooth)
        Assert.True(DAS51.My.Settings.CxHyPercent)

        ' A second dialog starts from those saved settings; checking Fahrenheit then saves "F".
        ' The unit is taken from the check box on each OK.
        form = New MessgeraetFrm()
        ShowDialog(form, Sub()
                             form.ChkFahrenheit.Checked = True
                             form.OK_Button.PerformClick()
                         End Sub)
        Assert.Equal("F", DAS51.My.Settings.TemperatureUnit)
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        ' Three values are changed before Cancel, and none of them reaches the globals or the
        ' settings.
        SetSaved("COM7", "19200", "F")
        Dim form As New MessgeraetFrm()
        ShowDialog(form, Sub()
                             form.PortComboBox.SelectedItem = "COM3"
                             form.cmbBaudRates.SelectedItem = "57600"
                             form.ChkFahrenheit.Checked = False
                             form.CANCEL_Button.PerformClick()
                         End Sub)
        Assert.True(form.IsDisposed)
        Assert.Equal("COM7", Globals.MessgeraetCOM)
        Assert.Equal("COM7", DAS51.My.Settings.MessgeraetCOM)
        Assert.Equal("19200", DAS51.My.Settings.MessgeraetBaudRate)
        Assert.Equal("F", DAS51.My.Settings.TemperatureUnit)
    End Sub

    <Fact>
    Public Sub UnknownSavedValuesFallBackAndOkKeepsWhatCannotBeChosen()
        ' A saved port that is not listed selects the first; an unknown rate selects none and stays;
        ' any unit other than "F" shows as Celsius and is saved as "C".
        SetSaved("COM9", "300", "K")
        Dim form As New MessgeraetFrm()
        ShowDialog(form, Sub()
                             ' COM3 is selected only because it comes first in the list, yet OK
                             ' saves it as the chosen port.
                             Assert.Equal("COM3", form.PortComboBox.SelectedItem)
                             Assert.Equal(-1, form.cmbBaudRates.SelectedIndex)
                             Assert.False(form.ChkFahrenheit.Checked)
                             form.OK_Button.PerformClick()
                         End Sub)
        Assert.Equal("COM3", DAS51.My.Settings.MessgeraetCOM)
        ' The saved rate is still "300" after OK, although the combo box showed no selection.
        Assert.Equal("300", DAS51.My.Settings.MessgeraetBaudRate)
        ' "K" comes back as "C".
        Assert.Equal("C", DAS51.My.Settings.TemperatureUnit)

        ' Without any port nothing is selected, and OK keeps the previous port.
        Globals.ports = {}
        form = New MessgeraetFrm()
        ShowDialog(form, Sub()
                             ' With no ports listed, nothing can be selected.
                             Assert.Equal(-1, form.PortComboBox.SelectedIndex)
                             form.OK_Button.PerformClick()
                         End Sub)
        ' OK with no selection leaves the global and the setting at the port saved before.
        Assert.Equal("COM3", Globals.MessgeraetCOM)
        Assert.Equal("COM3", DAS51.My.Settings.MessgeraetCOM)
    End Sub

    <Fact>
    Public Sub ExtractCOMNameKeepsTheTextUpToTheFirstSpace()
        Dim form As New MessgeraetFrm()
        ' Cuts the text at the first space: "COM14 USB Serial Port (COM14)" gives "COM14", and
        ' text with no space comes back whole.
        Assert.Equal("COM14", form.ExtractCOMName("COM14 USB Serial Port (COM14)"))
        Assert.Equal("COM3", form.ExtractCOMName("COM3"))
        ' The form is never shown, so it is not closed, and the test disposes it itself.
        form.Dispose()
    End Sub
End Class
