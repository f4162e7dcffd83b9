Option Strict On

Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encodes a string into bytes and decodes them back. Encrypt appends the major version, encodes
''' the result as UTF-8 and runs the three converters in array order. Decrypt runs their Invert
''' methods in reverse order and then checks the appended version.
''' </summary>
Friend Class _Cipher
    Private Const HASH_INCONSISTENCY_EXCEPTION_MESSAGE As String = "不正な登録コードです。"
    ''' <summary>
    ''' Appended before encryption and checked as a suffix after decryption, so data produced under
    ''' another major version does not decrypt.
    ''' </summary>
    Private Shared ReadOnly MajorVersion As Integer = My.Application.Info.Version.Major
    Private Shared ReadOnly _encoding As Encoding = Encoding.UTF8
    Private MustInherit Class CryptoConverter
        ''' <summary>
        ''' Both methods replace the array through ByRef, and Invert must exactly undo Convert under
        ''' the same MajorVersion.
        ''' </summary>
        Friend MustOverride Sub Convert(ByRef b As Byte())
        Friend MustOverride Sub Invert(ByRef b As Byte())

        ''' <summary>
        ''' byte配列からindex番目からcount個のデータを取得する。
        ''' </summary>
        Protected Shared Function SubBytes(bytes() As Byte, startIdx As Integer, count As Integer) As Byte()
            Using ms As New MemoryStream(count)
                ms.Write(bytes, startIdx, count)
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>
        ''' 複数のbyte配列を連結する。
        ''' </summary>
        Protected Shared Function CombineBytes(ParamArray bytesArray As Byte()()) As Byte()
            Using ms As New MemoryStream()
                For Each bytes In bytesArray
                    ms.Write(bytes, 0, bytes.Length)
                Next
                Return ms.ToArray()
            End Using
        End Function

        ''' <summary>
        ''' 指定したbyte数のランダムのデータを取得する。
        ''' </summary>
        ''' <param name="count">取得するrandomなデータのbyte数</param>
        ''' <returns>ランダムのデータ</returns>
        Protected Shared Function GetRandomBytes(count As Integer) As Byte()
            ' A count of zero gives an empty array.
            Dim b(count - 1) As Byte

            Dim provider As New RNGCryptoServiceProvider()
            provider.GetBytes(b)

            Return b
        End Function

        ''' <summary>
        ''' byte配列b1の内容を、配列b2の内容で排他的論理和をとる。
        ''' 配列b2の大きさが配列b1よりも小さい場合、b2の内容を繰り返す。
        ''' </summary>
        ''' <returns>b2でbitごと排他的論理和をとった内容</returns>
        Protected Shared Function XorData(b1 As Byte(), b2 As Byte()) As Byte()
            ' The output has b1's length, and b2 repeats from its start. Example: with 5 bytes in
            ' b1 and 2 in b2, b2 indices 0,1,0,1,0 are used.
            Dim xorByte(b1.Length - 1) As Byte
            Dim idx As Integer = 0
            For i As Integer = 0 To b1.Length - 1
                xorByte(i) = CType(b1(i) Xor b2(idx), Byte)

                idx += 1
                If idx > b2.Length - 1 Then
                    idx = 0
                End If
            Next

            Return xorByte
        End Function

        ''' <summary>
        ''' byte配列のデータを反転する
        ''' </summary>
        ''' <param name="b">反転させるbyte配列</param>
        Protected Shared Sub NotData(ByRef b As Byte())
            For i As Integer = 0 To b.Length - 1
                b(i) = CType(Not b(i), Byte)
            Next
        End Sub

        ''' <summary>
        ''' byte配列の要素が等しいか調べる
        ''' </summary>
        Protected Shared Function CompareBytes(bytes1() As Byte, bytes2() As Byte) As Boolean
            ' Arrays of different lengths are unequal, and the loop stops at the first mismatch.
            Dim contain As Boolean = (bytes1.Length = bytes2.Length)

            If contain Then
                For i As Integer = 0 To bytes1.Length - 1
                    contain = (bytes1(i) = bytes2(i)) AndAlso contain
                    If contain = False Then
                        Exit For
                    End If
                Next
            End If
            Return contain
        End Function

        Protected Delegate Function PredicateReverse(b As Byte()) As Boolean

        ''' <summary>
        ''' pが成立する場合にはbを逆転させる。
        ''' </summary>
        Protected Sub ConditionalReverse(ByRef b As Byte(), p As PredicateReverse)
            ' The predicate sees the array before it is reversed. Each predicate here uses only
            ' bytes that reversal swaps with each other, so Invert gets the same answer on
            ' reversed data and undoes the reversal with the same call.
            If p.Invoke(b) Then
                Array.Reverse(b)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' 暗号化1方法
    ''' </summary>
    Private Class Converter1
        Inherits CryptoConverter
        Private Const AES_IV_SIZE_BYTE As Integer = 16
        Private Const RANDOM_HEADER_BYTE As Integer = 1
        Private ReadOnly MajorVersion As Integer = My.Application.Info.Version.Major
        Private Const IV_CONDITION_THRESHOLD As Integer = &H7F

        Friend Overrides Sub Convert(ByRef b As Byte())
            Dim md5ByteSource As Byte()
            ' The one-byte HMAC key is the major version, and CType throws OverflowException for a
            ' value above 255.
            Dim hmacmd5 As New HMACMD5({CType(MajorVersion, Byte)})
            ' This 16-byte keyed hash of the plaintext serves as the AES IV and, through
            ' HMACSHA256, as the 32-byte AES key.
            md5ByteSource = hmacmd5.ComputeHash(b)

            Dim aesIVSource(md5ByteSource.Length - 1) As Byte
            md5ByteSource.CopyTo(aesIVSource, 0)
            ' The copy appended to the output is the hash, reversed when its first XOR last byte
            ' is at most 0x7F, then bit-inverted.
            ConditionalReverse(aesIVSource, AddressOf IVReverseCondition)
            NotData(aesIVSource)

            Dim aesKeyByte As Byte()
            Dim hmacsha256 As New HMACSHA256({CType(MajorVersion, Byte)})
            aesKeyByte = hmacsha256.ComputeHash(md5ByteSource)

            Using rijndael2 As RijndaelManaged = New RijndaelManaged()
                Using mem As MemoryStream = New MemoryStream()
                    ' RijndaelManaged keeps its default 128-bit block, CBC mode and PKCS7 padding,
                    ' so the ciphertext length rounds up to the next multiple of 16, with a full
                    ' extra block when the input is already a multiple.
                    Using crypto As CryptoStream = New CryptoStream(mem, rijndael2.CreateEncryptor(aesKeyByte, md5ByteSource), CryptoStreamMode.Write)
                        crypto.Write(b, 0, b.Length)
                        crypto.FlushFinalBlock()
                        b = mem.ToArray()
                    End Using
                End Using
            End Using

            ' The ciphertext is masked with the 16-byte copy, which is then appended; Invert reads
            ' it back from the last 16 bytes.
            b = XorData(b, aesIVSource)
            b = CombineBytes(b, aesIVSource)

            Dim randomByte As Byte() = GetRandomBytes(RANDOM_HEADER_BYTE)
            ' One random byte masks every byte and is stored in front, so the same input encrypts
            ' differently each time; the length becomes 1 + ciphertext + 16.
            b = XorData(b, randomByte)

            b = CombineBytes(randomByte, b)
        End Sub

        Friend Overrides Sub Invert(ByRef b As Byte())
            Dim randomByte As Byte() = SubBytes(b, 0, RANDOM_HEADER_BYTE)
            ' XORing the whole buffer with its first byte also zeroes that byte, which the next
            ' line drops.
            b = XorData(b, randomByte)
            b = SubBytes(b, RANDOM_HEADER_BYTE, b.Length - RANDOM_HEADER_BYTE)

            Dim aesIVByte As Byte() = SubBytes(b, b.Length - AES_IV_SIZE_BYTE, AES_IV_SIZE_BYTE)
            Dim aesIVSource(aesIVByte.Length - 1) As Byte
            aesIVByte.CopyTo(aesIVSource, 0)
            ' NOT followed by the conditional reverse undoes Convert's reverse-then-NOT. Inverting
            ' both end bytes leaves their XOR unchanged, and reversing swaps them, so
            ' IVReverseCondition answers the same here.
            NotData(aesIVSource)
            ConditionalReverse(aesIVSource, AddressOf IVReverseCondition)

            Dim aesKeyHash As Byte()
            Dim hmacsha256 As New HMACSHA256({CType(MajorVersion, Byte)})
            ' The key and IV are rebuilt from the recovered hash exactly as Convert derived them.
            aesKeyHash = hmacsha256.ComputeHash(aesIVSource)

            ' The trailing 16 bytes are masked too, but only the bytes before them go to the
            ' decryptor.
            b = XorData(b, aesIVByte)

            Using rijndael2 As RijndaelManaged = New RijndaelManaged()
                Using mem As MemoryStream = New MemoryStream()
                    Using crypto As CryptoStream = New CryptoStream(mem, rijndael2.CreateDecryptor(aesKeyHash, aesIVSource), CryptoStreamMode.Write)
                        crypto.Write(b, 0, b.Length - AES_IV_SIZE_BYTE)
                        crypto.FlushFinalBlock()
                        b = mem.ToArray()
                    End Using
                End Using
            End Using
        End Sub

        Private Function IVReverseCondition(b As Byte()) As Boolean
            Return CType((b(0) Xor b(b.Length - 1)), Integer) <= IV_CONDITION_THRESHOLD
        End Function
    End Class

    ''' <summary>
    ''' 暗号化2方法
    ''' </summary>
    Private Class Converter2
        Inherits CryptoConverter
        Private Const RANDOM_DATA_BYTE As Integer = 1
        Private Const MD5_HASH_SIZE_BYTE As Integer = 16
        Private ReadOnly MajorVersion As Integer = My.Application.Info.Version.Major
        Private Const REVERSE_CONDITION_THRESHOLD As Integer = &H7F

        Friend Overrides Sub Convert(ByRef b As Byte())
            'ハッシュ値を生成する
            Dim md5ByteSource As Byte()
            ' The keyed hash of the input is stored, masked, at the end and recomputed by Invert
            ' to detect altered data.
            Dim md5 As New HMACMD5({CType(MajorVersion, Byte)})
            md5ByteSource = md5.ComputeHash(b)

            'ハッシュ値とデータをxorする
            Dim xorHashData As Byte()
            ' The data is masked with its own 16-byte hash, repeated.
            xorHashData = XorData(b, md5ByteSource)

            'ランダムなデータを取得する
            Dim randomByte As Byte()
            randomByte = GetRandomBytes(2)

            'ランダムなデータをヘッダーに挿入する
            Dim dataIncludesRandomByte As Byte()
            ' Two random bytes frame the data, one in front and one behind, so n input bytes
            ' become n + 2.
            dataIncludesRandomByte = CombineBytes(SubBytes(randomByte, 0, RANDOM_DATA_BYTE), xorHashData, SubBytes(randomByte, 1, RANDOM_DATA_BYTE))

            'データを反転する条件に合っていれば反転させる
            ConditionalReverse(dataIncludesRandomByte, AddressOf DataReverseCondition)

            ' The hash is inverted, XORed with both random bytes in turn and possibly reversed;
            ' the output is the n + 2 bytes followed by this 16-byte block.
            Dim ivByteSource(md5ByteSource.Length - 1) As Byte
            md5ByteSource.CopyTo(ivByteSource, 0)
            NotData(ivByteSource)
            ivByteSource = XorData(ivByteSource, randomByte)

            ConditionalReverse(ivByteSource, AddressOf HashAndDataReverseCondition)

            b = CombineBytes(dataIncludesRandomByte, ivByteSource)
        End Sub

        Friend Overrides Sub Invert(ByRef b As Byte())
            Dim ivByteSource As Byte() = SubBytes(b, b.Length - MD5_HASH_SIZE_BYTE, MD5_HASH_SIZE_BYTE)
            Dim randomByteAddedData As Byte() = SubBytes(b, 0, b.Length - MD5_HASH_SIZE_BYTE)
            ' Undoing this reversal first puts the two random bytes back at the ends before they
            ' are read.
            ConditionalReverse(randomByteAddedData, AddressOf DataReverseCondition)

            Dim tempData As Byte() = SubBytes(randomByteAddedData, RANDOM_DATA_BYTE, randomByteAddedData.Length - RANDOM_DATA_BYTE - RANDOM_DATA_BYTE)
            Dim randomByte As Byte() = CombineBytes(SubBytes(randomByteAddedData, 0, RANDOM_DATA_BYTE), SubBytes(randomByteAddedData, randomByteAddedData.Length - RANDOM_DATA_BYTE, RANDOM_DATA_BYTE))

            'ivByteSourceとランダムバイトをxorする
            ConditionalReverse(ivByteSource, AddressOf HashAndDataReverseCondition)
            ' Reverse, XOR and NOT run in the opposite order to Convert, recovering the hash.
            ivByteSource = XorData(ivByteSource, randomByte)
            NotData(ivByteSource)

            'データをxorする。この時点でデータは復元されているが、改ざんかどうかの判定を行うため、調べる。
            Dim data As Byte()
            ' XOR with the same hash restores the plaintext, because XOR is its own inverse.
            data = XorData(tempData, ivByteSource)

            Dim md5ByteSource As Byte()
            Dim hmacmd5 As New HMACMD5({CType(MajorVersion, Byte)})
            md5ByteSource = hmacmd5.ComputeHash(data)

            ' A differing hash means the bytes were altered or did not come from Convert, so the
            ' method throws instead of returning data.
            If CompareBytes(ivByteSource, md5ByteSource) Then
                b = data
            Else
                Throw New InvalidOperationException(HASH_INCONSISTENCY_EXCEPTION_MESSAGE)
            End If
        End Sub

        Private Function DataReverseCondition(b As Byte()) As Boolean
            Return CType((b(0) Xor b(b.Length - 1)), Integer) > REVERSE_CONDITION_THRESHOLD
        End Function

        Private Function HashAndDataReverseCondition(b As Byte()) As Boolean
            ' XORs b(0), b(1), b(Length - 2) and b(Length - 1), the two pairs that reversal swaps,
            ' so the result survives reversal.
            Return CType(b(0) Xor b(b.Length - 2) Xor (b(1) Xor b(b.Length - 1)), Integer) > REVERSE_CONDITION_THRESHOLD
        End Function
    End Class

    Private Class Converter3
        Inherits CryptoConverter

        Private Const RANDOM_HEADER_BYTE As Integer = 3
        Private Const DEVIDEDBY As Integer = 2
        Private Const REMAINDER As Integer = 1

        Friend Overrides Sub Convert(ByRef b As Byte())
            Dim randomByte As Byte() = GetRandomBytes(RANDOM_HEADER_BYTE)
            ' Three random bytes are prepended, and the whole buffer is reversed when the XOR of
            ' its first and last bytes is odd.
            b = CombineBytes(randomByte, b)

            ConditionalReverse(b, AddressOf AllDataReverseCondition)
        End Sub

        Friend Overrides Sub Invert(ByRef b As Byte())
            ConditionalReverse(b, AddressOf AllDataReverseCondition)

            ' Once the reversal is undone, dropping the first three bytes restores the input.
            b = SubBytes(b, RANDOM_HEADER_BYTE, b.Length - RANDOM_HEADER_BYTE)
        End Sub

        Private Function AllDataReverseCondition(b As Byte()) As Boolean
            Return CType(b(0) Xor b(b.Length - 1), Integer) Mod DEVIDEDBY = REMAINDER
        End Function
    End Class

    Private Shared encConverter() As CryptoConverter

    Shared Sub New()
        ' The array order is the encryption order, Converter1, then 2, then 3, and Decrypt walks
        ' it backwards.
        encConverter = New CryptoConverter() {New Converter1(), New Converter2(), New Converter3()}
    End Sub

    Friend Shared Function Encrypt(str As String) As Byte()
        ' Example: "ABC" with a one-digit major version is 4 bytes. Converter1 makes 1 + 16 + 16 =
        ' 33, Converter2 makes 33 + 2 + 16 = 51, and Converter3 makes 54.
        Dim strByte As Byte() = _encoding.GetBytes(str & MajorVersion.ToString())
        For i As Integer = 0 To encConverter.Length - 1
            encConverter(i).Convert(strByte)
        Next

        Return strByte
    End Function

    Friend Shared Function GetEncryptString(str As String) As String
        ' BitConverter gives uppercase hex pairs joined by hyphens; removing them leaves two
        ' characters per byte, 108 for the 54-byte example.
        Return BitConverter.ToString(Encrypt(str)).Replace("-", String.Empty)
    End Function

    Friend Shared Function Decrypt(data() As Byte) As String
        For i As Integer = encConverter.Length - 1 To 0 Step -1
            encConverter(i).Invert(data)
        Next

        Dim hash = _encoding.GetString(data)
        ' A missing version suffix throws ArgumentException; otherwise the suffix is cut off,
        ' giving the original string.
        If hash.EndsWith(MajorVersion.ToString()) Then
            Return hash.Substring(0, hash.Length - MajorVersion.ToString.Length)
        Else
            Throw New ArgumentException(HASH_INCONSISTENCY_EXCEPTION_MESSAGE)
        End If
    End Function

    Friend Shared Function DecryptString(cryptoStr As String) As String
        Return Decrypt(StringToByte(cryptoStr))
    End Function

    Private Shared Function StringToByte(str As String) As Byte()
        Try
            Dim sheet = str.Replace("-", String.Empty)
            ' Hyphens in the input are optional, and an odd count of remaining characters cannot
            ' form whole bytes.
            If sheet.Length Mod 2 <> 0 Then
                Throw New ArgumentException(HASH_INCONSISTENCY_EXCEPTION_MESSAGE)
            End If

            ''暗号データは16進数2文字からbyte型なので"-"をつける
            Dim sbStr As StringBuilder = New StringBuilder(sheet)
            Dim idx As Integer = 0
            ' Hyphens are inserted from the end back to index 2. Example: "ABCDEF" gets one at 4,
            ' then at 2, becoming "AB-CD-EF".
            For idx = sheet.Length - 2 To 2 Step -2
                sbStr.Insert(idx, "-", 1)
            Next idx

            str = sbStr.ToString()

            Dim strAry As String() = str.Split(New Char() {"-"c})
            Dim ret(strAry.Length - 1) As Byte
            For i As Integer = 0 To strAry.Length - 1
                ret(i) = Convert.ToByte(strAry(i), 16)
            Next

            Return ret
        Catch
            Throw New ArgumentException(HASH_INCONSISTENCY_EXCEPTION_MESSAGE)
        End Try
    End Function
End Class
