Public Class frmDecrypt

    ''' <summary>
    ''' This height hides the workings, which start at y=200.
    ''' </summary>
    Private Const SHORTHEIGHT As Integer = 220
    Private Const LONGHEIGHT As Integer = 576

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        StartUp()
    End Sub

    Private Sub cmdDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecrypt.Click
        Dim strCipher As String
        Dim strPlain As String

        strCipher = txtCipher.Text
        ' A count that is empty or not a number becomes 0, which the key derivation refuses.
        strPlain = DemoMain.DecryptWithPassword(txtPassword.Text, txtSalt.Text, If(IsNumeric(txtCount.Text), CInt(txtCount.Text), 0), strCipher)

        ' A result equal to the ciphertext input is treated as failure.
        If strPlain = strCipher Then
            MsgBox("Decryption error")
            txtPlain.Text = "<Decryption error>"
        Else
            txtPlain.Text = strPlain
        End If

    End Sub

    Private Sub cmdShowDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowDetails.Click
        Dim strPassword As String
        Dim strSalt As String
        Dim strCipher As String
        Dim nCount As Integer
        Dim strKey As String
        Dim strPlain As String
        Dim strPlainUnpadded As String

        Me.Height = LONGHEIGHT

        strPassword = txtPassword.Text
        ' A count that is empty or not a number becomes 0, which the key derivation refuses.
        nCount = If(IsNumeric(txtCount.Text), CInt(txtCount.Text), 0)
        strSalt = txtSalt.Text
        strCipher = txtCipher.Text

        ' Show copy input values
        txtPasswordClear.Text = strPassword
        txtCountCopy.Text = CStr(nCount)
        txtSaltCopy.Text = strSalt
        ' The salt also serves as the CBC IV, so the same hex value feeds both the key derivation
        ' and the decryption.
        txtIV.Text = strSalt
        txtCipherHex.Text = strCipher
        ' Clear the later outputs so a failed run shows no results from an earlier one.
        txtPlainResult.Text = ""
        txtPlainUnpadded.Text = ""
        txtPlainFinal.Text = ""
        ' The status is preset to the error text, so any early exit leaves it showing failure.
        txtStatus.Text = "Decryption error"

        ' Derive key
        strKey = CryptoSysAPI.Pbe.Kdf2(16, strPassword, strSalt, nCount)
        ' Kdf2 was asked for 16 bytes, the key size for AES-128.
        txtKeyResult.Text = strKey
        txtKeyEncrypt.Text = strKey

        ' Decrypt ciphertext with AES-128 in CBC mode
        strPlain = CryptoSysAPI.Aes128.Decrypt(strCipher, strKey, CryptoSysAPI.Mode.CBC, strSalt)
        txtPlainResult.Text = strPlain
        If strPlain.Length = 0 Then
            txtStatus.Text = "Decryption error"
            Exit Sub
        End If

        ' Unpad plaintext
        strPlainUnpadded = CryptoSysAPI.Aes128.Unpad(strPlain)
        txtPlainUnpadded.Text = strPlainUnpadded
        ' An unpad that removes nothing is taken as bad padding.
        If strPlainUnpadded.Length = strPlain.Length Then
            txtStatus.Text = "Decryption error"
            Exit Sub
        End If

        ' Decode from hexadecimal
        strPlain = CryptoSysAPI.Cnv.StringFromHex(strPlainUnpadded)
        txtPlainFinal.Text = strPlain

        ' Show status
        txtStatus.Text = "OK"

    End Sub

    Private Sub StartUp()
        ' Show version number
        lblVersion.Text = "v" & CryptoSysAPI.General.Version()

        ' Reduce size of window to reduce clutter
        Me.Height = SHORTHEIGHT
    End Sub

    Private Sub cmdHideDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHideDetails.Click
        Me.Height = SHORTHEIGHT
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
