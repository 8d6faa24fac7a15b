Partial Class frmEncrypt
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents txtPassword As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtSalt As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents txtPlain As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents cmdEncrypt As System.Windows.Forms.Button
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents txtCipher As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents txtCount As System.Windows.Forms.TextBox
	Friend WithEvents txtPasswordClear As System.Windows.Forms.TextBox
	Friend WithEvents txtSaltCopy As System.Windows.Forms.TextBox
	Friend WithEvents txtCountCopy As System.Windows.Forms.TextBox
	Friend WithEvents txtKeyResult As System.Windows.Forms.TextBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents txtIV As System.Windows.Forms.TextBox
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents txtKeyEncrypt As System.Windows.Forms.TextBox
	Friend WithEvents txtPaddedInput As System.Windows.Forms.TextBox
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents txtPlainHex As System.Windows.Forms.TextBox
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents txtCipherResult As System.Windows.Forms.TextBox
	Friend WithEvents cmdShowDetails As System.Windows.Forms.Button
	Friend WithEvents cmdHideDetails As System.Windows.Forms.Button
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents cmdDecrypt As System.Windows.Forms.Button
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
#End Region
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEncrypt))
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSalt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPlain = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmdEncrypt = New System.Windows.Forms.Button
        Me.txtCipher = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPasswordClear = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSaltCopy = New System.Windows.Forms.TextBox
        Me.txtCountCopy = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtKeyResult = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtCount = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtIV = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtKeyEncrypt = New System.Windows.Forms.TextBox
        Me.txtPaddedInput = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtPlainHex = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtCipherResult = New System.Windows.Forms.TextBox
        Me.cmdShowDetails = New System.Windows.Forms.Button
        Me.cmdHideDetails = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdDecrypt = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(112, 32)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(320, 20)
        Me.txtPassword.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pass&word:"
        '
        'txtSalt
        '
        Me.txtSalt.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSalt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSalt.Location = New System.Drawing.Point(112, 96)
        Me.txtSalt.Name = "txtSalt"
        Me.txtSalt.Size = New System.Drawing.Size(368, 20)
        Me.txtSalt.TabIndex = 2
        Me.txtSalt.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "&Salt/IV (hex):"
        '
        'txtPlain
        '
        Me.txtPlain.Location = New System.Drawing.Point(112, 64)
        Me.txtPlain.Name = "txtPlain"
        Me.txtPlain.Size = New System.Drawing.Size(448, 20)
        Me.txtPlain.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "&Plaintext:"
        '
        'cmdEncrypt
        '
        Me.cmdEncrypt.Location = New System.Drawing.Point(112, 128)
        Me.cmdEncrypt.Name = "cmdEncrypt"
        Me.cmdEncrypt.Size = New System.Drawing.Size(96, 32)
        Me.cmdEncrypt.TabIndex = 6
        Me.cmdEncrypt.Text = "&Encrypt"
        '
        'txtCipher
        '
        Me.txtCipher.Location = New System.Drawing.Point(112, 168)
        Me.txtCipher.Name = "txtCipher"
        Me.txtCipher.Size = New System.Drawing.Size(448, 20)
        Me.txtCipher.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "&Ciphertext (hex):"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(496, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "(Automatic)"
        '
        'txtPasswordClear
        '
        Me.txtPasswordClear.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPasswordClear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPasswordClear.Location = New System.Drawing.Point(112, 256)
        Me.txtPasswordClear.Name = "txtPasswordClear"
        Me.txtPasswordClear.Size = New System.Drawing.Size(448, 20)
        Me.txtPasswordClear.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Password (clear):"
        '
        'txtSaltCopy
        '
        Me.txtSaltCopy.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSaltCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSaltCopy.Location = New System.Drawing.Point(112, 280)
        Me.txtSaltCopy.Name = "txtSaltCopy"
        Me.txtSaltCopy.Size = New System.Drawing.Size(448, 20)
        Me.txtSaltCopy.TabIndex = 12
        '
        'txtCountCopy
        '
        Me.txtCountCopy.BackColor = System.Drawing.SystemColors.Menu
        Me.txtCountCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountCopy.Location = New System.Drawing.Point(112, 304)
        Me.txtCountCopy.Name = "txtCountCopy"
        Me.txtCountCopy.Size = New System.Drawing.Size(88, 20)
        Me.txtCountCopy.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "+ Salt:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "+ Iteration count:"
        '
        'txtKeyResult
        '
        Me.txtKeyResult.BackColor = System.Drawing.SystemColors.Menu
        Me.txtKeyResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKeyResult.Location = New System.Drawing.Point(112, 328)
        Me.txtKeyResult.Name = "txtKeyResult"
        Me.txtKeyResult.Size = New System.Drawing.Size(448, 20)
        Me.txtKeyResult.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "= Key:"
        '
        'txtCount
        '
        Me.txtCount.Location = New System.Drawing.Point(504, 32)
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Size = New System.Drawing.Size(56, 20)
        Me.txtCount.TabIndex = 18
        Me.txtCount.Text = "2048"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(456, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Count:"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 16)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Key = KDF2(Password, salt, iteration count)"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(552, 3)
        Me.Label12.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Workings:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(72, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 16)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "Keep these secret!"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 368)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(416, 16)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "Ciphertext = Encrypt(Padded Plaintext, Key, IV)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 464)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "+ IV"
        '
        'txtIV
        '
        Me.txtIV.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIV.Location = New System.Drawing.Point(112, 464)
        Me.txtIV.Name = "txtIV"
        Me.txtIV.Size = New System.Drawing.Size(448, 20)
        Me.txtIV.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 440)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "+ Key"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 416)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 16)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "-> Padded input:"
        '
        'txtKeyEncrypt
        '
        Me.txtKeyEncrypt.BackColor = System.Drawing.SystemColors.Menu
        Me.txtKeyEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKeyEncrypt.Location = New System.Drawing.Point(112, 440)
        Me.txtKeyEncrypt.Name = "txtKeyEncrypt"
        Me.txtKeyEncrypt.Size = New System.Drawing.Size(448, 20)
        Me.txtKeyEncrypt.TabIndex = 27
        '
        'txtPaddedInput
        '
        Me.txtPaddedInput.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPaddedInput.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPaddedInput.Location = New System.Drawing.Point(112, 416)
        Me.txtPaddedInput.Name = "txtPaddedInput"
        Me.txtPaddedInput.Size = New System.Drawing.Size(448, 20)
        Me.txtPaddedInput.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 392)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 16)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "Plaintext (hex):"
        '
        'txtPlainHex
        '
        Me.txtPlainHex.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPlainHex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlainHex.Location = New System.Drawing.Point(112, 392)
        Me.txtPlainHex.Name = "txtPlainHex"
        Me.txtPlainHex.Size = New System.Drawing.Size(448, 20)
        Me.txtPlainHex.TabIndex = 24
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 488)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 16)
        Me.Label20.TabIndex = 34
        Me.Label20.Text = "= Ciphertext:"
        '
        'txtCipherResult
        '
        Me.txtCipherResult.BackColor = System.Drawing.SystemColors.Menu
        Me.txtCipherResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCipherResult.Location = New System.Drawing.Point(112, 488)
        Me.txtCipherResult.Name = "txtCipherResult"
        Me.txtCipherResult.Size = New System.Drawing.Size(448, 20)
        Me.txtCipherResult.TabIndex = 33
        '
        'cmdShowDetails
        '
        Me.cmdShowDetails.Location = New System.Drawing.Point(224, 128)
        Me.cmdShowDetails.Name = "cmdShowDetails"
        Me.cmdShowDetails.Size = New System.Drawing.Size(96, 32)
        Me.cmdShowDetails.TabIndex = 35
        Me.cmdShowDetails.Text = "Show Details..."
        '
        'cmdHideDetails
        '
        Me.cmdHideDetails.Location = New System.Drawing.Point(440, 208)
        Me.cmdHideDetails.Name = "cmdHideDetails"
        Me.cmdHideDetails.Size = New System.Drawing.Size(112, 32)
        Me.cmdHideDetails.TabIndex = 36
        Me.cmdHideDetails.Text = "Hide Details..."
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(72, 16)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "User Input:"
        '
        'cmdDecrypt
        '
        Me.cmdDecrypt.Location = New System.Drawing.Point(336, 128)
        Me.cmdDecrypt.Name = "cmdDecrypt"
        Me.cmdDecrypt.Size = New System.Drawing.Size(96, 32)
        Me.cmdDecrypt.TabIndex = 38
        Me.cmdDecrypt.Text = "&Decrypt >>"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 79
        Me.Label22.Text = "Output:"
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(496, 8)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(64, 16)
        Me.lblVersion.TabIndex = 85
        Me.lblVersion.Text = "v"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label23.Location = New System.Drawing.Point(168, 8)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(320, 16)
        Me.Label23.TabIndex = 86
        Me.Label23.Text = "[Copyright (c) 2007-9 Contoso Crypto Co]"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(448, 128)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(96, 32)
        Me.cmdClose.TabIndex = 87
        Me.cmdClose.Text = "Close"
        '
        'frmEncrypt
        '
        Me.AcceptButton = Me.cmdEncrypt
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 517)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cmdDecrypt)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdHideDetails)
        Me.Controls.Add(Me.cmdShowDetails)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtCipherResult)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtIV)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtKeyEncrypt)
        Me.Controls.Add(Me.txtPaddedInput)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtPlainHex)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtCount)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtKeyResult)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCountCopy)
        Me.Controls.Add(Me.txtSaltCopy)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPasswordClear)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCipher)
        Me.Controls.Add(Me.cmdEncrypt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPlain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSalt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPassword)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmEncrypt"
        Me.Text = "Encryption with a password: AES128-CBC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
