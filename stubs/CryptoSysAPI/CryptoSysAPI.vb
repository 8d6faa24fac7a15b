' Stand-in for the outside cryptography library (namespace CryptoSysAPI), a commercial library over
' a Windows DLL that cannot be had here. It holds only the members that the program calls and does
' the real work through System.Security.Cryptography. Values go in and out as hex strings; on input
' that it cannot use, each function returns an empty string and throws nothing.

Public Enum Mode
    CBC
End Enum

Public Class General
    ''' <summary>The stand-in's version number.</summary>
    Public Shared Function Version() As String
        Return GetType(General).Assembly.GetName().Version.ToString(3)
    End Function
End Class

Public Class Cnv
    ''' <summary>The hex of the text's UTF-8 bytes.</summary>
    Public Shared Function ToHex(ByVal text As String) As String
        Return HexOf(Encoding.UTF8.GetBytes(text))
    End Function

    ''' <summary>The UTF-8 text whose bytes the hex holds; empty for bad hex.</summary>
    Public Shared Function StringFromHex(ByVal hex As String) As String
        Dim data As Byte() = BytesOf(hex)
        If data Is Nothing Then Return ""
        Return Encoding.UTF8.GetString(data)
    End Function

    Friend Shared Function HexOf(ByVal data As Byte()) As String
        Return BitConverter.ToString(data).Replace("-", "")
    End Function

    ''' <summary>The bytes of a hex string, either case; Nothing where it is not hex.</summary>
    Friend Shared Function BytesOf(ByVal hex As String) As Byte()
        If hex Is Nothing OrElse hex.Length Mod 2 <> 0 Then Return Nothing
        Dim data(hex.Length \ 2 - 1) As Byte
        For i As Integer = 0 To data.Length - 1
            If Not Byte.TryParse(hex.Substring(2 * i, 2), Globalization.NumberStyles.AllowHexSpecifier, Nothing, data(i)) Then Return Nothing
        Next
        Return data
    End Function
End Class

Public Class Rng
    ''' <summary>n bytes from a cryptographic random number generator, as hex.</summary>
    Public Shared Function NonceHex(ByVal n As Integer) As String
        If n < 0 Then Return ""
        Dim data(n - 1) As Byte
        Using generator As New RNGCryptoServiceProvider()
            generator.GetBytes(data)
        End Using
        Return Cnv.HexOf(data)
    End Function
End Class

Public Class Pbe
    ''' <summary>
    ''' PBKDF2 with HMAC-SHA-1 (RFC 2898) over the password's UTF-8 bytes: dkLen bytes as hex.
    ''' Computed over HMACSHA1 directly, as Rfc2898DeriveBytes refuses salts under 8 bytes.
    ''' </summary>
    Public Shared Function Kdf2(ByVal dkLen As Integer, ByVal password As String, ByVal saltHex As String, ByVal count As Integer) As String
        Dim salt As Byte() = Cnv.BytesOf(saltHex)
        If salt Is Nothing OrElse dkLen <= 0 OrElse count <= 0 Then Return ""
        Dim key(dkLen - 1) As Byte
        Using hmac As New HMACSHA1(Encoding.UTF8.GetBytes(password))
            Dim blockIndex As Integer = 1
            For offset As Integer = 0 To dkLen - 1 Step 20
                ' U1 = HMAC(salt || INT(i)), Uj = HMAC(Uj-1); the block is U1 xor ... xor Ucount.
                Dim first(salt.Length + 3) As Byte
                salt.CopyTo(first, 0)
                first(salt.Length) = CByte((blockIndex >> 24) And &HFF)
                first(salt.Length + 1) = CByte((blockIndex >> 16) And &HFF)
                first(salt.Length + 2) = CByte((blockIndex >> 8) And &HFF)
                first(salt.Length + 3) = CByte(blockIndex And &HFF)
                Dim u As Byte() = hmac.ComputeHash(first)
                Dim block As Byte() = CType(u.Clone(), Byte())
                For j As Integer = 2 To count
                    u = hmac.ComputeHash(u)
                    For k As Integer = 0 To block.Length - 1
                        block(k) = block(k) Xor u(k)
                    Next
                Next
                Array.Copy(block, 0, key, offset, Math.Min(block.Length, dkLen - offset))
                blockIndex += 1
            Next
        End Using
        Return Cnv.HexOf(key)
    End Function
End Class

Public Class Aes128
    Private Const BLOCKSIZE As Integer = 16

    ''' <summary>Pads to whole 16-byte blocks, always adding 1 to 16 bytes that each hold the count.</summary>
    Public Shared Function Pad(ByVal hex As String) As String
        Dim data As Byte() = Cnv.BytesOf(hex)
        If data Is Nothing Then Return ""
        Dim n As Integer = BLOCKSIZE - data.Length Mod BLOCKSIZE
        Return Cnv.HexOf(data) & Cnv.HexOf(Enumerable.Repeat(CByte(n), n).ToArray())
    End Function

    ''' <summary>Removes the padding that Pad adds; where it is missing or wrong, returns the input unchanged.</summary>
    Public Shared Function Unpad(ByVal hex As String) As String
        Dim data As Byte() = Cnv.BytesOf(hex)
        If data Is Nothing OrElse data.Length = 0 OrElse data.Length Mod BLOCKSIZE <> 0 Then Return hex
        Dim n As Integer = data(data.Length - 1)
        If n < 1 OrElse n > BLOCKSIZE Then Return hex
        For i As Integer = data.Length - n To data.Length - 1
            If data(i) <> n Then Return hex
        Next
        Return Cnv.HexOf(data.Take(data.Length - n).ToArray())
    End Function

    ''' <summary>AES-128 encryption over whole blocks, with no padding of its own.</summary>
    Public Shared Function Encrypt(ByVal hex As String, ByVal keyHex As String, ByVal mode As Mode, ByVal ivHex As String) As String
        Return Cipher(True, hex, keyHex, mode, ivHex)
    End Function

    ''' <summary>AES-128 decryption over whole blocks, with no padding of its own.</summary>
    Public Shared Function Decrypt(ByVal hex As String, ByVal keyHex As String, ByVal mode As Mode, ByVal ivHex As String) As String
        Return Cipher(False, hex, keyHex, mode, ivHex)
    End Function

    Private Shared Function Cipher(ByVal forEncryption As Boolean, ByVal hex As String, ByVal keyHex As String, ByVal mode As Mode, ByVal ivHex As String) As String
        Dim data As Byte() = Cnv.BytesOf(hex)
        Dim key As Byte() = Cnv.BytesOf(keyHex)
        Dim iv As Byte() = Cnv.BytesOf(ivHex)
        If data Is Nothing OrElse key Is Nothing OrElse iv Is Nothing Then Return ""
        If data.Length = 0 OrElse data.Length Mod BLOCKSIZE <> 0 OrElse key.Length <> BLOCKSIZE OrElse iv.Length <> BLOCKSIZE Then Return ""
        Using algorithm As New AesManaged()
            ' CBC is the only mode that Mode holds.
            algorithm.Mode = CipherMode.CBC
            algorithm.Padding = PaddingMode.None
            Using transform As ICryptoTransform = If(forEncryption, algorithm.CreateEncryptor(key, iv), algorithm.CreateDecryptor(key, iv))
                Return Cnv.HexOf(transform.TransformFinalBlock(data, 0, data.Length))
            End Using
        End Using
    End Function
End Class
