Partial Class frmDecrypt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdHideDetails As System.Windows.Forms.Button
    Friend WithEvents cmdShowDetails As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtIV As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtKeyEncrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtCount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtKeyResult As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCountCopy As System.Windows.Forms.TextBox
    Friend WithEvents txtSaltCopy As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPasswordClear As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCipher As System.Windows.Forms.TextBox
    Friend WithEvents cmdDecrypt As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPlain As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSalt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents txtStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtPlainFinal As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtCipherHex As System.Windows.Forms.TextBox
    Friend WithEvents txtPlainUnpadded As System.Windows.Forms.TextBox
    Friend WithEvents txtPlainResult As System.Windows.Forms.TextBox
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDecrypt))
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmdHideDetails = New System.Windows.Forms.Button
        Me.cmdShowDetails = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtPlainResult = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtIV = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtKeyEncrypt = New System.Windows.Forms.TextBox
        Me.txtPlainUnpadded = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtCipherHex = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtCount = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtKeyResult = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCountCopy = New System.Windows.Forms.TextBox
        Me.txtSaltCopy = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPasswordClear = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtCipher = New System.Windows.Forms.TextBox
        Me.cmdDecrypt = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPlain = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSalt = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmdClose = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtPlainFinal = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtStatus = New System.Windows.Forms.TextBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(160, 16)
        Me.Label21.TabIndex = 76
        Me.Label21.Text = "Input received from sender:"
        '
        'cmdHideDetails
        '
        Me.cmdHideDetails.Location = New System.Drawing.Point(448, 208)
        Me.cmdHideDetails.Name = "cmdHideDetails"
        Me.cmdHideDetails.Size = New System.Drawing.Size(112, 32)
        Me.cmdHideDetails.TabIndex = 75
        Me.cmdHideDetails.Text = "Hide Details..."
        '
        'cmdShowDetails
        '
        Me.cmdShowDetails.Location = New System.Drawing.Point(224, 128)
        Me.cmdShowDetails.Name = "cmdShowDetails"
        Me.cmdShowDetails.Size = New System.Drawing.Size(96, 32)
        Me.cmdShowDetails.TabIndex = 74
        Me.cmdShowDetails.Text = "Show Details..."
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 448)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 16)
        Me.Label20.TabIndex = 73
        Me.Label20.Text = "= Padded Output:"
        '
        'txtPlainResult
        '
        Me.txtPlainResult.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPlainResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlainResult.Location = New System.Drawing.Point(112, 448)
        Me.txtPlainResult.Name = "txtPlainResult"
        Me.txtPlainResult.Size = New System.Drawing.Size(448, 20)
        Me.txtPlainResult.TabIndex = 72
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 352)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(416, 16)
        Me.Label15.TabIndex = 71
        Me.Label15.Text = "Plaintext = Unpad(Encrypt(Ciphertext, Key, IV))"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 424)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(96, 16)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "+ IV"
        '
        'txtIV
        '
        Me.txtIV.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIV.Location = New System.Drawing.Point(112, 424)
        Me.txtIV.Name = "txtIV"
        Me.txtIV.Size = New System.Drawing.Size(448, 20)
        Me.txtIV.TabIndex = 69
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(96, 16)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "+ Key"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 472)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 16)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "-> Unpadded:"
        '
        'txtKeyEncrypt
        '
        Me.txtKeyEncrypt.BackColor = System.Drawing.SystemColors.Menu
        Me.txtKeyEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKeyEncrypt.Location = New System.Drawing.Point(112, 400)
        Me.txtKeyEncrypt.Name = "txtKeyEncrypt"
        Me.txtKeyEncrypt.Size = New System.Drawing.Size(448, 20)
        Me.txtKeyEncrypt.TabIndex = 66
        '
        'txtPlainUnpadded
        '
        Me.txtPlainUnpadded.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPlainUnpadded.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlainUnpadded.Location = New System.Drawing.Point(112, 472)
        Me.txtPlainUnpadded.Name = "txtPlainUnpadded"
        Me.txtPlainUnpadded.Size = New System.Drawing.Size(448, 20)
        Me.txtPlainUnpadded.TabIndex = 65
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 376)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 16)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "Ciphertext:"
        '
        'txtCipherHex
        '
        Me.txtCipherHex.BackColor = System.Drawing.SystemColors.Menu
        Me.txtCipherHex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCipherHex.Location = New System.Drawing.Point(112, 376)
        Me.txtCipherHex.Name = "txtCipherHex"
        Me.txtCipherHex.Size = New System.Drawing.Size(448, 20)
        Me.txtCipherHex.TabIndex = 63
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(72, 208)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(200, 16)
        Me.Label14.TabIndex = 62
        Me.Label14.Text = "Keep these secret!"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "Workings:"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(8, 200)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(552, 3)
        Me.Label12.TabIndex = 60
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(288, 16)
        Me.Label11.TabIndex = 59
        Me.Label11.Text = "Key = KDF2(Password, salt, iteration count)"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(456, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 16)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "Count:"
        '
        'txtCount
        '
        Me.txtCount.Location = New System.Drawing.Point(504, 56)
        Me.txtCount.Name = "txtCount"
        Me.txtCount.Size = New System.Drawing.Size(56, 20)
        Me.txtCount.TabIndex = 57
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 328)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 16)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "= Key:"
        '
        'txtKeyResult
        '
        Me.txtKeyResult.BackColor = System.Drawing.SystemColors.Menu
        Me.txtKeyResult.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKeyResult.Location = New System.Drawing.Point(112, 328)
        Me.txtKeyResult.Name = "txtKeyResult"
        Me.txtKeyResult.Size = New System.Drawing.Size(448, 20)
        Me.txtKeyResult.TabIndex = 55
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(96, 16)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "+ Iteration count:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 53
        Me.Label7.Text = "+ Salt:"
        '
        'txtCountCopy
        '
        Me.txtCountCopy.BackColor = System.Drawing.SystemColors.Menu
        Me.txtCountCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCountCopy.Location = New System.Drawing.Point(112, 304)
        Me.txtCountCopy.Name = "txtCountCopy"
        Me.txtCountCopy.Size = New System.Drawing.Size(88, 20)
        Me.txtCountCopy.TabIndex = 52
        '
        'txtSaltCopy
        '
        Me.txtSaltCopy.BackColor = System.Drawing.SystemColors.Menu
        Me.txtSaltCopy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSaltCopy.Location = New System.Drawing.Point(112, 280)
        Me.txtSaltCopy.Name = "txtSaltCopy"
        Me.txtSaltCopy.Size = New System.Drawing.Size(448, 20)
        Me.txtSaltCopy.TabIndex = 51
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 16)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "Password (clear):"
        '
        'txtPasswordClear
        '
        Me.txtPasswordClear.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPasswordClear.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPasswordClear.Location = New System.Drawing.Point(112, 256)
        Me.txtPasswordClear.Name = "txtPasswordClear"
        Me.txtPasswordClear.Size = New System.Drawing.Size(448, 20)
        Me.txtPasswordClear.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "&Ciphertext (hex):"
        '
        'txtCipher
        '
        Me.txtCipher.Location = New System.Drawing.Point(112, 32)
        Me.txtCipher.Name = "txtCipher"
        Me.txtCipher.Size = New System.Drawing.Size(448, 20)
        Me.txtCipher.TabIndex = 46
        '
        'cmdDecrypt
        '
        Me.cmdDecrypt.Location = New System.Drawing.Point(112, 128)
        Me.cmdDecrypt.Name = "cmdDecrypt"
        Me.cmdDecrypt.Size = New System.Drawing.Size(96, 32)
        Me.cmdDecrypt.TabIndex = 45
        Me.cmdDecrypt.Text = "&Decrypt"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "&Plaintext:"
        '
        'txtPlain
        '
        Me.txtPlain.Location = New System.Drawing.Point(112, 168)
        Me.txtPlain.Name = "txtPlain"
        Me.txtPlain.Size = New System.Drawing.Size(448, 20)
        Me.txtPlain.TabIndex = 43
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "&Salt/IV (hex):"
        '
        'txtSalt
        '
        Me.txtSalt.BackColor = System.Drawing.SystemColors.Window
        Me.txtSalt.Location = New System.Drawing.Point(112, 56)
        Me.txtSalt.Name = "txtSalt"
        Me.txtSalt.Size = New System.Drawing.Size(328, 20)
        Me.txtSalt.TabIndex = 41
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pass&word:"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(112, 104)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(224, 20)
        Me.txtPassword.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 16)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Input added by receiver:"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 144)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 16)
        Me.Label22.TabIndex = 78
        Me.Label22.Text = "Output:"
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(336, 128)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(96, 32)
        Me.cmdClose.TabIndex = 79
        Me.cmdClose.Text = "Close"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 496)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 16)
        Me.Label23.TabIndex = 81
        Me.Label23.Text = "-> Plaintext:"
        '
        'txtPlainFinal
        '
        Me.txtPlainFinal.BackColor = System.Drawing.SystemColors.Menu
        Me.txtPlainFinal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPlainFinal.Location = New System.Drawing.Point(112, 496)
        Me.txtPlainFinal.Name = "txtPlainFinal"
        Me.txtPlainFinal.Size = New System.Drawing.Size(448, 20)
        Me.txtPlainFinal.TabIndex = 80
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 520)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(96, 16)
        Me.Label24.TabIndex = 83
        Me.Label24.Text = "Status:"
        '
        'txtStatus
        '
        Me.txtStatus.BackColor = System.Drawing.SystemColors.Menu
        Me.txtStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStatus.Location = New System.Drawing.Point(112, 520)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(448, 20)
        Me.txtStatus.TabIndex = 82
        '
        'lblVersion
        '
        Me.lblVersion.Location = New System.Drawing.Point(496, 8)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(64, 16)
        Me.lblVersion.TabIndex = 84
        Me.lblVersion.Text = "v"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label25
        '
        Me.Label25.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label25.Location = New System.Drawing.Point(176, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(320, 16)
        Me.Label25.TabIndex = 87
        Me.Label25.Text = "[Copyright (c) 2007-9 Northwind Crypto Co.]"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmDecrypt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 549)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtPlainFinal)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.cmdHideDetails)
        Me.Controls.Add(Me.cmdShowDetails)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtPlainResult)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtIV)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtKeyEncrypt)
        Me.Controls.Add(Me.txtPlainUnpadded)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtCipherHex)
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
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtCipher)
        Me.Controls.Add(Me.cmdDecrypt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPlain)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSalt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPassword)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDecrypt"
        Me.Text = "Decryption"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
