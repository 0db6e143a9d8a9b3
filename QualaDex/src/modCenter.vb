Imports Microsoft.Win32
Imports System.Data.OleDb

''' <summary>
''' The program's global module: paths, the language setting, the licence globals and the
''' string helpers the screens share.
''' </summary>
Public Module modCenter

    Private Const RegistryPath As String = "Software\QualaDex"

    ''' <summary>The UI culture name the user chose ("th", "en"); empty until chosen.</summary>
    Public PreferredUICulture As String = ""

#Region "Licence globals"
    Public UserName As String = ""
    Public ExpireDate As String = ""
    Public Level As String = ""
    Public LicMessage As String = ""
    Public SoftwareCode As String = ""
    Public TrialPeriod As Boolean
    Public IsLicensed As Boolean
    Public TrialExpired As Boolean
    Public LicExpired As Boolean
    Public RemainTrialDays As Integer
    Public TrialUsedDays As Integer
    Public MyFMLicense As FMLicense.IActiveLock
#End Region

    ''' <summary>Reads PreferredUICulture from the current user's registry key.</summary>
    Public Sub ReadRegistryKey()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(RegistryPath)
            If key Is Nothing Then
                PreferredUICulture = ""
            Else
                PreferredUICulture = CStr(key.GetValue("PreferredUICulture", ""))
            End If
        End Using
    End Sub

    ''' <summary>Saves PreferredUICulture under the current user's registry key.</summary>
    Public Sub WriteRegistryKey()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(RegistryPath)
            key.SetValue("PreferredUICulture", PreferredUICulture)
        End Using
    End Sub

    ''' <summary>The program's folder, without a trailing separator.</summary>
    Public Function AppPath() As String
        Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar, IO.Path.AltDirectorySeparatorChar)
    End Function

    ''' <summary>The user's Documents folder.</summary>
    Public Function MyDocPath() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    End Function

    ''' <summary>The connection string of the program's database, AppPath()\Data\FeedData.FMD.</summary>
    Public ReadOnly Property strConn() As String
        Get
            Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppPath() & "\Data\FeedData.FMD"
        End Get
    End Property

    ''' <summary>The next free ID of the table: one more than its largest ID, 1 for an empty table.</summary>
    Public Function AutoGenID(ByVal Table As String) As Long
        Dim cnn As New OleDbConnection(strConn)
        Dim cmd As New OleDbCommand("SELECT MAX(ID) FROM " & Table, cnn)
        Dim reader As OleDbDataReader
        cnn.Open()
        Try
            reader = cmd.ExecuteReader()
            reader.Read()
            Return DBUtil.Null_Long(reader.Item(0), 0) + 1
        Finally
            cnn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Reads a number the user typed or the screen shows ("1,234.50"): Nothing when it is empty or
    ''' not a number.
    ''' </summary>
    Private Function ParseNumber(ByVal Value As Object) As Nullable(Of Double)
        If Value Is Nothing OrElse Value Is DBNull.Value Then Return Nothing
        Dim number As Double
        If Double.TryParse(CStr(Value).Replace(",", "").Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, number) Then Return number
        Return Nothing
    End Function

    ''' <summary>
    ''' The value as plain number text of the given type, for SQL and for CDbl: "1,234.50" gives
    ''' "1234.5" (Double) or "1235" (Integer). Empty, Nothing or non-numeric values give DefaultValue.
    ''' </summary>
    Public Function CheckTextValue(ByVal Value As Object, ByVal ValueType As Type, ByVal DefaultValue As String) As String
        Dim number As Nullable(Of Double) = ParseNumber(Value)
        If Not number.HasValue Then Return DefaultValue
        If ValueType Is GetType(Integer) OrElse ValueType Is GetType(Long) OrElse ValueType Is GetType(Short) Then
            Return CLng(number.Value).ToString(Globalization.CultureInfo.InvariantCulture)
        ElseIf ValueType Is GetType(Single) Then
            Return CSng(number.Value).ToString("R", Globalization.CultureInfo.InvariantCulture)
        End If
        Return number.Value.ToString("R", Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The value formatted for the screen ("#,##0.00" gives "1,234.50"). Empty or non-numeric
    ''' values, and the -1 that Null_Double/Null_Integer return for NULL, give IfEmpty.
    ''' </summary>
    Public Function ReturnStringValue(ByVal Value As Object, ByVal ValueType As Type, ByVal Format As String, ByVal IfEmpty As String) As String
        Dim number As Nullable(Of Double) = ParseNumber(Value)
        If Not number.HasValue OrElse number.Value = -1 Then Return IfEmpty
        If ValueType Is GetType(Integer) OrElse ValueType Is GetType(Long) Then
            Return CLng(number.Value).ToString(Format, Globalization.CultureInfo.InvariantCulture)
        End If
        Return number.Value.ToString(Format, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>True for a key a whole-number box takes: a digit or Backspace.</summary>
    Public Function ValidateNumeric(ByVal KeyAscii As Integer) As Boolean
        Return Char.IsDigit(ChrW(KeyAscii)) OrElse KeyAscii = 8
    End Function

    ''' <summary>
    ''' True for a key a decimal box takes, given the box's text so far: a digit, the first ".",
    ''' a control key; with AllowMinus also a "-" at the start.
    ''' </summary>
    Public Function ValidateNumeric(ByVal KeyAscii As Integer, ByVal Text As String, ByVal AllowMinus As Boolean) As Boolean
        Dim key As Char = ChrW(KeyAscii)
        If Char.IsDigit(key) OrElse Char.IsControl(key) Then Return True
        If key = "."c Then Return Not Text.Contains(".")
        If key = "-"c Then Return AllowMinus AndAlso Not Text.Contains("-")
        Return False
    End Function

    ''' <summary>True when the text is a number.</summary>
    Public Function ValidateNumeric(ByVal Text As String) As Boolean
        Return ParseNumber(Text).HasValue
    End Function

    ''' <summary>
    ''' Scrambles Value with Key so that Decryption(…, Key) gives it back; the result is Base64 text.
    ''' </summary>
    Public Function Encryption(ByVal Value As String, ByVal Key As Integer) As String
        Return Convert.ToBase64String(Scramble(System.Text.Encoding.UTF8.GetBytes(Value), Key))
    End Function

    ''' <summary>
    ''' The reverse of Encryption. Text that Encryption did not write gives an empty string.
    ''' </summary>
    Public Function Decryption(ByVal Value As String, ByVal Key As Integer) As String
        Dim data() As Byte
        Try
            data = Convert.FromBase64String(Value)
        Catch ex As FormatException
            Return String.Empty
        End Try
        Return System.Text.Encoding.UTF8.GetString(Scramble(data, Key))
    End Function

    ''' <summary>Mixes the bytes with the key; doing it twice gives them back.</summary>
    Private Function Scramble(ByVal data() As Byte, ByVal Key As Integer) As Byte()
        For i As Integer = 0 To data.Length - 1
            data(i) = data(i) Xor CByte((Key * 31 + i * 7) And &HFF)
        Next
        Return data
    End Function

    ''' <summary>Scrambles a value with the fixed key the licence events and the INI markers use.</summary>
    Public Function Encrypt(ByVal Value As String) As String
        Return Encryption(Value, 1)
    End Function

    ''' <summary>The upgrade's renamed Replace: the same arguments as Strings.Replace.</summary>
    Public Function Replace_Renamed(ByVal Expression As String, ByVal Find As String, ByVal Replacement As String, Optional ByVal Start As Integer = 1, Optional ByVal Count As Integer = -1, Optional ByVal Compare As CompareMethod = CompareMethod.Binary) As String
        Return Strings.Replace(Expression, Find, Replacement, Start, Count, Compare)
    End Function

End Module
