Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.txtVe2MpTaFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovhL50
        '
        Me.txtVe2MpTaFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovhL50.Enabled = False
        Me.txtVe2MpTaFovhL50.Location = New System.Drawing.Point(50, 114)
        Me.txtVe2MpTaFovhL50.Name = "txtVe2MpTaFovhL50"
        Me.txtVe2MpTaFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovhL50.TabIndex = 273
        Me.txtVe2MpTaFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovvL25
        '
        Me.txtVe2MpTaFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovvL25.Enabled = False
        Me.txtVe2MpTaFovvL25.Location = New System.Drawing.Point(101, 88)
        Me.txtVe2MpTaFovvL25.Name = "txtVe2MpTaFovvL25"
        Me.txtVe2MpTaFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovvL25.TabIndex = 272
        Me.txtVe2MpTaFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovhL25
        '
        Me.txtVe2MpTaFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovhL25.Enabled = False
        Me.txtVe2MpTaFovhL25.Location = New System.Drawing.Point(50, 88)
        Me.txtVe2MpTaFovhL25.Name = "txtVe2MpTaFovhL25"
        Me.txtVe2MpTaFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovhL25.TabIndex = 271
        Me.txtVe2MpTaFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovvL16
        '
        Me.txtVe2MpTaFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovvL16.Enabled = False
        Me.txtVe2MpTaFovvL16.Location = New System.Drawing.Point(101, 62)
        Me.txtVe2MpTaFovvL16.Name = "txtVe2MpTaFovvL16"
        Me.txtVe2MpTaFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovvL16.TabIndex = 270
        Me.txtVe2MpTaFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovhL16
        '
        Me.txtVe2MpTaFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovhL16.Enabled = False
        Me.txtVe2MpTaFovhL16.Location = New System.Drawing.Point(50, 62)
        Me.txtVe2MpTaFovhL16.Name = "txtVe2MpTaFovhL16"
        Me.txtVe2MpTaFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovhL16.TabIndex = 269
        Me.txtVe2MpTaFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovvL8
        '
        Me.txtVe2MpTaFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovvL8.Enabled = False
        Me.txtVe2MpTaFovvL8.Location = New System.Drawing.Point(101, 36)
        Me.txtVe2MpTaFovvL8.Name = "txtVe2MpTaFovvL8"
        Me.txtVe2MpTaFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovvL8.TabIndex = 191
        Me.txtVe2MpTaFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaWdL8
        '
        Me.txtVe2MpTaWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaWdL8.Enabled = False
        Me.txtVe2MpTaWdL8.Location = New System.Drawing.Point(64, 36)
        Me.txtVe2MpTaWdL8.Name = "txtVe2MpTaWdL8"
        Me.txtVe2MpTaWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpTaWdL8.TabIndex = 265
        Me.txtVe2MpTaWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovhL8
        '
        Me.txtVe2MpTaFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovhL8.Enabled = False
        Me.txtVe2MpTaFovhL8.Location = New System.Drawing.Point(50, 36)
        Me.txtVe2MpTaFovhL8.Name = "txtVe2MpTaFovhL8"
        Me.txtVe2MpTaFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovhL8.TabIndex = 190
        Me.txtVe2MpTaFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaWdL16
        '
        Me.txtVe2MpTaWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaWdL16.Enabled = False
        Me.txtVe2MpTaWdL16.Location = New System.Drawing.Point(64, 62)
        Me.txtVe2MpTaWdL16.Name = "txtVe2MpTaWdL16"
        Me.txtVe2MpTaWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpTaWdL16.TabIndex = 266
        Me.txtVe2MpTaWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaWdL50
        '
        Me.txtVe2MpTaWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaWdL50.Enabled = False
        Me.txtVe2MpTaWdL50.Location = New System.Drawing.Point(64, 114)
        Me.txtVe2MpTaWdL50.Name = "txtVe2MpTaWdL50"
        Me.txtVe2MpTaWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpTaWdL50.TabIndex = 268
        Me.txtVe2MpTaWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaWdL25
        '
        Me.txtVe2MpTaWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaWdL25.Enabled = False
        Me.txtVe2MpTaWdL25.Location = New System.Drawing.Point(64, 88)
        Me.txtVe2MpTaWdL25.Name = "txtVe2MpTaWdL25"
        Me.txtVe2MpTaWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpTaWdL25.TabIndex = 267
        Me.txtVe2MpTaWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL6
        '
        Me.txtVe5MpKoFovvL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL6.Enabled = False
        Me.txtVe5MpKoFovvL6.Location = New System.Drawing.Point(109, 34)
        Me.txtVe5MpKoFovvL6.Name = "txtVe5MpKoFovvL6"
        Me.txtVe5MpKoFovvL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL6.TabIndex = 238
        Me.txtVe5MpKoFovvL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL6
        '
        Me.txtVe5MpKoFovhL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL6.Enabled = False
        Me.txtVe5MpKoFovhL6.Location = New System.Drawing.Point(58, 34)
        Me.txtVe5MpKoFovhL6.Name = "txtVe5MpKoFovhL6"
        Me.txtVe5MpKoFovhL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL6.TabIndex = 237
        Me.txtVe5MpKoFovhL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL8
        '
        Me.txtVe5MpKoFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL8.Enabled = False
        Me.txtVe5MpKoFovvL8.Location = New System.Drawing.Point(109, 60)
        Me.txtVe5MpKoFovvL8.Name = "txtVe5MpKoFovvL8"
        Me.txtVe5MpKoFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL8.TabIndex = 240
        Me.txtVe5MpKoFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL8
        '
        Me.txtVe5MpKoFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL8.Enabled = False
        Me.txtVe5MpKoFovhL8.Location = New System.Drawing.Point(58, 60)
        Me.txtVe5MpKoFovhL8.Name = "txtVe5MpKoFovhL8"
        Me.txtVe5MpKoFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL8.TabIndex = 239
        Me.txtVe5MpKoFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL16
        '
        Me.txtVe5MpKoFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL16.Enabled = False
        Me.txtVe5MpKoFovvL16.Location = New System.Drawing.Point(109, 112)
        Me.txtVe5MpKoFovvL16.Name = "txtVe5MpKoFovvL16"
        Me.txtVe5MpKoFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL16.TabIndex = 244
        Me.txtVe5MpKoFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL16
        '
        Me.txtVe5MpKoFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL16.Enabled = False
        Me.txtVe5MpKoFovhL16.Location = New System.Drawing.Point(58, 112)
        Me.txtVe5MpKoFovhL16.Name = "txtVe5MpKoFovhL16"
        Me.txtVe5MpKoFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL16.TabIndex = 243
        Me.txtVe5MpKoFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL12
        '
        Me.txtVe5MpKoFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL12.Enabled = False
        Me.txtVe5MpKoFovvL12.Location = New System.Drawing.Point(109, 86)
        Me.txtVe5MpKoFovvL12.Name = "txtVe5MpKoFovvL12"
        Me.txtVe5MpKoFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL12.TabIndex = 242
        Me.txtVe5MpKoFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL12
        '
        Me.txtVe5MpKoFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL12.Enabled = False
        Me.txtVe5MpKoFovhL12.Location = New System.Drawing.Point(58, 86)
        Me.txtVe5MpKoFovhL12.Name = "txtVe5MpKoFovhL12"
        Me.txtVe5MpKoFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL12.TabIndex = 241
        Me.txtVe5MpKoFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL75
        '
        Me.txtVe5MpKoFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL75.Enabled = False
        Me.txtVe5MpKoFovvL75.Location = New System.Drawing.Point(109, 216)
        Me.txtVe5MpKoFovvL75.Name = "txtVe5MpKoFovvL75"
        Me.txtVe5MpKoFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL75.TabIndex = 252
        Me.txtVe5MpKoFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL75
        '
        Me.txtVe5MpKoFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL75.Enabled = False
        Me.txtVe5MpKoFovhL75.Location = New System.Drawing.Point(58, 216)
        Me.txtVe5MpKoFovhL75.Name = "txtVe5MpKoFovhL75"
        Me.txtVe5MpKoFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL75.TabIndex = 251
        Me.txtVe5MpKoFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL50
        '
        Me.txtVe5MpKoFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL50.Enabled = False
        Me.txtVe5MpKoFovvL50.Location = New System.Drawing.Point(109, 190)
        Me.txtVe5MpKoFovvL50.Name = "txtVe5MpKoFovvL50"
        Me.txtVe5MpKoFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL50.TabIndex = 250
        Me.txtVe5MpKoFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL50
        '
        Me.txtVe5MpKoFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL50.Enabled = False
        Me.txtVe5MpKoFovhL50.Location = New System.Drawing.Point(58, 190)
        Me.txtVe5MpKoFovhL50.Name = "txtVe5MpKoFovhL50"
        Me.txtVe5MpKoFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL50.TabIndex = 249
        Me.txtVe5MpKoFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL35
        '
        Me.txtVe5MpKoFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL35.Enabled = False
        Me.txtVe5MpKoFovvL35.Location = New System.Drawing.Point(109, 164)
        Me.txtVe5MpKoFovvL35.Name = "txtVe5MpKoFovvL35"
        Me.txtVe5MpKoFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL35.TabIndex = 248
        Me.txtVe5MpKoFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL35
        '
        Me.txtVe5MpKoFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL35.Enabled = False
        Me.txtVe5MpKoFovhL35.Location = New System.Drawing.Point(58, 164)
        Me.txtVe5MpKoFovhL35.Name = "txtVe5MpKoFovhL35"
        Me.txtVe5MpKoFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL35.TabIndex = 247
        Me.txtVe5MpKoFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovvL25
        '
        Me.txtVe5MpKoFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovvL25.Enabled = False
        Me.txtVe5MpKoFovvL25.Location = New System.Drawing.Point(109, 138)
        Me.txtVe5MpKoFovvL25.Name = "txtVe5MpKoFovvL25"
        Me.txtVe5MpKoFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovvL25.TabIndex = 246
        Me.txtVe5MpKoFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe5MpKoFovhL25
        '
        Me.txtVe5MpKoFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe5MpKoFovhL25.Enabled = False
        Me.txtVe5MpKoFovhL25.Location = New System.Drawing.Point(58, 138)
        Me.txtVe5MpKoFovhL25.Name = "txtVe5MpKoFovhL25"
        Me.txtVe5MpKoFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe5MpKoFovhL25.TabIndex = 245
        Me.txtVe5MpKoFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3009Fovv
        '
        Me.txtAbr3009Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3009Fovv.Enabled = False
        Me.txtAbr3009Fovv.Location = New System.Drawing.Point(123, 71)
        Me.txtAbr3009Fovv.Name = "txtAbr3009Fovv"
        Me.txtAbr3009Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr3009Fovv.TabIndex = 254
        Me.txtAbr3009Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3009Fovh
        '
        Me.txtAbr3009Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3009Fovh.Enabled = False
        Me.txtAbr3009Fovh.Location = New System.Drawing.Point(72, 71)
        Me.txtAbr3009Fovh.Name = "txtAbr3009Fovh"
        Me.txtAbr3009Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr3009Fovh.TabIndex = 253
        Me.txtAbr3009Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3106Fovv
        '
        Me.txtAbr3106Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3106Fovv.Enabled = False
        Me.txtAbr3106Fovv.Location = New System.Drawing.Point(123, 97)
        Me.txtAbr3106Fovv.Name = "txtAbr3106Fovv"
        Me.txtAbr3106Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr3106Fovv.TabIndex = 256
        Me.txtAbr3106Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr3106Fovh
        '
        Me.txtAbr3106Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr3106Fovh.Enabled = False
        Me.txtAbr3106Fovh.Location = New System.Drawing.Point(72, 97)
        Me.txtAbr3106Fovh.Name = "txtAbr3106Fovh"
        Me.txtAbr3106Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr3106Fovh.TabIndex = 255
        Me.txtAbr3106Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7109Fovv
        '
        Me.txtAbr7109Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7109Fovv.Enabled = False
        Me.txtAbr7109Fovv.Location = New System.Drawing.Point(123, 175)
        Me.txtAbr7109Fovv.Name = "txtAbr7109Fovv"
        Me.txtAbr7109Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7109Fovv.TabIndex = 260
        Me.txtAbr7109Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7109Fovh
        '
        Me.txtAbr7109Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7109Fovh.Enabled = False
        Me.txtAbr7109Fovh.Location = New System.Drawing.Point(72, 175)
        Me.txtAbr7109Fovh.Name = "txtAbr7109Fovh"
        Me.txtAbr7109Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7109Fovh.TabIndex = 259
        Me.txtAbr7109Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7106Fovv
        '
        Me.txtAbr7106Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7106Fovv.Enabled = False
        Me.txtAbr7106Fovv.Location = New System.Drawing.Point(123, 149)
        Me.txtAbr7106Fovv.Name = "txtAbr7106Fovv"
        Me.txtAbr7106Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7106Fovv.TabIndex = 258
        Me.txtAbr7106Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7106Fovh
        '
        Me.txtAbr7106Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7106Fovh.Enabled = False
        Me.txtAbr7106Fovh.Location = New System.Drawing.Point(72, 149)
        Me.txtAbr7106Fovh.Name = "txtAbr7106Fovh"
        Me.txtAbr7106Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7106Fovh.TabIndex = 257
        Me.txtAbr7106Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7112Fovv
        '
        Me.txtAbr7112Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7112Fovv.Enabled = False
        Me.txtAbr7112Fovv.Location = New System.Drawing.Point(123, 227)
        Me.txtAbr7112Fovv.Name = "txtAbr7112Fovv"
        Me.txtAbr7112Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7112Fovv.TabIndex = 264
        Me.txtAbr7112Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7112Fovh
        '
        Me.txtAbr7112Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7112Fovh.Enabled = False
        Me.txtAbr7112Fovh.Location = New System.Drawing.Point(72, 227)
        Me.txtAbr7112Fovh.Name = "txtAbr7112Fovh"
        Me.txtAbr7112Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7112Fovh.TabIndex = 263
        Me.txtAbr7112Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr71L9Fovv
        '
        Me.txtAbr71L9Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr71L9Fovv.Enabled = False
        Me.txtAbr71L9Fovv.Location = New System.Drawing.Point(123, 201)
        Me.txtAbr71L9Fovv.Name = "txtAbr71L9Fovv"
        Me.txtAbr71L9Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr71L9Fovv.TabIndex = 262
        Me.txtAbr71L9Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr71L9Fovh
        '
        Me.txtAbr71L9Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr71L9Fovh.Enabled = False
        Me.txtAbr71L9Fovh.Location = New System.Drawing.Point(72, 201)
        Me.txtAbr71L9Fovh.Name = "txtAbr71L9Fovh"
        Me.txtAbr71L9Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr71L9Fovh.TabIndex = 261
        Me.txtAbr71L9Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L16Fovv
        '
        Me.txtAbr72L16Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L16Fovv.Enabled = False
        Me.txtAbr72L16Fovv.Location = New System.Drawing.Point(123, 331)
        Me.txtAbr72L16Fovv.Name = "txtAbr72L16Fovv"
        Me.txtAbr72L16Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr72L16Fovv.TabIndex = 268
        Me.txtAbr72L16Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L16Fovh
        '
        Me.txtAbr72L16Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L16Fovh.Enabled = False
        Me.txtAbr72L16Fovh.Location = New System.Drawing.Point(72, 331)
        Me.txtAbr72L16Fovh.Name = "txtAbr72L16Fovh"
        Me.txtAbr72L16Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr72L16Fovh.TabIndex = 267
        Me.txtAbr72L16Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L9Fovv
        '
        Me.txtAbr72L9Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L9Fovv.Enabled = False
        Me.txtAbr72L9Fovv.Location = New System.Drawing.Point(123, 305)
        Me.txtAbr72L9Fovv.Name = "txtAbr72L9Fovv"
        Me.txtAbr72L9Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr72L9Fovv.TabIndex = 266
        Me.txtAbr72L9Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr72L9Fovh
        '
        Me.txtAbr72L9Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr72L9Fovh.Enabled = False
        Me.txtAbr72L9Fovh.Location = New System.Drawing.Point(72, 305)
        Me.txtAbr72L9Fovh.Name = "txtAbr72L9Fovh"
        Me.txtAbr72L9Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr72L9Fovh.TabIndex = 265
        Me.txtAbr72L9Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7116Fovv
        '
        Me.txtAbr7116Fovv.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7116Fovv.Enabled = False
        Me.txtAbr7116Fovv.Location = New System.Drawing.Point(123, 253)
        Me.txtAbr7116Fovv.Name = "txtAbr7116Fovv"
        Me.txtAbr7116Fovv.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7116Fovv.TabIndex = 270
        Me.txtAbr7116Fovv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbr7116Fovh
        '
        Me.txtAbr7116Fovh.BackColor = System.Drawing.SystemColors.Window
        Me.txtAbr7116Fovh.Enabled = False
        Me.txtAbr7116Fovh.Location = New System.Drawing.Point(72, 253)
        Me.txtAbr7116Fovh.Name = "txtAbr7116Fovh"
        Me.txtAbr7116Fovh.Size = New System.Drawing.Size(45, 20)
        Me.txtAbr7116Fovh.TabIndex = 269
        Me.txtAbr7116Fovh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL4
        '
        Me.txtIvuWvgaMvWdL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL4.Enabled = False
        Me.txtIvuWvgaMvWdL4.Location = New System.Drawing.Point(70, 37)
        Me.txtIvuWvgaMvWdL4.Name = "txtIvuWvgaMvWdL4"
        Me.txtIvuWvgaMvWdL4.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL4.TabIndex = 13
        Me.txtIvuWvgaMvWdL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL6
        '
        Me.txtIvuWvgaMvWdL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL6.Enabled = False
        Me.txtIvuWvgaMvWdL6.Location = New System.Drawing.Point(70, 63)
        Me.txtIvuWvgaMvWdL6.Name = "txtIvuWvgaMvWdL6"
        Me.txtIvuWvgaMvWdL6.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL6.TabIndex = 19
        Me.txtIvuWvgaMvWdL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL8
        '
        Me.txtIvuWvgaMvWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL8.Enabled = False
        Me.txtIvuWvgaMvWdL8.Location = New System.Drawing.Point(70, 89)
        Me.txtIvuWvgaMvWdL8.Name = "txtIvuWvgaMvWdL8"
        Me.txtIvuWvgaMvWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL8.TabIndex = 20
        Me.txtIvuWvgaMvWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL12
        '
        Me.txtIvuWvgaMvWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL12.Enabled = False
        Me.txtIvuWvgaMvWdL12.Location = New System.Drawing.Point(70, 115)
        Me.txtIvuWvgaMvWdL12.Name = "txtIvuWvgaMvWdL12"
        Me.txtIvuWvgaMvWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL12.TabIndex = 21
        Me.txtIvuWvgaMvWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL16
        '
        Me.txtIvuWvgaMvWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL16.Enabled = False
        Me.txtIvuWvgaMvWdL16.Location = New System.Drawing.Point(70, 141)
        Me.txtIvuWvgaMvWdL16.Name = "txtIvuWvgaMvWdL16"
        Me.txtIvuWvgaMvWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL16.TabIndex = 22
        Me.txtIvuWvgaMvWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvWdL25
        '
        Me.txtIvuWvgaMvWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvWdL25.Enabled = False
        Me.txtIvuWvgaMvWdL25.Location = New System.Drawing.Point(70, 167)
        Me.txtIvuWvgaMvWdL25.Name = "txtIvuWvgaMvWdL25"
        Me.txtIvuWvgaMvWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaMvWdL25.TabIndex = 23
        Me.txtIvuWvgaMvWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL4
        '
        Me.txtIvuWvgaMvFovhL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL4.Enabled = False
        Me.txtIvuWvgaMvFovhL4.Location = New System.Drawing.Point(53, 37)
        Me.txtIvuWvgaMvFovhL4.Name = "txtIvuWvgaMvFovhL4"
        Me.txtIvuWvgaMvFovhL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL4.TabIndex = 24
        Me.txtIvuWvgaMvFovhL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL4
        '
        Me.txtIvuWvgaMvFovvL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL4.Enabled = False
        Me.txtIvuWvgaMvFovvL4.Location = New System.Drawing.Point(104, 37)
        Me.txtIvuWvgaMvFovvL4.Name = "txtIvuWvgaMvFovvL4"
        Me.txtIvuWvgaMvFovvL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL4.TabIndex = 25
        Me.txtIvuWvgaMvFovvL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL6
        '
        Me.txtIvuWvgaMvFovvL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL6.Enabled = False
        Me.txtIvuWvgaMvFovvL6.Location = New System.Drawing.Point(104, 63)
        Me.txtIvuWvgaMvFovvL6.Name = "txtIvuWvgaMvFovvL6"
        Me.txtIvuWvgaMvFovvL6.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL6.TabIndex = 27
        Me.txtIvuWvgaMvFovvL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL6
        '
        Me.txtIvuWvgaMvFovhL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL6.Enabled = False
        Me.txtIvuWvgaMvFovhL6.Location = New System.Drawing.Point(53, 63)
        Me.txtIvuWvgaMvFovhL6.Name = "txtIvuWvgaMvFovhL6"
        Me.txtIvuWvgaMvFovhL6.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL6.TabIndex = 26
        Me.txtIvuWvgaMvFovhL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL8
        '
        Me.txtIvuWvgaMvFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL8.Enabled = False
        Me.txtIvuWvgaMvFovvL8.Location = New System.Drawing.Point(104, 89)
        Me.txtIvuWvgaMvFovvL8.Name = "txtIvuWvgaMvFovvL8"
        Me.txtIvuWvgaMvFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL8.TabIndex = 29
        Me.txtIvuWvgaMvFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL8
        '
        Me.txtIvuWvgaMvFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL8.Enabled = False
        Me.txtIvuWvgaMvFovhL8.Location = New System.Drawing.Point(53, 89)
        Me.txtIvuWvgaMvFovhL8.Name = "txtIvuWvgaMvFovhL8"
        Me.txtIvuWvgaMvFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL8.TabIndex = 28
        Me.txtIvuWvgaMvFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL12
        '
        Me.txtIvuWvgaMvFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL12.Enabled = False
        Me.txtIvuWvgaMvFovvL12.Location = New System.Drawing.Point(104, 115)
        Me.txtIvuWvgaMvFovvL12.Name = "txtIvuWvgaMvFovvL12"
        Me.txtIvuWvgaMvFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL12.TabIndex = 31
        Me.txtIvuWvgaMvFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL12
        '
        Me.txtIvuWvgaMvFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL12.Enabled = False
        Me.txtIvuWvgaMvFovhL12.Location = New System.Drawing.Point(53, 115)
        Me.txtIvuWvgaMvFovhL12.Name = "txtIvuWvgaMvFovhL12"
        Me.txtIvuWvgaMvFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL12.TabIndex = 30
        Me.txtIvuWvgaMvFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL16
        '
        Me.txtIvuWvgaMvFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL16.Enabled = False
        Me.txtIvuWvgaMvFovvL16.Location = New System.Drawing.Point(104, 141)
        Me.txtIvuWvgaMvFovvL16.Name = "txtIvuWvgaMvFovvL16"
        Me.txtIvuWvgaMvFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL16.TabIndex = 33
        Me.txtIvuWvgaMvFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL16
        '
        Me.txtIvuWvgaMvFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL16.Enabled = False
        Me.txtIvuWvgaMvFovhL16.Location = New System.Drawing.Point(53, 141)
        Me.txtIvuWvgaMvFovhL16.Name = "txtIvuWvgaMvFovhL16"
        Me.txtIvuWvgaMvFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL16.TabIndex = 32
        Me.txtIvuWvgaMvFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovvL25
        '
        Me.txtIvuWvgaMvFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovvL25.Enabled = False
        Me.txtIvuWvgaMvFovvL25.Location = New System.Drawing.Point(104, 167)
        Me.txtIvuWvgaMvFovvL25.Name = "txtIvuWvgaMvFovvL25"
        Me.txtIvuWvgaMvFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovvL25.TabIndex = 35
        Me.txtIvuWvgaMvFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaMvFovhL25
        '
        Me.txtIvuWvgaMvFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaMvFovhL25.Enabled = False
        Me.txtIvuWvgaMvFovhL25.Location = New System.Drawing.Point(53, 167)
        Me.txtIvuWvgaMvFovhL25.Name = "txtIvuWvgaMvFovhL25"
        Me.txtIvuWvgaMvFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaMvFovhL25.TabIndex = 34
        Me.txtIvuWvgaMvFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(200, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Barcode Lens Calculator"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(35, 60)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(132, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Calculate Field of View"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(35, 81)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(157, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "Calculate Working Distance"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(259, 61)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "1D Codes"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(259, 81)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(73, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "2D Codes"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'lblCalcValue
        '
        Me.lblCalcValue.AutoSize = True
        Me.lblCalcValue.Location = New System.Drawing.Point(395, 62)
        Me.lblCalcValue.Name = "lblCalcValue"
        Me.lblCalcValue.Size = New System.Drawing.Size(39, 13)
        Me.lblCalcValue.TabIndex = 6
        Me.lblCalcValue.Text = "Label2"
        '
        'txtCalculationValue
        '
        Me.txtCalculationValue.Location = New System.Drawing.Point(399, 78)
        Me.txtCalculationValue.Name = "txtCalculationValue"
        Me.txtCalculationValue.Size = New System.Drawing.Size(100, 20)
        Me.txtCalculationValue.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label3.Location = New System.Drawing.Point(565, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Module Width"
        Me.ToolTip1.SetToolTip(Me.Label3, "The module width of a barcode is the width of the smallest bar in the barcode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If this width is " &
                "too small, the barcode reader can no longer read the code.")
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.BackColor = System.Drawing.Color.Transparent
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Help
        Me.Label95.Location = New System.Drawing.Point(633, 56)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(13, 13)
        Me.Label95.TabIndex = 281
        Me.Label95.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Label95, "The module width of a barcode is the width of the smallest bar in the barcode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If this width is " &
                "too small, the barcode reader can no longer read the code.")
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.GroupBox12)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Location = New System.Drawing.Point(206, 116)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(695, 718)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VE Camera"
        '
        'GroupBox10
        '
        Me.GroupBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox10.Controls.Add(Me.lbl30)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovvL50)
        Me.GroupBox10.Controls.Add(Me.lbl29)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovhL50)
        Me.GroupBox10.Controls.Add(Me.lbl28)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovvL25)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovhL25)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovvL16)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovhL16)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovvL8)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaWdL8)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaFovhL8)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.Label48)
        Me.GroupBox10.Controls.Add(Me.Label51)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaWdL16)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaWdL50)
        Me.GroupBox10.Controls.Add(Me.txtVe2MpTaWdL25)
        Me.GroupBox10.Location = New System.Drawing.Point(348, 551)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(165, 150)
        Me.GroupBox10.TabIndex = 275
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Tamron"
        '
        'lbl30
        '
        Me.lbl30.AutoSize = True
        Me.lbl30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl30.Location = New System.Drawing.Point(58, 22)
        Me.lbl30.Name = "lbl30"
        Me.lbl30.Size = New System.Drawing.Size(78, 12)
        Me.lbl30.TabIndex = 281
        Me.lbl30.Text = "Working Distance"
        '
        'lbl29
        '
        Me.lbl29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl29.Location = New System.Drawing.Point(99, 21)
        Me.lbl29.Name = "lbl29"
        Me.lbl29.Size = New System.Drawing.Size(47, 12)
        Me.lbl29.TabIndex = 283
        Me.lbl29.Text = "Vertical"
        Me.lbl29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl28
        '
        Me.lbl28.AutoSize = True
        Me.lbl28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl28.Location = New System.Drawing.Point(48, 21)
        Me.lbl28.Name = "lbl28"
        Me.lbl28.Size = New System.Drawing.Size(47, 12)
        Me.lbl28.TabIndex = 282
        Me.lbl28.Text = "Horizontal"
        Me.lbl28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(6, 114)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(41, 20)
        Me.Label46.TabIndex = 262
        Me.Label46.Text = "50 mm"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(6, 36)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 20)
        Me.Label47.TabIndex = 259
        Me.Label47.Text = "8 mm"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(6, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 20)
        Me.Label48.TabIndex = 261
        Me.Label48.Text = "25 mm"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(6, 62)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(41, 20)
        Me.Label51.TabIndex = 260
        Me.Label51.Text = "16 mm"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox5.Controls.Add(Me.lbl24)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL75)
        Me.GroupBox5.Controls.Add(Me.lbl23)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL8)
        Me.GroupBox5.Controls.Add(Me.lbl22)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL75)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL16)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL50)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL12)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL50)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL25)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL35)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL35)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL35)
        Me.GroupBox5.Controls.Add(Me.Label58)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL25)
        Me.GroupBox5.Controls.Add(Me.Label59)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL25)
        Me.GroupBox5.Controls.Add(Me.Label61)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL16)
        Me.GroupBox5.Controls.Add(Me.Label62)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL16)
        Me.GroupBox5.Controls.Add(Me.Label63)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL12)
        Me.GroupBox5.Controls.Add(Me.Label78)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL12)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL5)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL8)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL8)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL50)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovvL5)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoWdL75)
        Me.GroupBox5.Controls.Add(Me.txtVe2MpCoFovhL5)
        Me.GroupBox5.Controls.Add(Me.Label79)
        Me.GroupBox5.Controls.Add(Me.Label80)
        Me.GroupBox5.Location = New System.Drawing.Point(348, 39)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox5.TabIndex = 238
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Computar"
        '
        'lbl24
        '
        Me.lbl24.AutoSize = True
        Me.lbl24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl24.Location = New System.Drawing.Point(60, 21)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(78, 12)
        Me.lbl24.TabIndex = 275
        Me.lbl24.Text = "Working Distance"
        '
        'lbl23
        '
        Me.lbl23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl23.Location = New System.Drawing.Point(101, 20)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(47, 12)
        Me.lbl23.TabIndex = 277
        Me.lbl23.Text = "Vertical"
        Me.lbl23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl22
        '
        Me.lbl22.AutoSize = True
        Me.lbl22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl22.Location = New System.Drawing.Point(50, 20)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.Size = New System.Drawing.Size(47, 12)
        Me.lbl22.TabIndex = 276
        Me.lbl22.Text = "Horizontal"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(8, 165)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 20)
        Me.Label58.TabIndex = 227
        Me.Label58.Text = "35 mm"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 139)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 20)
        Me.Label59.TabIndex = 226
        Me.Label59.Text = "25 mm"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 113)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(41, 20)
        Me.Label61.TabIndex = 225
        Me.Label61.Text = "16 mm"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(8, 87)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(41, 20)
        Me.Label62.TabIndex = 224
        Me.Label62.Text = "12 mm"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(8, 61)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(41, 20)
        Me.Label63.TabIndex = 223
        Me.Label63.Text = "8 mm"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(8, 35)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(41, 20)
        Me.Label78.TabIndex = 221
        Me.Label78.Text = "5 mm"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(8, 217)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(41, 20)
        Me.Label79.TabIndex = 234
        Me.Label79.Text = "75 mm"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(8, 191)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(41, 20)
        Me.Label80.TabIndex = 233
        Me.Label80.Text = "50 mm"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox8.Controls.Add(Me.lbl27)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL75)
        Me.GroupBox8.Controls.Add(Me.lbl26)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL75)
        Me.GroupBox8.Controls.Add(Me.lbl25)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL50)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL50)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL35)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL6)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL35)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL16)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL25)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL12)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL25)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL25)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL16)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL8)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL16)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL35)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL12)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL12)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL8)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL8)
        Me.GroupBox8.Controls.Add(Me.Label29)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovvL6)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvFovhL6)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL50)
        Me.GroupBox8.Controls.Add(Me.txtVe2MpEvWdL75)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.Label56)
        Me.GroupBox8.Location = New System.Drawing.Point(348, 295)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox8.TabIndex = 190
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Evetar"
        '
        'lbl27
        '
        Me.lbl27.AutoSize = True
        Me.lbl27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl27.Location = New System.Drawing.Point(60, 22)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(78, 12)
        Me.lbl27.TabIndex = 278
        Me.lbl27.Text = "Working Distance"
        '
        'lbl26
        '
        Me.lbl26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl26.Location = New System.Drawing.Point(101, 21)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(47, 12)
        Me.lbl26.TabIndex = 280
        Me.lbl26.Text = "Vertical"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl25
        '
        Me.lbl25.AutoSize = True
        Me.lbl25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl25.Location = New System.Drawing.Point(50, 21)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(47, 12)
        Me.lbl25.TabIndex = 279
        Me.lbl25.Text = "Horizontal"
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(6, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 20)
        Me.Label24.TabIndex = 176
        Me.Label24.Text = "35 mm"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(6, 139)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(41, 20)
        Me.Label27.TabIndex = 175
        Me.Label27.Text = "25 mm"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(6, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 20)
        Me.Label28.TabIndex = 174
        Me.Label28.Text = "16 mm"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(6, 87)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(41, 20)
        Me.Label29.TabIndex = 173
        Me.Label29.Text = "12 mm"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(6, 61)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 20)
        Me.Label30.TabIndex = 172
        Me.Label30.Text = "8 mm"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(6, 35)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(41, 20)
        Me.Label31.TabIndex = 170
        Me.Label31.Text = "6 mm"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(6, 217)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(41, 20)
        Me.Label49.TabIndex = 183
        Me.Label49.Text = "75 mm"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(6, 191)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(41, 20)
        Me.Label56.TabIndex = 182
        Me.Label56.Text = "50 mm"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox7.Controls.Add(Me.lbl18)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL75)
        Me.GroupBox7.Controls.Add(Me.lbl17)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL75)
        Me.GroupBox7.Controls.Add(Me.lbl16)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL50)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL50)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL35)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL6)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL35)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL16)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL25)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL12)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL25)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL25)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL16)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL8)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL16)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL35)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL12)
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL12)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL8)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL8)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovvL6)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvFovhL6)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL50)
        Me.GroupBox7.Controls.Add(Me.txtVe13MpEvWdL75)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Location = New System.Drawing.Point(177, 295)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox7.TabIndex = 190
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Evetar"
        '
        'lbl18
        '
        Me.lbl18.AutoSize = True
        Me.lbl18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18.Location = New System.Drawing.Point(58, 21)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(78, 12)
        Me.lbl18.TabIndex = 237
        Me.lbl18.Text = "Working Distance"
        '
        'lbl17
        '
        Me.lbl17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17.Location = New System.Drawing.Point(99, 20)
        Me.lbl17.Name = "lbl17"
    End Sub
End Class
