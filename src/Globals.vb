''' <summary>
''' The values that the dialogs share. Each starts from its saved setting where there is one.
''' </summary>
Public Module Globals
    Public MessgeraetCOM As String = My.Settings.MessgeraetCOM
    Public MessgeraetName As String = ""
    ' The ports MessgeraetFrm lists when WMI cannot name them.
    Public ports As String() = IO.Ports.SerialPort.GetPortNames()

    Public Company As String = My.Settings.MyCompany
    Public Street As String = My.Settings.MyStreet
    Public Town As String = My.Settings.MyTown
    Public Phone As String = My.Settings.MyPhone
    Public Fax As String = My.Settings.MyFax
    Public Mobile As String = My.Settings.MyMobile
    Public Email As String = My.Settings.MyEmail
    Public Homepage As String = My.Settings.MyHomepage
    Public LogoPath As String = My.Settings.MyLogoPath
    Public Techniker As String = My.Settings.MyTechniker
End Module
