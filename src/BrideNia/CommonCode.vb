Imports Microsoft.Win32
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Helpers shared by the forms of both programs: registry values under
''' HKEY_CURRENT_USER\Software, encryption, the serial number check, network and time helpers.
''' </summary>
Public Module CommonCode

    ''' <summary>The web host that ConnectToWeb reads its files from.</summary>
    Public Const strWebHost As String = "www.vendor.example"

    ' ** Registry: every key is a sub key of HKEY_CURRENT_USER\Software

    Public Function CheckRegKeyExists(ByVal strKey As String, ByVal strValue As String) As Boolean
        Using regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & strKey)
            Return regKey IsNot Nothing AndAlso regKey.GetValue(strValue) IsNot Nothing
        End Using
    End Function

    ''' <summary>The value as text, or "" when it does not exist.</summary>
    Public Function GetRegKeyValue(ByVal strKey As String, ByVal strValue As String) As String
        Using regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & strKey)
            If regKey Is Nothing Then Return ""
            Return CStr(regKey.GetValue(strValue, ""))
        End Using
    End Function

    Public Sub EditRegKey(ByVal strKey As String, ByVal strValue As String, ByVal strData As String)
        Using regKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\" & strKey)
            regKey.SetValue(strValue, strData)
        End Using
    End Sub

    Public Sub CreateNewRegKey(ByVal strKey As String, ByVal strValue As String, ByVal strData As String)
        EditRegKey(strKey, strValue, strData)
    End Sub

    Public Sub CreateRegDir(ByVal strKey As String)
        Registry.CurrentUser.CreateSubKey("Software\" & strKey).Close()
    End Sub

    Public Sub DeleteSubKey(ByVal strKey As String, ByVal strSubKey As String)
        Using regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & strKey, True)
            If regKey IsNot Nothing Then regKey.DeleteSubKeyTree(strSubKey, False)
        End Using
    End Sub

    Public Sub DeleteKeyValue(ByVal strKey As String, ByVal strValue As String)
        Using regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & strKey, True)
            If regKey IsNot Nothing Then regKey.DeleteValue(strValue, False)
        End Using
    End Sub

    Public Function CountKeyValues(ByVal strKey As String) As Integer
        Using regKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\" & strKey)
            If regKey Is Nothing Then Return 0
            Return regKey.ValueCount
        End Using
    End Function

    ' ** Encryption: AES with a fixed key and IV, so the same text always gives the same result
    ' and up to 15 characters give one block, 24 characters of Base64.

    Private Function CreateAes() As Aes
        Dim aesAlg As Aes = Aes.Create()
        Using sha As SHA256 = SHA256.Create()
            Dim bytHash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes("AEGIS stored data"))
            aesAlg.Key = bytHash.Take(16).ToArray()
            aesAlg.IV = bytHash.Skip(16).ToArray()
        End Using
        Return aesAlg
    End Function

    Public Function EncryptData(ByVal strText As String) As String
        Using aesAlg As Aes = CreateAes(), encryptor As ICryptoTransform = aesAlg.CreateEncryptor()
            Dim bytPlain As Byte() = Encoding.UTF8.GetBytes(strText)
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(bytPlain, 0, bytPlain.Length))
        End Using
    End Function

    ''' <summary>The text that EncryptData was given, or "" when the data is not its output.</summary>
    Public Function DecryptData(ByVal strData As String) As String
        Try
            Using aesAlg As Aes = CreateAes(), decryptor As ICryptoTransform = aesAlg.CreateDecryptor()
                Dim bytCipher As Byte() = Convert.FromBase64String(strData)
                Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(bytCipher, 0, bytCipher.Length))
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ' ** Licence

    ''' <summary>
    ''' A serial is 16 characters of 0-9 and A-F that must equal the start of the SHA-256 hash of
    ''' the name (upper case, trimmed). Anything else is refused.
    ''' </summary>
    Public Function CheckSerialNumber1(ByVal strName As String, ByVal strSerial As String) As Boolean
        If strName Is Nothing OrElse strSerial Is Nothing Then Return False
        If strName.Trim = "" Or strSerial.Length <> 16 Then Return False
        Using sha As SHA256 = SHA256.Create()
            Dim bytHash As Byte() = sha.ComputeHash(Encoding.UTF8.GetBytes(strName.Trim.ToUpper))
            Return String.Equals(BitConverter.ToString(bytHash, 0, 8).Replace("-", ""), strSerial.ToUpper, StringComparison.Ordinal)
        End Using
    End Function

    ' ** Network

    ''' <summary>True when a network interface of this machine is up.</summary>
    Public Function IsConnectionAvailable() As Boolean
        Return NetworkInformation.NetworkInterface.GetIsNetworkAvailable()
    End Function

    ''' <summary>True when the web host's name can be looked up.</summary>
    Public Function IsConnectionAvailable2() As Boolean
        Try
            Return IsConnectionAvailable() AndAlso Dns.GetHostAddresses(strWebHost).Length > 0
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>True when the web host accepts a connection on port 80 within two seconds.</summary>
    Public Function IsConnectionAvailable3() As Boolean
        Try
            Using client As New Sockets.TcpClient()
                Return client.ConnectAsync(strWebHost, 80).Wait(2000) AndAlso client.Connected
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>True when the web server on the host answers a request.</summary>
    Public Function IsConnectionAvailableTOAEGIS() As Boolean
        Try
            Dim request As HttpWebRequest = CType(WebRequest.Create("http://" & strWebHost & "/"), HttpWebRequest)
            request.Timeout = 3000
            Using response As WebResponse = request.GetResponse()
                Return True
            End Using
        Catch ex As WebException
            ' An error status still means the server answered.
            Return ex.Response IsNot Nothing
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>The body of the file at the URL, or "" when it can't be had.</summary>
    Public Function GetWebFiletoString(ByVal strURL As String) As String
        Try
            Dim request As WebRequest = WebRequest.Create(strURL)
            request.Timeout = 5000
            Using response As WebResponse = request.GetResponse(), reader As New StreamReader(response.GetResponseStream())
                Return reader.ReadToEnd()
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ' ** Time and processes

    ''' <summary>
    ''' True when strTime ("hh:mmAM") lies from strStartTime to strEndTime, both included. A range
    ''' whose end is before its start runs past midnight.
    ''' </summary>
    Public Function IsDayTime(ByVal strStartTime As String, ByVal strEndTime As String, ByVal strTime As String) As Boolean
        Dim dtStart As TimeSpan = Date.ParseExact(strStartTime, "hh:mmtt", Globalization.CultureInfo.InvariantCulture).TimeOfDay
        Dim dtEnd As TimeSpan = Date.ParseExact(strEndTime, "hh:mmtt", Globalization.CultureInfo.InvariantCulture).TimeOfDay
        Dim dtTime As TimeSpan = Date.ParseExact(strTime, "hh:mmtt", Globalization.CultureInfo.InvariantCulture).TimeOfDay
        If dtStart <= dtEnd Then
            Return dtTime >= dtStart And dtTime <= dtEnd
        End If
        Return dtTime >= dtStart Or dtTime <= dtEnd
    End Function

    Public Function IsProcessRunning(ByVal strName As String) As Boolean
        Return Process.GetProcessesByName(Path.GetFileNameWithoutExtension(strName)).Length > 0
    End Function

    ''' <summary>Starts the program and waits until it has ended.</summary>
    Public Sub ShellandWait(ByVal strPath As String, Optional ByVal strArguments As String = "")
        Using proc As Process = Process.Start(strPath, strArguments)
            proc.WaitForExit()
        End Using
    End Sub

    ''' <summary>Waits the given seconds (fractions allowed) while the forms stay responsive.</summary>
    Public Sub Delay(ByVal dblSeconds As Double)
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do While watch.Elapsed.TotalSeconds < dblSeconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
