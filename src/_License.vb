' Holds a decrypted license string. It is built from a string or from registry bytes through
' _Cipher, and any failure there is turned into ArgumentException. WriteToRegistry encrypts the
' value and stores it as binary under a current-user key. IsValid reads the same key and entry
' back and reports whether it decrypts.
Imports Microsoft.Win32
''' <summary>
''' ライセンス認証情報を保持する
''' </summary>
''' <remarks></remarks>
Friend Class _License
    Public Const APP_SUBKEY_NAME As String = "Software\lanvatro\AutoDoc"
    Private Const APP_ENTRY_NAME As String = "lic"
    Private Const ARGUMENT_EXCEPTION_MESSAGE As String = "無効なライセンスキーです。"
    ''' <summary>
    ''' Plain, decrypted text, set only by the constructors.
    ''' </summary>
    Private _Value As String

    Public Sub New(licenseStr As String)
        Try
            ' The original decryption error is kept as the inner exception.
            Me._Value = _Cipher.DecryptString(licenseStr)
        Catch ex As Exception
            Throw New ArgumentException(ARGUMENT_EXCEPTION_MESSAGE, ex)
        End Try
    End Sub
    ''' <summary>
    ''' レジストリに書き込まれているデータ(暗号化されたデータ)から復号して取得する
    ''' </summary>
    ''' <param name="licenseData"></param>
    ''' <remarks></remarks>
    Public Sub New(licenseData As Byte())
        Try
            Me._Value = _Cipher.Decrypt(licenseData)
        Catch ex As Exception
            Throw New ArgumentException(ARGUMENT_EXCEPTION_MESSAGE, ex)
        End Try
    End Sub
    ''' <summary>
    ''' このインスタンスのデータを暗号化してレジストリに書き込む
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub WriteToRegistry()
        WriteLicense(_Cipher.Encrypt(Me._Value))
    End Sub

    ''' <summary>
    ''' str is assigned only when decryption succeeds, and a missing key, a missing value or a
    ''' failed decrypt all return False.
    ''' </summary>
    Friend Shared Function IsValid(ByRef str As String) As Boolean
        Dim reg As RegistryKey = Registry.CurrentUser.OpenSubKey(APP_SUBKEY_NAME)
        If (reg IsNot Nothing) Then
            Dim licValue As Byte() = CType(reg.GetValue(APP_ENTRY_NAME), Byte())
            If (licValue IsNot Nothing) Then
                'レジストリにキー存在、readできる
                Try
                    str = _Cipher.Decrypt(licValue)
                    Return True
                Catch
                    GoTo RETURN_INVALID
                End Try
            End If
        End If
RETURN_INVALID:
        Return False
    End Function

    ''' <summary>
    ''' レジストリに値を書き込む
    ''' </summary>
    ''' <param name="data"></param>
    ''' <remarks></remarks>
    Private Shared Sub WriteLicense(data As Byte())
        ' CreateSubKey opens the key or creates it, writable, and SetValue overwrites any earlier
        ' value.
        Dim regKey As RegistryKey = Registry.CurrentUser.CreateSubKey(APP_SUBKEY_NAME)
        regKey.SetValue(APP_ENTRY_NAME, data, RegistryValueKind.Binary)
    End Sub
End Class
