Public Class frmEncrypt
    ''' <summary>
    ''' The short height cuts the form off just below the output line, hiding the workings panel;
    ''' the long height shows the whole form.
    ''' </summary>
    Private Const SHORTHEIGHT As Integer = 220
    Private Const LONGHEIGHT As Integer = 544

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		'Add any initialization after the InitializeComponent() call
		StartUp()
	End Sub

    Private Sub cmdEncrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEncrypt.Click
        ' A new salt is made on every Encrypt click and also serves as the CBC IV, so the same
        ' inputs give a different ciphertext each time.
        txtSalt.Text = GenerateNonceHex()
        ' A count that is empty or not a number becomes 0, which the key derivation refuses, so the
        ' ciphertext comes out empty.
        txtCipher.Text = EncryptWithPassword(txtPassword.Text, txtSalt.Text, If(IsNumeric(txtCount.Text), CInt(txtCount.Text), 0), txtPlain.Text)
    End Sub

    Private Sub cmdShowDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShowDetails.Click
        Me.Height = LONGHEIGHT
        Dim pw, salthex, plainhex, ciphertext, keyhex, paddedplaintext As String
        Dim count As Integer
        pw = txtPassword.Text            ' get password from screen field
        ' A count that is empty or not a number becomes 0, which the key derivation refuses.
        count = If(IsNumeric(txtCount.Text), CInt(txtCount.Text), 0)      ' get count (convert from string)
        salthex = txtSalt.Text           ' get salt from screen field
        plainhex = txtPlain.Text         ' get plaintext from screen field
        txtPasswordClear.Text = pw       ' write it back to screen...
        txtCountCopy.Text = count        '  as a copy to check
        txtSaltCopy.Text = salthex       '  also as a copy
        txtIV.Text = salthex             '  copy salt to IV field
        ' A 16-byte key suits AES-128 and comes back as 32 hex characters.
        keyhex = CryptoSysAPI.Pbe.Kdf2(16, pw, salthex, count)
        txtKeyResult.Text = keyhex       ' write key (hex) to screen
        txtKeyEncrypt.Text = keyhex      ' copy key (hex) to Encrypt field
        ' Pad and Encrypt take hex strings, so the text is converted first.
        plainhex = CryptoSysAPI.Cnv.ToHex(plainhex)     ' convert to hex...
        txtPlainHex.Text = plainhex      '  write it back to screen
        paddedplaintext = CryptoSysAPI.Aes128.Pad(plainhex) ' pad plaintext
        txtPaddedInput.Text = paddedplaintext    ' write padded plaintext (hex)...
        ' This reuses the salt from the last Encrypt click, so it matches txtCipher only while the
        ' other inputs stay unchanged.
        ciphertext = CryptoSysAPI.Aes128.Encrypt(paddedplaintext, keyhex, CryptoSysAPI.Mode.CBC, salthex)
        txtCipherResult.Text = ciphertext           ' ...and ciphertext back to screen
    End Sub

    Private Sub StartUp()
        lblVersion.Text = "v" & CryptoSysAPI.General.Version()
        Me.Height = SHORTHEIGHT
    End Sub

    Private Sub cmdHideDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHideDetails.Click
        Me.Height = SHORTHEIGHT
    End Sub

    Private Sub cmdDecrypt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecrypt.Click
        Dim obj As New frmDecrypt
        obj.Show()

        ' Copy user input to Decrypt form and change default count
        obj.txtCipher.Text = Me.txtCipher.Text
        obj.txtSalt.Text = Me.txtSalt.Text
        obj.txtCount.Text = Me.txtCount.Text
        obj.txtPassword.Text = Me.txtPassword.Text
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
