' One short test for each thing the program does, through its forms as the program joins them, then the
' error paths that decryption rests on. The controls are found by name, as a user finds them by label.
Public Class FormTests

    ''' <summary>
    ''' Reads the Text of a direct child control of the form, found by its Name; a name that is not
    ''' there gives Nothing, so the read fails with an exception rather than giving an empty string.
    ''' </summary>
    Private Shared Function Field(ByVal form As Form, ByVal name As String) As String
        Return form.Controls(name).Text
    End Function

    ''' <summary>
    ''' Sets Text as a program would, with no key events, so any handler on TextChanged still runs
    ''' but key handlers do not.
    ''' </summary>
    Private Shared Sub Type(ByVal form As Form, ByVal name As String, ByVal text As String)
        form.Controls(name).Text = text
    End Sub

    ''' <summary>The Encrypt window, shown, with a password and a plaintext typed in and Encrypt clicked.</summary>
    Private Shared Function Encrypted(ByVal plaintext As String) As frmEncrypt
        ' Shown before anything is typed, so whatever the form sets up when it loads (such as the
        ' count of 2048 that the start test checks) cannot overwrite the typed values; the count
        ' is left at that default.
        Dim form As New frmEncrypt()
        form.Show()
        Type(form, "txtPassword", "correct horse")
        Type(form, "txtPlain", plaintext)
        Click(form, "cmdEncrypt")
        Return form
    End Function

    ''' <summary>The Decryption window that Decrypt >> opened last.</summary>
    Private Shared Function HandedOver(ByVal form As frmEncrypt) As frmDecrypt
        Click(form, "cmdDecrypt")
        ' OpenForms lists forms in the order they opened, so Last picks the window this click just
        ' opened, even if an earlier one is still open.
        Return Application.OpenForms.OfType(Of frmDecrypt)().Last()
    End Function

    ''' <summary>
    ''' Clicks a button. A modal message box that the click shows is closed, so that no test hangs on
    ''' it, and its title is returned; Nothing where no box was shown.
    ''' </summary>
    Private Shared Function Click(ByVal form As Form, ByVal name As String) As String
        Dim seen As String = Nothing
        ' A Windows Forms timer ticks only while a message loop runs on this thread; a modal box
        ' runs its own loop while PerformClick waits on it, so the tick can find and close the box
        ' from inside the click.
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If box Is Nothing Then Return
                                   ' Stopped before the box closes, so a later tick cannot close
                                   ' some other modal form.
                                   timer.Stop()
                                   seen = box.Text
                                   box.Close()
                               End Sub
        timer.Start()
        ' PerformClick raises Click only for a button that is visible and enabled.
        CType(form.Controls(name), Button).PerformClick()
        ' Once the click has returned, no tick can run any more, so seen stays Nothing when the
        ' click showed no box.
        timer.Dispose()
        Return seen
    End Function

    <Fact>
    Public Sub Start_ShowsShortEncryptWindowWithVersionAndCount()
        Dim form As New frmEncrypt()
        form.Show()
        Assert.Equal("Encryption with a password: AES128-CBC", form.Text)
        ' 220 is the short height, with the workings hidden; the tests also expect it after Hide.
        Assert.Equal(220, form.Height)
        Assert.Equal("v" & CryptoSysAPI.General.Version(), Field(form, "lblVersion"))
        Assert.Equal("2048", Field(form, "txtCount"))
        form.Close()
    End Sub

    <Fact>
    Public Sub Encrypt_GivesNewSaltAndCiphertextOnEveryClick()
        Dim form As frmEncrypt = Encrypted("attack at dawn")
        Dim salt As String = Field(form, "txtSalt")
        Dim cipher As String = Field(form, "txtCipher")
        ' 32 hex digits is a 16-byte salt; the ciphertext must be whole 16-byte blocks.
        Assert.Matches("^[0-9A-F]{32}$", salt)
        Assert.Matches("^([0-9A-F]{32})+$", cipher)
        ' A second click draws a new random salt, and because the salt also serves as IV, the same
        ' plaintext and password give a different ciphertext.
        Click(form, "cmdEncrypt")
        Assert.NotEqual(salt, Field(form, "txtSalt"))
        Assert.NotEqual(cipher, Field(form, "txtCipher"))
        form.Close()
    End Sub

    <Fact>
    Public Sub EncryptionWorkings_ShowInputsKeyAndTheSameCiphertext()
        Dim form As frmEncrypt = Encrypted("attack at dawn")
        Click(form, "cmdShowDetails")
        Assert.Equal(544, form.Height)
        Assert.Equal("correct horse", Field(form, "txtPasswordClear"))
        Assert.Equal("2048", Field(form, "txtCountCopy"))
        Assert.Equal(Field(form, "txtSalt"), Field(form, "txtSaltCopy"))
        ' The IV shown is the salt itself, so no separate IV has to be kept with the ciphertext.
        Assert.Equal(Field(form, "txtSalt"), Field(form, "txtIV"))
        Assert.Matches("^[0-9A-F]{32}$", Field(form, "txtKeyResult"))
        Assert.Equal(Field(form, "txtKeyResult"), Field(form, "txtKeyEncrypt"))
        Assert.Equal("61747461636B206174206461776E", Field(form, "txtPlainHex"))
        ' "attack at dawn" is 14 bytes, so padding adds 16 - 14 = 2 bytes, each holding 02, to
        ' fill one block.
        Assert.Equal("61747461636B206174206461776E0202", Field(form, "txtPaddedInput"))
        Assert.Equal(Field(form, "txtCipher"), Field(form, "txtCipherResult"))
        Click(form, "cmdHideDetails")
        Assert.Equal(220, form.Height)
        ' A count left empty: no key and no ciphertext, from either button.
        Type(form, "txtCount", "")
        ' With the count empty, no key is derived, so neither Encrypt nor the workings show a key
        ' or a ciphertext.
        Click(form, "cmdEncrypt")
        Assert.Equal("", Field(form, "txtCipher"))
        Click(form, "cmdShowDetails")
        Assert.Equal("", Field(form, "txtKeyResult"))
        Assert.Equal("", Field(form, "txtCipherResult"))
        form.Close()
    End Sub

    <Fact>
    Public Sub HandOverAndDecrypt_GiveBackThePlaintext()
        ' Non-ASCII letters and symbols check that the text goes to UTF-8 bytes and comes back
        ' intact through hex, key derivation and both ciphers.
        Dim form As frmEncrypt = Encrypted("Grüße, ½ € — ok")
        Dim decryption As frmDecrypt = HandedOver(form)
        Assert.Equal("Decryption", decryption.Text)
        ' These four values are all that decryption needs; the key is derived again from the
        ' password, salt and count.
        For Each name As String In {"txtCipher", "txtSalt", "txtCount", "txtPassword"}
            Assert.Equal(Field(form, name), Field(decryption, name))
        Next
        Click(decryption, "cmdDecrypt")
        Assert.Equal("Grüße, ½ € — ok", Field(decryption, "txtPlain"))
        decryption.Close()
        form.Close()
    End Sub

    <Fact>
    Public Sub DecryptionWorkings_ShowKeyPaddingAndPlaintext()
        Dim form As frmEncrypt = Encrypted("attack at dawn")
        Click(form, "cmdShowDetails")
        Dim decryption As frmDecrypt = HandedOver(form)
        Click(decryption, "cmdShowDetails")
        Assert.Equal(576, decryption.Height)
        Assert.Equal("correct horse", Field(decryption, "txtPasswordClear"))
        Assert.Equal("2048", Field(decryption, "txtCountCopy"))
        Assert.Equal(Field(form, "txtSalt"), Field(decryption, "txtSaltCopy"))
        Assert.Equal(Field(form, "txtSalt"), Field(decryption, "txtIV"))
        Assert.Equal(Field(form, "txtCipher"), Field(decryption, "txtCipherHex"))
        Assert.Equal(Field(form, "txtKeyResult"), Field(decryption, "txtKeyResult"))
        Assert.Equal(Field(form, "txtKeyResult"), Field(decryption, "txtKeyEncrypt"))
        ' Decryption gives back the padded block exactly as it went into encryption; the unpadded
        ' hex then equals the plaintext's hex.
        Assert.Equal(Field(form, "txtPaddedInput"), Field(decryption, "txtPlainResult"))
        Assert.Equal(Field(form, "txtPlainHex"), Field(decryption, "txtPlainUnpadded"))
        Assert.Equal("attack at dawn", Field(decryption, "txtPlainFinal"))
        Assert.Equal("OK", Field(decryption, "txtStatus"))
        Click(decryption, "cmdHideDetails")
        Assert.Equal(220, decryption.Height)
        decryption.Close()
        form.Close()
    End Sub

    <Fact>
    Public Sub Close_ClosesDecryptionWindowAndEncryptWindowEndsTheProgram()
        ' Runs the program's own Main on another thread with its own message loop; the timer's
        ' single tick fires only once that loop runs, and closing the encrypt window ends the loop
        ' and the thread.
        Dim ended As New Threading.Thread(
            Sub()
                ' The program's own start, made by the compiler from the startup form.
                Dim timer As New Timer() With {.Interval = 100}
                AddHandler timer.Tick, Sub()
                                           timer.Stop()
                                           Dim form As frmEncrypt = Application.OpenForms.OfType(Of frmEncrypt)().Single()
                                           Dim decryption As frmDecrypt = HandedOver(form)
                                           Click(decryption, "cmdClose")
                                           Assert.True(decryption.IsDisposed)
                                           Assert.False(form.IsDisposed)
                                           Click(form, "cmdClose")
                                       End Sub
                timer.Start()
                ' Main blocks here until the last window closes.
                GetType(frmEncrypt).GetMethod("Main").Invoke(Nothing, Nothing)
            End Sub) With {.IsBackground = True}
        ended.Start()
        ' Join waits at most 30 seconds; the thread is a background thread, so a window that never
        ' closes cannot keep the test process alive.
        Assert.True(ended.Join(30000), "the program did not end")
    End Sub

    <Fact>
    Public Sub DecryptionErrors_WrongPasswordBrokenBlocksAndCount()
        ' "attack at dawn" under password "correct horse", this salt and count 2048, encrypted outside the project.
        Dim decryption As New frmDecrypt()
        decryption.Show()
        Type(decryption, "txtCipher", "1EB02FA68D470D3193D6619E2886B775")
        ' The salt also serves as IV, so both come from this one value.
        Type(decryption, "txtSalt", "000102030405060708090A0B0C0D0E0F")
        Type(decryption, "txtCount", "2048")
        Type(decryption, "txtPassword", "correct horse")
        Click(decryption, "cmdDecrypt")
        Assert.Equal("attack at dawn", Field(decryption, "txtPlain"))
        ' A wrong password: the padding comes out wrong.
        Type(decryption, "txtPassword", "wrong horse")
        ' A non-Nothing title means the click showed a message box about the error.
        Assert.NotNull(Click(decryption, "cmdDecrypt"))
        Assert.Equal("<Decryption error>", Field(decryption, "txtPlain"))
        Click(decryption, "cmdShowDetails")
        Assert.Equal("Decryption error", Field(decryption, "txtStatus"))
        Assert.Equal("", Field(decryption, "txtPlainFinal"))
        ' The right password, but a ciphertext that is not whole 16-byte blocks.
        Type(decryption, "txtPassword", "correct horse")
        ' 30 hex digits is 15 bytes, not a whole block, so the cipher step gives nothing at all.
        Type(decryption, "txtCipher", "1EB02FA68D470D3193D6619E2886B7")
        Assert.NotNull(Click(decryption, "cmdDecrypt"))
        Assert.Equal("<Decryption error>", Field(decryption, "txtPlain"))
        Click(decryption, "cmdShowDetails")
        Assert.Equal("Decryption error", Field(decryption, "txtStatus"))
        ' The raw decrypted block is empty here, unlike the wrong password case, where decryption
        ' runs and only the padding check fails.
        Assert.Equal("", Field(decryption, "txtPlainResult"))
        ' Whole blocks again, but a count that is not a number.
        Type(decryption, "txtCipher", "1EB02FA68D470D3193D6619E2886B775")
        ' A count that does not parse stops the key from being derived, so the error shows up
        ' before any cipher step.
        Type(decryption, "txtCount", "abc")
        Assert.NotNull(Click(decryption, "cmdDecrypt"))
        Assert.Equal("<Decryption error>", Field(decryption, "txtPlain"))
        Click(decryption, "cmdShowDetails")
        Assert.Equal("Decryption error", Field(decryption, "txtStatus"))
        Assert.Equal("", Field(decryption, "txtKeyResult"))
        decryption.Close()
    End Sub

    <Fact>
    Public Sub DecryptionWorkings_KeyIsPbkdf2KnownAnswer()
        Dim decryption As New frmDecrypt()
        decryption.Show()
        Type(decryption, "txtPassword", "password")
        Type(decryption, "txtSalt", "73616C74")
        ' With a count of 1 only the first HMAC result makes up the block, and a 16-byte key takes
        ' the first 16 of its 20 bytes.
        Type(decryption, "txtCount", "1")
        Click(decryption, "cmdShowDetails")
        ' A fixed known answer, so this checks the derivation itself rather than matching the
        ' encrypt window against the decrypt window.
        Assert.Equal("0C60C80F961F0E71F3A9B524AF601206", Field(decryption, "txtKeyResult"))
        decryption.Close()
    End Sub

End Class
