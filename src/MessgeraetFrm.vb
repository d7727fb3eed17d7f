' Settings dialog for a measuring device. On load it lists the serial ports and preselects the
' stored port, device type, baud rate, CSV folder and options. The choices are written back to
' My.Settings, MessgeraetCOM and MessgeraetName only when OK is pressed. Port entries are built as
' "COMx friendly-name" by pairing SerialPort.GetPortNames with WMI Plug and Play names.
' ExtractCOMName recovers the leading port name from such an entry, both for preselection and for
' saving.
Imports System.IO.Ports
Imports System.Management

Public Class MessgeraetFrm
    ''' <summary>
    ''' Maps each port name to the WMI device name that ends in that port in parentheses. Ports with
    ''' no matching device are left out. A second device for the same port makes Add throw, which
    ''' the Load handler catches and then falls back to the plain port list.
    ''' </summary>
    Public Function SerialFriendlyNames() As Dictionary(Of String, String)

        Dim ports = SerialPort.GetPortNames
        Dim result As New Dictionary(Of String, String)
        Dim ss As String

        Using mos As New ManagementObjectSearcher("Select * from Win32_PnPEntity Where ClassGuid='{4D36E978-E325-11CE-BFC1-08002BE10318}'"), moc As ManagementObjectCollection = mos.Get

            For Each mo As Management.ManagementObject In moc
                ss = CStr(mo.Item("Name"))
                For Each p In ports
                    ' The parentheses keep COM1 from matching "(COM12)": only a name ending
                    ' exactly in "(COM1)" counts.
                    If ss.EndsWith(String.Format("({0})", p)) Then
                        result.Add(p, ss)
                    End If
                Next
            Next
        End Using
        Return result
    End Function
    ''' <summary>
    ''' Returns the text before the first space, trimmed, or the whole string if there is no space.
    ''' For a combo entry "COM14 USB Serial Port (COM14)" this gives "COM14", and an empty string
    ''' gives an empty result.
    ''' </summary>
    Public Function ExtractCOMName(ByVal s As String) As String
        ' UCASE: USB Serial Port (COM14)
        ' PL: Silicon Laboratories CP210x USB UART Bridge (COM12)
        Dim result As String = s
        For i As Integer = 0 To s.Length - 1
            If s.Substring(i, 1) = " " Then
                result = s.Substring(0, i)
                Exit For
            End If
        Next
        Return Trim(result)
    End Function
    ''' <summary>
    ''' Disposes the form once it has closed, so each showing of the dialog needs a new instance.
    ''' </summary>
    Private Sub MessgeraetFrm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub MessgeraetFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As String = ""
        ' If the stored rate is not among the items, IndexOf yields -1 and the combo is left with
        ' no selection.
        cmbBaudRates.SelectedIndex = cmbBaudRates.Items.IndexOf(My.Settings.MessgeraetBaudRate)
        ' zuerst die angeschlossenen COM-Ports überprüfen
        Try
            ' versucht mit WMI die COM-Ports aufzulisten
            ' bei Problemen wird die Liste aus dem alten VB6-Code verwendet
            ' führt aber leider dann dazu, dass man Geräte, die nicht in der Liste sind, nicht wählen kann
            PortComboBox.Items.Clear()
            For Each kv As KeyValuePair(Of String, String) In SerialFriendlyNames()
                PortComboBox.Items.Add(kv.Key + " " + kv.Value)
            Next kv
        Catch ex As Exception
            ' Any exception from the WMI path lands here, including a duplicate port key, and the
            ' list is rebuilt from the port names alone without friendly names.
            PortComboBox.Items.Clear()
            For Each s In ports
                PortComboBox.Items.Add(s)
            Next
        End Try
        Dim ok As Boolean = False
        ' Compares the stored port with the first token of each entry, so it matches both "COM3
        ' ..." entries and plain "COM3" fallback entries.
        For i As Integer = 0 To PortComboBox.Items.Count - 1
            If MessgeraetCOM = ExtractCOMName(PortComboBox.Items(i)) Then
                ok = True
                PortComboBox.SelectedIndex = i
                Exit For
            End If
        Next
        If Not ok Then
            If PortComboBox.Items.Count > 0 Then ' zur Sicherheit den ersten wählen wenn keiner ausgewählt werden konnte
                PortComboBox.SelectedIndex = 0
            End If
        End If

        ' Messgeraet-Typ auswählen
        If MessgeraetComboBox.Items.IndexOf(MessgeraetName) > -1 Then
            ' When the stored device name is not listed, the first entry is chosen instead, and
            ' nothing is chosen if the list is empty.
            MessgeraetComboBox.SelectedIndex = MessgeraetComboBox.Items.IndexOf(MessgeraetName)
        Else
            If MessgeraetComboBox.Items.Count > 0 Then
                MessgeraetComboBox.SelectedIndex = 0
            End If
        End If

        FolderBrowserDialog.ShowNewFolderButton = False
        CSVIOFolderTextBox.Text = My.Settings.CSVIOFolder

        ChkBluetooth.Checked = My.Settings.WithBluetooth

        ChkFahrenheit.Checked = False
        ' Only an exact "F" selects Fahrenheit; any other stored value shows Celsius.
        If My.Settings.TemperatureUnit = "F" Then
            ChkFahrenheit.Checked = True
        End If

        CxHyPercentCheckBox.Checked = My.Settings.CxHyPercent

        SetTooltips()
    End Sub
    Private Sub SetTooltips()
        ToolTip.SetToolTip(MessgeraetComboBox, My.Resources.TTChooseDevice)
        ToolTip.SetToolTip(cmbBaudRates, My.Resources.TTChooseSpeed)
        ToolTip.SetToolTip(PortComboBox, My.Resources.TTChoosePort)
        ToolTip.SetToolTip(CSVIOFolderSelectButton, My.Resources.TTChooseOfflineFolder)
        ToolTip.SetToolTip(SystemsteuerungButton, My.Resources.TTStartDevicemanager)
        ToolTip.SetToolTip(ChkBluetooth, My.Resources.TTUseBluetooth)
    End Sub

    Private Sub PortComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortComboBox.SelectedValueChanged
        ' nicht wirklich verwendet
    End Sub

    Private Sub MessgeraetComboBox_SelectedValueChanged(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles MessgeraetComboBox.SelectedValueChanged
        ' nicht wirklich verwendet
    End Sub

    Private Sub SystemsteuerungButton_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles SystemsteuerungButton.Click
        ' Starts Device Manager in a separate process while the dialog stays open.
        Shell("cmd /c devmgmt.msc") ' Aufruf des Gerätemanagers
    End Sub

    Private Sub CSVIOFolderSelectButton_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles CSVIOFolderSelectButton.Click
        ' Ordner für CSV-Dateien wählen
        If IO.Directory.Exists(My.Settings.CSVIOFolder) Then
            FolderBrowserDialog.SelectedPath = CSVIOFolderTextBox.Text
        End If
        ' The chosen folder only goes into the text box here; the setting itself is written by
        ' OK_Button_Click.
        If FolderBrowserDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            CSVIOFolderTextBox.Text = FolderBrowserDialog.SelectedPath
        End If
    End Sub

    Private Sub FormatButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cmbBaudRates_SelectedIndexChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles cmbBaudRates.SelectedIndexChanged

    End Sub

    Private Sub ChkBluetooth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ChkFahrenheit_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkFahrenheit.CheckedChanged

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Without a selected port the previous MessgeraetCOM is kept and written back unchanged.
        If PortComboBox.SelectedIndex >= 0 Then
            MessgeraetCOM = ExtractCOMName(PortComboBox.Items(PortComboBox.SelectedIndex))
            My.Settings.MessgeraetCOM = MessgeraetCOM
        End If
        MessgeraetName = MessgeraetComboBox.Items(MessgeraetComboBox.SelectedIndex)
        My.Settings.CSVIOFolder = CSVIOFolderTextBox.Text
        My.Settings.MessgeraetCOM = MessgeraetCOM

        ' With no baud rate selected, the old setting stays as it was.
        If cmbBaudRates.SelectedIndex >= 0 Then
            My.Settings.MessgeraetBaudRate = cmbBaudRates.Items(cmbBaudRates.SelectedIndex)
        End If

        My.Settings.WithBluetooth = ChkBluetooth.Checked

        ' "C" is written first so that an unchecked box always saves Celsius.
        My.Settings.TemperatureUnit = "C" ' initialisieren
        If ChkFahrenheit.Checked = True Then ' Celsius oder Fahrenheit
            My.Settings.TemperatureUnit = "F"
        End If
        My.Settings.CxHyPercent = CxHyPercentCheckBox.Checked

        ' Close raises FormClosed, which disposes the form.
        Close()
    End Sub

    ''' <summary>
    ''' Closing here leaves My.Settings, MessgeraetCOM and MessgeraetName exactly as they were.
    ''' </summary>
    Private Sub CANCEL_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CANCEL_Button.Click
        Close()
    End Sub
End Class
