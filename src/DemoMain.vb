Module DemoMain

#Region "Methods"

    Public Function GenerateNonceHex() As String
        ''Generate 128-bit (16-byte) nonce (number used once)
        Return CryptoSysAPI.Rng.NonceHex(16)
    End Function
    ''' <summary>
    ''' Decryption needs the same password, salt hex and count.
    ''' </summary>
    Public Function EncryptWithPassword(ByVal strPassword As String, _
            ByVal strSaltHex As String, ByVal nCount As Integer, _
            ByVal strPlain As String) As String
        'Derive 128-bit key using PBKDF2 (same 128-bit salt is used as IV)
        Dim strKeyHex As String = CryptoSysAPI.Pbe.Kdf2(16, strPassword, strSaltHex, nCount)
        'Convert plaintext string to hex, pad hex and then encrypt with CBC mode
        Dim strPlainHex As String = CryptoSysAPI.Cnv.ToHex(strPlain)
        ' Padding always adds 1 to 16 bytes, so the hex fills whole 16-byte blocks and the Unpad
        ' in DecryptWithPassword can strip it.
        strPlainHex = CryptoSysAPI.Aes128.Pad(strPlainHex)
        'Return hex ciphertext
        Return CryptoSysAPI.Aes128.Encrypt(strPlainHex, strKeyHex, CryptoSysAPI.Mode.CBC, strSaltHex)
    End Function
    Public Function DecryptWithPassword(ByVal strPassword As String, _
            ByVal strSaltHex As String, ByVal nCount As Integer, _
            ByVal strCipherHex As String) As String
        'Derive 128-bit key using PBKDF2 (same 128-bit salt is used as IV)
        Dim strKeyHex As String = CryptoSysAPI.Pbe.Kdf2(16, strPassword, strSaltHex, nCount)
        'Decrypt ciphertext with CBC mode, unpad, convert to string and check
        Dim strPlainHex As String = CryptoSysAPI.Aes128.Decrypt(strCipherHex, strKeyHex, CryptoSysAPI.Mode.CBC, strSaltHex)
        ' An empty result marks a failed decryption; the ciphertext is returned unchanged.
        If (strPlainHex.Length = 0) Then     'length check
            Return strCipherHex              'incorrect ciphertext length
        End If
        Dim strPlainHexUnpad As String = CryptoSysAPI.Aes128.Unpad(strPlainHex)
        ' Equal lengths mean no padding was removed, as after decrypting with a wrong password,
        ' salt or count.
        If (strPlainHexUnpad.Length = strPlainHex.Length) Then
            Return strCipherHex              'padding missing or wrong
        End If
        Return CryptoSysAPI.Cnv.StringFromHex(strPlainHexUnpad)
    End Function

#End Region

End Module
