Module ModuleLicense
    ''' <summary>
    ''' The serial number of the system drive, as text.
    ''' </summary>
    Public Function fncGetHDSerial() As String
        Dim objFileSystem As Object = CreateObject("Scripting.FileSystemObject")
        Return CStr(objFileSystem.GetDrive(Environ("SystemDrive")).SerialNumber)
    End Function

    ''' <summary>
    ''' The saved registration code decrypts to this computer's serial followed by one flag for
    ''' each option, in the order that frmPurchase builds them, then LicenseExpire; intLength is
    ''' the length of one flag. The Boolean that every caller passes as False has no use here. A
    ''' missing code, a code for another computer or an unknown option reads 0.
    ''' </summary>
    Public Function fncLicenseOption(ByVal strOption As String, ByVal bolOption As Boolean, ByVal intLength As Integer) As Integer
        Dim arrOptions() As String = {"CalculatorEnabled", "BrowserEnabled", "ToolboxEnabled", "TimeLogEnabled", "LicenseExpire"}
        Dim intIndex As Integer = Array.IndexOf(arrOptions, strOption)
        Dim strCode As String = New Security().psDecrypt(GetSetting("GalleFen", "Suite", "RegCode", ""))
        Dim strSerial As String = fncGetHDSerial()

        If intIndex < 0 Or Left(strCode, strSerial.Length) <> strSerial Then Return 0
        Return CInt(Val(Mid(strCode, strSerial.Length + intIndex * intLength + 1, intLength)))
    End Function
End Module
