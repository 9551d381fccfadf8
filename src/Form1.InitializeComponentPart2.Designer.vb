Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'txtVeWvgaFovhL4
        '
        Me.txtVeWvgaFovhL4.Name = "txtVeWvgaFovhL4"
        Me.txtVeWvgaFovhL4.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL4.TabIndex = 138
        Me.txtVeWvgaFovhL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL8
        '
        Me.txtVeWvgaFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL8.Enabled = False
        Me.txtVeWvgaFovvL8.Location = New System.Drawing.Point(104, 62)
        Me.txtVeWvgaFovvL8.Name = "txtVeWvgaFovvL8"
        Me.txtVeWvgaFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL8.TabIndex = 141
        Me.txtVeWvgaFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL8
        '
        Me.txtVeWvgaFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL8.Enabled = False
        Me.txtVeWvgaFovhL8.Location = New System.Drawing.Point(53, 62)
        Me.txtVeWvgaFovhL8.Name = "txtVeWvgaFovhL8"
        Me.txtVeWvgaFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL8.TabIndex = 140
        Me.txtVeWvgaFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL25
        '
        Me.txtVeWvgaFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL25.Enabled = False
        Me.txtVeWvgaFovvL25.Location = New System.Drawing.Point(104, 114)
        Me.txtVeWvgaFovvL25.Name = "txtVeWvgaFovvL25"
        Me.txtVeWvgaFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL25.TabIndex = 145
        Me.txtVeWvgaFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL25
        '
        Me.txtVeWvgaFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL25.Enabled = False
        Me.txtVeWvgaFovhL25.Location = New System.Drawing.Point(53, 114)
        Me.txtVeWvgaFovhL25.Name = "txtVeWvgaFovhL25"
        Me.txtVeWvgaFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL25.TabIndex = 144
        Me.txtVeWvgaFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL12
        '
        Me.txtVeWvgaFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL12.Enabled = False
        Me.txtVeWvgaFovvL12.Location = New System.Drawing.Point(104, 88)
        Me.txtVeWvgaFovvL12.Name = "txtVeWvgaFovvL12"
        Me.txtVeWvgaFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL12.TabIndex = 143
        Me.txtVeWvgaFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL12
        '
        Me.txtVeWvgaFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL12.Enabled = False
        Me.txtVeWvgaFovhL12.Location = New System.Drawing.Point(53, 88)
        Me.txtVeWvgaFovhL12.Name = "txtVeWvgaFovhL12"
        Me.txtVeWvgaFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL12.TabIndex = 142
        Me.txtVeWvgaFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL75
        '
        Me.txtVeWvgaFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL75.Enabled = False
        Me.txtVeWvgaFovvL75.Location = New System.Drawing.Point(104, 166)
        Me.txtVeWvgaFovvL75.Name = "txtVeWvgaFovvL75"
        Me.txtVeWvgaFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL75.TabIndex = 149
        Me.txtVeWvgaFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL75
        '
        Me.txtVeWvgaFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL75.Enabled = False
        Me.txtVeWvgaFovhL75.Location = New System.Drawing.Point(53, 166)
        Me.txtVeWvgaFovhL75.Name = "txtVeWvgaFovhL75"
        Me.txtVeWvgaFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL75.TabIndex = 148
        Me.txtVeWvgaFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovvL50
        '
        Me.txtVeWvgaFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovvL50.Enabled = False
        Me.txtVeWvgaFovvL50.Location = New System.Drawing.Point(104, 140)
        Me.txtVeWvgaFovvL50.Name = "txtVeWvgaFovvL50"
        Me.txtVeWvgaFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovvL50.TabIndex = 147
        Me.txtVeWvgaFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaFovhL50
        '
        Me.txtVeWvgaFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaFovhL50.Enabled = False
        Me.txtVeWvgaFovhL50.Location = New System.Drawing.Point(53, 140)
        Me.txtVeWvgaFovhL50.Name = "txtVeWvgaFovhL50"
        Me.txtVeWvgaFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaFovhL50.TabIndex = 146
        Me.txtVeWvgaFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL35
        '
        Me.txtVeWvgaEvFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL35.Enabled = False
        Me.txtVeWvgaEvFovvL35.Location = New System.Drawing.Point(104, 166)
        Me.txtVeWvgaEvFovvL35.Name = "txtVeWvgaEvFovvL35"
        Me.txtVeWvgaEvFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL35.TabIndex = 161
        Me.txtVeWvgaEvFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL35
        '
        Me.txtVeWvgaEvFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL35.Enabled = False
        Me.txtVeWvgaEvFovhL35.Location = New System.Drawing.Point(53, 166)
        Me.txtVeWvgaEvFovhL35.Name = "txtVeWvgaEvFovhL35"
        Me.txtVeWvgaEvFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL35.TabIndex = 160
        Me.txtVeWvgaEvFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL25
        '
        Me.txtVeWvgaEvFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL25.Enabled = False
        Me.txtVeWvgaEvFovvL25.Location = New System.Drawing.Point(104, 140)
        Me.txtVeWvgaEvFovvL25.Name = "txtVeWvgaEvFovvL25"
        Me.txtVeWvgaEvFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL25.TabIndex = 159
        Me.txtVeWvgaEvFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL25
        '
        Me.txtVeWvgaEvFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL25.Enabled = False
        Me.txtVeWvgaEvFovhL25.Location = New System.Drawing.Point(53, 140)
        Me.txtVeWvgaEvFovhL25.Name = "txtVeWvgaEvFovhL25"
        Me.txtVeWvgaEvFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL25.TabIndex = 158
        Me.txtVeWvgaEvFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL16
        '
        Me.txtVeWvgaEvFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL16.Enabled = False
        Me.txtVeWvgaEvFovvL16.Location = New System.Drawing.Point(104, 114)
        Me.txtVeWvgaEvFovvL16.Name = "txtVeWvgaEvFovvL16"
        Me.txtVeWvgaEvFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL16.TabIndex = 157
        Me.txtVeWvgaEvFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL16
        '
        Me.txtVeWvgaEvFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL16.Enabled = False
        Me.txtVeWvgaEvFovhL16.Location = New System.Drawing.Point(53, 114)
        Me.txtVeWvgaEvFovhL16.Name = "txtVeWvgaEvFovhL16"
        Me.txtVeWvgaEvFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL16.TabIndex = 156
        Me.txtVeWvgaEvFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL12
        '
        Me.txtVeWvgaEvFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL12.Enabled = False
        Me.txtVeWvgaEvFovvL12.Location = New System.Drawing.Point(104, 88)
        Me.txtVeWvgaEvFovvL12.Name = "txtVeWvgaEvFovvL12"
        Me.txtVeWvgaEvFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL12.TabIndex = 155
        Me.txtVeWvgaEvFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL12
        '
        Me.txtVeWvgaEvFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL12.Enabled = False
        Me.txtVeWvgaEvFovhL12.Location = New System.Drawing.Point(53, 88)
        Me.txtVeWvgaEvFovhL12.Name = "txtVeWvgaEvFovhL12"
        Me.txtVeWvgaEvFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL12.TabIndex = 154
        Me.txtVeWvgaEvFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL8
        '
        Me.txtVeWvgaEvFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL8.Enabled = False
        Me.txtVeWvgaEvFovvL8.Location = New System.Drawing.Point(104, 62)
        Me.txtVeWvgaEvFovvL8.Name = "txtVeWvgaEvFovvL8"
        Me.txtVeWvgaEvFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL8.TabIndex = 153
        Me.txtVeWvgaEvFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL8
        '
        Me.txtVeWvgaEvFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL8.Enabled = False
        Me.txtVeWvgaEvFovhL8.Location = New System.Drawing.Point(53, 62)
        Me.txtVeWvgaEvFovhL8.Name = "txtVeWvgaEvFovhL8"
        Me.txtVeWvgaEvFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL8.TabIndex = 152
        Me.txtVeWvgaEvFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL6
        '
        Me.txtVeWvgaEvFovvL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL6.Enabled = False
        Me.txtVeWvgaEvFovvL6.Location = New System.Drawing.Point(104, 36)
        Me.txtVeWvgaEvFovvL6.Name = "txtVeWvgaEvFovvL6"
        Me.txtVeWvgaEvFovvL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL6.TabIndex = 151
        Me.txtVeWvgaEvFovvL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL6
        '
        Me.txtVeWvgaEvFovhL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL6.Enabled = False
        Me.txtVeWvgaEvFovhL6.Location = New System.Drawing.Point(53, 36)
        Me.txtVeWvgaEvFovhL6.Name = "txtVeWvgaEvFovhL6"
        Me.txtVeWvgaEvFovhL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL6.TabIndex = 150
        Me.txtVeWvgaEvFovhL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL75
        '
        Me.txtVeWvgaEvFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL75.Enabled = False
        Me.txtVeWvgaEvFovvL75.Location = New System.Drawing.Point(104, 218)
        Me.txtVeWvgaEvFovvL75.Name = "txtVeWvgaEvFovvL75"
        Me.txtVeWvgaEvFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL75.TabIndex = 189
        Me.txtVeWvgaEvFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL75
        '
        Me.txtVeWvgaEvFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL75.Enabled = False
        Me.txtVeWvgaEvFovhL75.Location = New System.Drawing.Point(53, 218)
        Me.txtVeWvgaEvFovhL75.Name = "txtVeWvgaEvFovhL75"
        Me.txtVeWvgaEvFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL75.TabIndex = 188
        Me.txtVeWvgaEvFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovvL50
        '
        Me.txtVeWvgaEvFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovvL50.Enabled = False
        Me.txtVeWvgaEvFovvL50.Location = New System.Drawing.Point(104, 192)
        Me.txtVeWvgaEvFovvL50.Name = "txtVeWvgaEvFovvL50"
        Me.txtVeWvgaEvFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovvL50.TabIndex = 187
        Me.txtVeWvgaEvFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVeWvgaEvFovhL50
        '
        Me.txtVeWvgaEvFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVeWvgaEvFovhL50.Enabled = False
        Me.txtVeWvgaEvFovhL50.Location = New System.Drawing.Point(53, 192)
        Me.txtVeWvgaEvFovhL50.Name = "txtVeWvgaEvFovhL50"
        Me.txtVeWvgaEvFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVeWvgaEvFovhL50.TabIndex = 186
        Me.txtVeWvgaEvFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL75
        '
        Me.txtVe13MpEvFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL75.Enabled = False
        Me.txtVe13MpEvFovvL75.Location = New System.Drawing.Point(101, 217)
        Me.txtVe13MpEvFovvL75.Name = "txtVe13MpEvFovvL75"
        Me.txtVe13MpEvFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL75.TabIndex = 189
        Me.txtVe13MpEvFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL75
        '
        Me.txtVe13MpEvFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL75.Enabled = False
        Me.txtVe13MpEvFovhL75.Location = New System.Drawing.Point(50, 217)
        Me.txtVe13MpEvFovhL75.Name = "txtVe13MpEvFovhL75"
        Me.txtVe13MpEvFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL75.TabIndex = 188
        Me.txtVe13MpEvFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL50
        '
        Me.txtVe13MpEvFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL50.Enabled = False
        Me.txtVe13MpEvFovvL50.Location = New System.Drawing.Point(101, 191)
        Me.txtVe13MpEvFovvL50.Name = "txtVe13MpEvFovvL50"
        Me.txtVe13MpEvFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL50.TabIndex = 187
        Me.txtVe13MpEvFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL50
        '
        Me.txtVe13MpEvFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL50.Enabled = False
        Me.txtVe13MpEvFovhL50.Location = New System.Drawing.Point(50, 191)
        Me.txtVe13MpEvFovhL50.Name = "txtVe13MpEvFovhL50"
        Me.txtVe13MpEvFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL50.TabIndex = 186
        Me.txtVe13MpEvFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL35
        '
        Me.txtVe13MpEvFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL35.Enabled = False
        Me.txtVe13MpEvFovvL35.Location = New System.Drawing.Point(101, 165)
        Me.txtVe13MpEvFovvL35.Name = "txtVe13MpEvFovvL35"
        Me.txtVe13MpEvFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL35.TabIndex = 161
        Me.txtVe13MpEvFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL6
        '
        Me.txtVe13MpEvWdL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL6.Enabled = False
        Me.txtVe13MpEvWdL6.Location = New System.Drawing.Point(66, 35)
        Me.txtVe13MpEvWdL6.Name = "txtVe13MpEvWdL6"
        Me.txtVe13MpEvWdL6.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL6.TabIndex = 171
        Me.txtVe13MpEvWdL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL35
        '
        Me.txtVe13MpEvFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL35.Enabled = False
        Me.txtVe13MpEvFovhL35.Location = New System.Drawing.Point(50, 165)
        Me.txtVe13MpEvFovhL35.Name = "txtVe13MpEvFovhL35"
        Me.txtVe13MpEvFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL35.TabIndex = 160
        Me.txtVe13MpEvFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL16
        '
        Me.txtVe13MpEvWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL16.Enabled = False
        Me.txtVe13MpEvWdL16.Location = New System.Drawing.Point(66, 113)
        Me.txtVe13MpEvWdL16.Name = "txtVe13MpEvWdL16"
        Me.txtVe13MpEvWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL16.TabIndex = 179
        Me.txtVe13MpEvWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL25
        '
        Me.txtVe13MpEvFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL25.Enabled = False
        Me.txtVe13MpEvFovvL25.Location = New System.Drawing.Point(101, 139)
        Me.txtVe13MpEvFovvL25.Name = "txtVe13MpEvFovvL25"
        Me.txtVe13MpEvFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL25.TabIndex = 159
        Me.txtVe13MpEvFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL12
        '
        Me.txtVe13MpEvWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL12.Enabled = False
        Me.txtVe13MpEvWdL12.Location = New System.Drawing.Point(66, 87)
        Me.txtVe13MpEvWdL12.Name = "txtVe13MpEvWdL12"
        Me.txtVe13MpEvWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL12.TabIndex = 178
        Me.txtVe13MpEvWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL25
        '
        Me.txtVe13MpEvFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL25.Enabled = False
        Me.txtVe13MpEvFovhL25.Location = New System.Drawing.Point(50, 139)
        Me.txtVe13MpEvFovhL25.Name = "txtVe13MpEvFovhL25"
        Me.txtVe13MpEvFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL25.TabIndex = 158
        Me.txtVe13MpEvFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL25
        '
        Me.txtVe13MpEvWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL25.Enabled = False
        Me.txtVe13MpEvWdL25.Location = New System.Drawing.Point(66, 139)
        Me.txtVe13MpEvWdL25.Name = "txtVe13MpEvWdL25"
        Me.txtVe13MpEvWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL25.TabIndex = 180
        Me.txtVe13MpEvWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL16
        '
        Me.txtVe13MpEvFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL16.Enabled = False
        Me.txtVe13MpEvFovvL16.Location = New System.Drawing.Point(101, 113)
        Me.txtVe13MpEvFovvL16.Name = "txtVe13MpEvFovvL16"
        Me.txtVe13MpEvFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL16.TabIndex = 157
        Me.txtVe13MpEvFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL8
        '
        Me.txtVe13MpEvWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL8.Enabled = False
        Me.txtVe13MpEvWdL8.Location = New System.Drawing.Point(66, 61)
        Me.txtVe13MpEvWdL8.Name = "txtVe13MpEvWdL8"
        Me.txtVe13MpEvWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL8.TabIndex = 177
        Me.txtVe13MpEvWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL16
        '
        Me.txtVe13MpEvFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL16.Enabled = False
        Me.txtVe13MpEvFovhL16.Location = New System.Drawing.Point(50, 113)
        Me.txtVe13MpEvFovhL16.Name = "txtVe13MpEvFovhL16"
        Me.txtVe13MpEvFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL16.TabIndex = 156
        Me.txtVe13MpEvFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL35
        '
        Me.txtVe13MpEvWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL35.Enabled = False
        Me.txtVe13MpEvWdL35.Location = New System.Drawing.Point(66, 165)
        Me.txtVe13MpEvWdL35.Name = "txtVe13MpEvWdL35"
        Me.txtVe13MpEvWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL35.TabIndex = 181
        Me.txtVe13MpEvWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL12
        '
        Me.txtVe13MpEvFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL12.Enabled = False
        Me.txtVe13MpEvFovvL12.Location = New System.Drawing.Point(101, 87)
        Me.txtVe13MpEvFovvL12.Name = "txtVe13MpEvFovvL12"
        Me.txtVe13MpEvFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL12.TabIndex = 155
        Me.txtVe13MpEvFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL12
        '
        Me.txtVe13MpEvFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL12.Enabled = False
        Me.txtVe13MpEvFovhL12.Location = New System.Drawing.Point(50, 87)
        Me.txtVe13MpEvFovhL12.Name = "txtVe13MpEvFovhL12"
        Me.txtVe13MpEvFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL12.TabIndex = 154
        Me.txtVe13MpEvFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL8
        '
        Me.txtVe13MpEvFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL8.Enabled = False
        Me.txtVe13MpEvFovvL8.Location = New System.Drawing.Point(101, 61)
        Me.txtVe13MpEvFovvL8.Name = "txtVe13MpEvFovvL8"
        Me.txtVe13MpEvFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL8.TabIndex = 153
        Me.txtVe13MpEvFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL8
        '
        Me.txtVe13MpEvFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL8.Enabled = False
        Me.txtVe13MpEvFovhL8.Location = New System.Drawing.Point(50, 61)
        Me.txtVe13MpEvFovhL8.Name = "txtVe13MpEvFovhL8"
        Me.txtVe13MpEvFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL8.TabIndex = 152
        Me.txtVe13MpEvFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovvL6
        '
        Me.txtVe13MpEvFovvL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovvL6.Enabled = False
        Me.txtVe13MpEvFovvL6.Location = New System.Drawing.Point(101, 35)
        Me.txtVe13MpEvFovvL6.Name = "txtVe13MpEvFovvL6"
        Me.txtVe13MpEvFovvL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovvL6.TabIndex = 151
        Me.txtVe13MpEvFovvL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvFovhL6
        '
        Me.txtVe13MpEvFovhL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvFovhL6.Enabled = False
        Me.txtVe13MpEvFovhL6.Location = New System.Drawing.Point(50, 35)
        Me.txtVe13MpEvFovhL6.Name = "txtVe13MpEvFovhL6"
        Me.txtVe13MpEvFovhL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpEvFovhL6.TabIndex = 150
        Me.txtVe13MpEvFovhL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL50
        '
        Me.txtVe13MpEvWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL50.Enabled = False
        Me.txtVe13MpEvWdL50.Location = New System.Drawing.Point(66, 191)
        Me.txtVe13MpEvWdL50.Name = "txtVe13MpEvWdL50"
        Me.txtVe13MpEvWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL50.TabIndex = 184
        Me.txtVe13MpEvWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpEvWdL75
        '
        Me.txtVe13MpEvWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpEvWdL75.Enabled = False
        Me.txtVe13MpEvWdL75.Location = New System.Drawing.Point(66, 217)
        Me.txtVe13MpEvWdL75.Name = "txtVe13MpEvWdL75"
        Me.txtVe13MpEvWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVe13MpEvWdL75.TabIndex = 185
        Me.txtVe13MpEvWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL75
        '
        Me.txtVe2MpEvFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL75.Enabled = False
        Me.txtVe2MpEvFovvL75.Location = New System.Drawing.Point(103, 218)
        Me.txtVe2MpEvFovvL75.Name = "txtVe2MpEvFovvL75"
        Me.txtVe2MpEvFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL75.TabIndex = 189
        Me.txtVe2MpEvFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL75
        '
        Me.txtVe2MpEvFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL75.Enabled = False
        Me.txtVe2MpEvFovhL75.Location = New System.Drawing.Point(52, 218)
        Me.txtVe2MpEvFovhL75.Name = "txtVe2MpEvFovhL75"
        Me.txtVe2MpEvFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL75.TabIndex = 188
        Me.txtVe2MpEvFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL50
        '
        Me.txtVe2MpEvFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL50.Enabled = False
        Me.txtVe2MpEvFovvL50.Location = New System.Drawing.Point(103, 192)
        Me.txtVe2MpEvFovvL50.Name = "txtVe2MpEvFovvL50"
        Me.txtVe2MpEvFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL50.TabIndex = 187
        Me.txtVe2MpEvFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL50
        '
        Me.txtVe2MpEvFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL50.Enabled = False
        Me.txtVe2MpEvFovhL50.Location = New System.Drawing.Point(52, 192)
        Me.txtVe2MpEvFovhL50.Name = "txtVe2MpEvFovhL50"
        Me.txtVe2MpEvFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL50.TabIndex = 186
        Me.txtVe2MpEvFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL35
        '
        Me.txtVe2MpEvFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL35.Enabled = False
        Me.txtVe2MpEvFovvL35.Location = New System.Drawing.Point(103, 166)
        Me.txtVe2MpEvFovvL35.Name = "txtVe2MpEvFovvL35"
        Me.txtVe2MpEvFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL35.TabIndex = 161
        Me.txtVe2MpEvFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL6
        '
        Me.txtVe2MpEvWdL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL6.Enabled = False
        Me.txtVe2MpEvWdL6.Location = New System.Drawing.Point(68, 36)
        Me.txtVe2MpEvWdL6.Name = "txtVe2MpEvWdL6"
        Me.txtVe2MpEvWdL6.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL6.TabIndex = 171
        Me.txtVe2MpEvWdL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL35
        '
        Me.txtVe2MpEvFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL35.Enabled = False
        Me.txtVe2MpEvFovhL35.Location = New System.Drawing.Point(52, 166)
        Me.txtVe2MpEvFovhL35.Name = "txtVe2MpEvFovhL35"
        Me.txtVe2MpEvFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL35.TabIndex = 160
        Me.txtVe2MpEvFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL16
        '
        Me.txtVe2MpEvWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL16.Enabled = False
        Me.txtVe2MpEvWdL16.Location = New System.Drawing.Point(68, 114)
        Me.txtVe2MpEvWdL16.Name = "txtVe2MpEvWdL16"
        Me.txtVe2MpEvWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL16.TabIndex = 179
        Me.txtVe2MpEvWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL25
        '
        Me.txtVe2MpEvFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL25.Enabled = False
        Me.txtVe2MpEvFovvL25.Location = New System.Drawing.Point(103, 140)
        Me.txtVe2MpEvFovvL25.Name = "txtVe2MpEvFovvL25"
        Me.txtVe2MpEvFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL25.TabIndex = 159
        Me.txtVe2MpEvFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL12
        '
        Me.txtVe2MpEvWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL12.Enabled = False
        Me.txtVe2MpEvWdL12.Location = New System.Drawing.Point(68, 88)
        Me.txtVe2MpEvWdL12.Name = "txtVe2MpEvWdL12"
        Me.txtVe2MpEvWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL12.TabIndex = 178
        Me.txtVe2MpEvWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL25
        '
        Me.txtVe2MpEvFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL25.Enabled = False
        Me.txtVe2MpEvFovhL25.Location = New System.Drawing.Point(52, 140)
        Me.txtVe2MpEvFovhL25.Name = "txtVe2MpEvFovhL25"
        Me.txtVe2MpEvFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL25.TabIndex = 158
        Me.txtVe2MpEvFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL25
        '
        Me.txtVe2MpEvWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL25.Enabled = False
        Me.txtVe2MpEvWdL25.Location = New System.Drawing.Point(68, 140)
        Me.txtVe2MpEvWdL25.Name = "txtVe2MpEvWdL25"
        Me.txtVe2MpEvWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL25.TabIndex = 180
        Me.txtVe2MpEvWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL16
        '
        Me.txtVe2MpEvFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL16.Enabled = False
        Me.txtVe2MpEvFovvL16.Location = New System.Drawing.Point(103, 114)
        Me.txtVe2MpEvFovvL16.Name = "txtVe2MpEvFovvL16"
        Me.txtVe2MpEvFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL16.TabIndex = 157
        Me.txtVe2MpEvFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL8
        '
        Me.txtVe2MpEvWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL8.Enabled = False
        Me.txtVe2MpEvWdL8.Location = New System.Drawing.Point(68, 62)
        Me.txtVe2MpEvWdL8.Name = "txtVe2MpEvWdL8"
        Me.txtVe2MpEvWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL8.TabIndex = 177
        Me.txtVe2MpEvWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL16
        '
        Me.txtVe2MpEvFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL16.Enabled = False
        Me.txtVe2MpEvFovhL16.Location = New System.Drawing.Point(52, 114)
        Me.txtVe2MpEvFovhL16.Name = "txtVe2MpEvFovhL16"
        Me.txtVe2MpEvFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL16.TabIndex = 156
        Me.txtVe2MpEvFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL35
        '
        Me.txtVe2MpEvWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL35.Enabled = False
        Me.txtVe2MpEvWdL35.Location = New System.Drawing.Point(68, 166)
        Me.txtVe2MpEvWdL35.Name = "txtVe2MpEvWdL35"
        Me.txtVe2MpEvWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL35.TabIndex = 181
        Me.txtVe2MpEvWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL12
        '
        Me.txtVe2MpEvFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL12.Enabled = False
        Me.txtVe2MpEvFovvL12.Location = New System.Drawing.Point(103, 88)
        Me.txtVe2MpEvFovvL12.Name = "txtVe2MpEvFovvL12"
        Me.txtVe2MpEvFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL12.TabIndex = 155
        Me.txtVe2MpEvFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL12
        '
        Me.txtVe2MpEvFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL12.Enabled = False
        Me.txtVe2MpEvFovhL12.Location = New System.Drawing.Point(52, 88)
        Me.txtVe2MpEvFovhL12.Name = "txtVe2MpEvFovhL12"
        Me.txtVe2MpEvFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL12.TabIndex = 154
        Me.txtVe2MpEvFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL8
        '
        Me.txtVe2MpEvFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL8.Enabled = False
        Me.txtVe2MpEvFovvL8.Location = New System.Drawing.Point(103, 62)
        Me.txtVe2MpEvFovvL8.Name = "txtVe2MpEvFovvL8"
        Me.txtVe2MpEvFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL8.TabIndex = 153
        Me.txtVe2MpEvFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL8
        '
        Me.txtVe2MpEvFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL8.Enabled = False
        Me.txtVe2MpEvFovhL8.Location = New System.Drawing.Point(52, 62)
        Me.txtVe2MpEvFovhL8.Name = "txtVe2MpEvFovhL8"
        Me.txtVe2MpEvFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL8.TabIndex = 152
        Me.txtVe2MpEvFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovvL6
        '
        Me.txtVe2MpEvFovvL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovvL6.Enabled = False
        Me.txtVe2MpEvFovvL6.Location = New System.Drawing.Point(103, 36)
        Me.txtVe2MpEvFovvL6.Name = "txtVe2MpEvFovvL6"
        Me.txtVe2MpEvFovvL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovvL6.TabIndex = 151
        Me.txtVe2MpEvFovvL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvFovhL6
        '
        Me.txtVe2MpEvFovhL6.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvFovhL6.Enabled = False
        Me.txtVe2MpEvFovhL6.Location = New System.Drawing.Point(52, 36)
        Me.txtVe2MpEvFovhL6.Name = "txtVe2MpEvFovhL6"
        Me.txtVe2MpEvFovhL6.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpEvFovhL6.TabIndex = 150
        Me.txtVe2MpEvFovhL6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL50
        '
        Me.txtVe2MpEvWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL50.Enabled = False
        Me.txtVe2MpEvWdL50.Location = New System.Drawing.Point(68, 192)
        Me.txtVe2MpEvWdL50.Name = "txtVe2MpEvWdL50"
        Me.txtVe2MpEvWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL50.TabIndex = 184
        Me.txtVe2MpEvWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpEvWdL75
        '
        Me.txtVe2MpEvWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpEvWdL75.Enabled = False
        Me.txtVe2MpEvWdL75.Location = New System.Drawing.Point(68, 218)
        Me.txtVe2MpEvWdL75.Name = "txtVe2MpEvWdL75"
        Me.txtVe2MpEvWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpEvWdL75.TabIndex = 185
        Me.txtVe2MpEvWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL75
        '
        Me.txtVe13MpCoFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL75.Enabled = False
        Me.txtVe13MpCoFovvL75.Location = New System.Drawing.Point(101, 217)
        Me.txtVe13MpCoFovvL75.Name = "txtVe13MpCoFovvL75"
        Me.txtVe13MpCoFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL75.TabIndex = 205
        Me.txtVe13MpCoFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL75
        '
        Me.txtVe13MpCoFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL75.Enabled = False
        Me.txtVe13MpCoFovhL75.Location = New System.Drawing.Point(50, 217)
        Me.txtVe13MpCoFovhL75.Name = "txtVe13MpCoFovhL75"
        Me.txtVe13MpCoFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL75.TabIndex = 204
        Me.txtVe13MpCoFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL50
        '
        Me.txtVe13MpCoFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL50.Enabled = False
        Me.txtVe13MpCoFovvL50.Location = New System.Drawing.Point(101, 191)
        Me.txtVe13MpCoFovvL50.Name = "txtVe13MpCoFovvL50"
        Me.txtVe13MpCoFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL50.TabIndex = 203
        Me.txtVe13MpCoFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL50
        '
        Me.txtVe13MpCoFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL50.Enabled = False
        Me.txtVe13MpCoFovhL50.Location = New System.Drawing.Point(50, 191)
        Me.txtVe13MpCoFovhL50.Name = "txtVe13MpCoFovhL50"
        Me.txtVe13MpCoFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL50.TabIndex = 202
        Me.txtVe13MpCoFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL35
        '
        Me.txtVe13MpCoFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL35.Enabled = False
        Me.txtVe13MpCoFovvL35.Location = New System.Drawing.Point(101, 165)
        Me.txtVe13MpCoFovvL35.Name = "txtVe13MpCoFovvL35"
        Me.txtVe13MpCoFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL35.TabIndex = 201
        Me.txtVe13MpCoFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL35
        '
        Me.txtVe13MpCoFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL35.Enabled = False
        Me.txtVe13MpCoFovhL35.Location = New System.Drawing.Point(50, 165)
        Me.txtVe13MpCoFovhL35.Name = "txtVe13MpCoFovhL35"
        Me.txtVe13MpCoFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL35.TabIndex = 200
        Me.txtVe13MpCoFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL25
        '
        Me.txtVe13MpCoFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL25.Enabled = False
        Me.txtVe13MpCoFovvL25.Location = New System.Drawing.Point(101, 139)
        Me.txtVe13MpCoFovvL25.Name = "txtVe13MpCoFovvL25"
        Me.txtVe13MpCoFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL25.TabIndex = 199
        Me.txtVe13MpCoFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL25
        '
        Me.txtVe13MpCoFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL25.Enabled = False
        Me.txtVe13MpCoFovhL25.Location = New System.Drawing.Point(50, 139)
        Me.txtVe13MpCoFovhL25.Name = "txtVe13MpCoFovhL25"
        Me.txtVe13MpCoFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL25.TabIndex = 198
        Me.txtVe13MpCoFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL16
        '
        Me.txtVe13MpCoFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL16.Enabled = False
        Me.txtVe13MpCoFovvL16.Location = New System.Drawing.Point(101, 113)
        Me.txtVe13MpCoFovvL16.Name = "txtVe13MpCoFovvL16"
        Me.txtVe13MpCoFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL16.TabIndex = 197
        Me.txtVe13MpCoFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL16
        '
        Me.txtVe13MpCoFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL16.Enabled = False
        Me.txtVe13MpCoFovhL16.Location = New System.Drawing.Point(50, 113)
        Me.txtVe13MpCoFovhL16.Name = "txtVe13MpCoFovhL16"
        Me.txtVe13MpCoFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL16.TabIndex = 196
        Me.txtVe13MpCoFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL12
        '
        Me.txtVe13MpCoFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL12.Enabled = False
        Me.txtVe13MpCoFovvL12.Location = New System.Drawing.Point(101, 87)
        Me.txtVe13MpCoFovvL12.Name = "txtVe13MpCoFovvL12"
        Me.txtVe13MpCoFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL12.TabIndex = 195
        Me.txtVe13MpCoFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL12
        '
        Me.txtVe13MpCoFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL12.Enabled = False
        Me.txtVe13MpCoFovhL12.Location = New System.Drawing.Point(50, 87)
        Me.txtVe13MpCoFovhL12.Name = "txtVe13MpCoFovhL12"
        Me.txtVe13MpCoFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL12.TabIndex = 194
        Me.txtVe13MpCoFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL8
        '
        Me.txtVe13MpCoFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL8.Enabled = False
        Me.txtVe13MpCoFovvL8.Location = New System.Drawing.Point(101, 61)
        Me.txtVe13MpCoFovvL8.Name = "txtVe13MpCoFovvL8"
        Me.txtVe13MpCoFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL8.TabIndex = 193
        Me.txtVe13MpCoFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL8
        '
        Me.txtVe13MpCoFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL8.Enabled = False
        Me.txtVe13MpCoFovhL8.Location = New System.Drawing.Point(50, 61)
        Me.txtVe13MpCoFovhL8.Name = "txtVe13MpCoFovhL8"
        Me.txtVe13MpCoFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL8.TabIndex = 192
        Me.txtVe13MpCoFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovvL5
        '
        Me.txtVe13MpCoFovvL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovvL5.Enabled = False
        Me.txtVe13MpCoFovvL5.Location = New System.Drawing.Point(101, 35)
        Me.txtVe13MpCoFovvL5.Name = "txtVe13MpCoFovvL5"
        Me.txtVe13MpCoFovvL5.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovvL5.TabIndex = 191
        Me.txtVe13MpCoFovvL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpCoFovhL5
        '
        Me.txtVe13MpCoFovhL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpCoFovhL5.Enabled = False
        Me.txtVe13MpCoFovhL5.Location = New System.Drawing.Point(50, 35)
        Me.txtVe13MpCoFovhL5.Name = "txtVe13MpCoFovhL5"
        Me.txtVe13MpCoFovhL5.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpCoFovhL5.TabIndex = 190
        Me.txtVe13MpCoFovhL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL75
        '
        Me.txtVe2MpCoFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL75.Enabled = False
        Me.txtVe2MpCoFovvL75.Location = New System.Drawing.Point(103, 217)
        Me.txtVe2MpCoFovvL75.Name = "txtVe2MpCoFovvL75"
        Me.txtVe2MpCoFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL75.TabIndex = 205
        Me.txtVe2MpCoFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL8
        '
        Me.txtVe2MpCoWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL8.Enabled = False
        Me.txtVe2MpCoWdL8.Location = New System.Drawing.Point(71, 61)
        Me.txtVe2MpCoWdL8.Name = "txtVe2MpCoWdL8"
        Me.txtVe2MpCoWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL8.TabIndex = 228
        Me.txtVe2MpCoWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL75
        '
        Me.txtVe2MpCoFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL75.Enabled = False
        Me.txtVe2MpCoFovhL75.Location = New System.Drawing.Point(52, 217)
        Me.txtVe2MpCoFovhL75.Name = "txtVe2MpCoFovhL75"
        Me.txtVe2MpCoFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL75.TabIndex = 204
        Me.txtVe2MpCoFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL16
        '
        Me.txtVe2MpCoWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL16.Enabled = False
        Me.txtVe2MpCoWdL16.Location = New System.Drawing.Point(71, 113)
        Me.txtVe2MpCoWdL16.Name = "txtVe2MpCoWdL16"
        Me.txtVe2MpCoWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL16.TabIndex = 230
        Me.txtVe2MpCoWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL50
        '
        Me.txtVe2MpCoFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL50.Enabled = False
        Me.txtVe2MpCoFovvL50.Location = New System.Drawing.Point(103, 191)
        Me.txtVe2MpCoFovvL50.Name = "txtVe2MpCoFovvL50"
        Me.txtVe2MpCoFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL50.TabIndex = 203
        Me.txtVe2MpCoFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL12
        '
        Me.txtVe2MpCoWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL12.Enabled = False
        Me.txtVe2MpCoWdL12.Location = New System.Drawing.Point(71, 87)
        Me.txtVe2MpCoWdL12.Name = "txtVe2MpCoWdL12"
        Me.txtVe2MpCoWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL12.TabIndex = 229
        Me.txtVe2MpCoWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL50
        '
        Me.txtVe2MpCoFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL50.Enabled = False
        Me.txtVe2MpCoFovhL50.Location = New System.Drawing.Point(52, 191)
        Me.txtVe2MpCoFovhL50.Name = "txtVe2MpCoFovhL50"
        Me.txtVe2MpCoFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL50.TabIndex = 202
        Me.txtVe2MpCoFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL25
        '
        Me.txtVe2MpCoWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL25.Enabled = False
        Me.txtVe2MpCoWdL25.Location = New System.Drawing.Point(71, 139)
        Me.txtVe2MpCoWdL25.Name = "txtVe2MpCoWdL25"
        Me.txtVe2MpCoWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL25.TabIndex = 231
        Me.txtVe2MpCoWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL35
        '
        Me.txtVe2MpCoFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL35.Enabled = False
        Me.txtVe2MpCoFovvL35.Location = New System.Drawing.Point(103, 165)
        Me.txtVe2MpCoFovvL35.Name = "txtVe2MpCoFovvL35"
        Me.txtVe2MpCoFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL35.TabIndex = 201
        Me.txtVe2MpCoFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL35
        '
        Me.txtVe2MpCoWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL35.Enabled = False
        Me.txtVe2MpCoWdL35.Location = New System.Drawing.Point(71, 165)
        Me.txtVe2MpCoWdL35.Name = "txtVe2MpCoWdL35"
        Me.txtVe2MpCoWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL35.TabIndex = 232
        Me.txtVe2MpCoWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL35
        '
        Me.txtVe2MpCoFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL35.Enabled = False
        Me.txtVe2MpCoFovhL35.Location = New System.Drawing.Point(52, 165)
        Me.txtVe2MpCoFovhL35.Name = "txtVe2MpCoFovhL35"
        Me.txtVe2MpCoFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL35.TabIndex = 200
        Me.txtVe2MpCoFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL25
        '
        Me.txtVe2MpCoFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL25.Enabled = False
        Me.txtVe2MpCoFovvL25.Location = New System.Drawing.Point(103, 139)
        Me.txtVe2MpCoFovvL25.Name = "txtVe2MpCoFovvL25"
        Me.txtVe2MpCoFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL25.TabIndex = 199
        Me.txtVe2MpCoFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL25
        '
        Me.txtVe2MpCoFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL25.Enabled = False
        Me.txtVe2MpCoFovhL25.Location = New System.Drawing.Point(52, 139)
        Me.txtVe2MpCoFovhL25.Name = "txtVe2MpCoFovhL25"
        Me.txtVe2MpCoFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL25.TabIndex = 198
        Me.txtVe2MpCoFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL16
        '
        Me.txtVe2MpCoFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL16.Enabled = False
        Me.txtVe2MpCoFovvL16.Location = New System.Drawing.Point(103, 113)
        Me.txtVe2MpCoFovvL16.Name = "txtVe2MpCoFovvL16"
        Me.txtVe2MpCoFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL16.TabIndex = 197
        Me.txtVe2MpCoFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL16
        '
        Me.txtVe2MpCoFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL16.Enabled = False
        Me.txtVe2MpCoFovhL16.Location = New System.Drawing.Point(52, 113)
        Me.txtVe2MpCoFovhL16.Name = "txtVe2MpCoFovhL16"
        Me.txtVe2MpCoFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL16.TabIndex = 196
        Me.txtVe2MpCoFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL12
        '
        Me.txtVe2MpCoFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL12.Enabled = False
        Me.txtVe2MpCoFovvL12.Location = New System.Drawing.Point(103, 87)
        Me.txtVe2MpCoFovvL12.Name = "txtVe2MpCoFovvL12"
        Me.txtVe2MpCoFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL12.TabIndex = 195
        Me.txtVe2MpCoFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL12
        '
        Me.txtVe2MpCoFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL12.Enabled = False
        Me.txtVe2MpCoFovhL12.Location = New System.Drawing.Point(52, 87)
        Me.txtVe2MpCoFovhL12.Name = "txtVe2MpCoFovhL12"
        Me.txtVe2MpCoFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL12.TabIndex = 194
        Me.txtVe2MpCoFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL5
        '
        Me.txtVe2MpCoWdL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL5.Enabled = False
        Me.txtVe2MpCoWdL5.Location = New System.Drawing.Point(71, 35)
        Me.txtVe2MpCoWdL5.Name = "txtVe2MpCoWdL5"
        Me.txtVe2MpCoWdL5.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL5.TabIndex = 222
        Me.txtVe2MpCoWdL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL8
        '
        Me.txtVe2MpCoFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL8.Enabled = False
        Me.txtVe2MpCoFovvL8.Location = New System.Drawing.Point(103, 61)
        Me.txtVe2MpCoFovvL8.Name = "txtVe2MpCoFovvL8"
        Me.txtVe2MpCoFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL8.TabIndex = 193
        Me.txtVe2MpCoFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL8
        '
        Me.txtVe2MpCoFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL8.Enabled = False
        Me.txtVe2MpCoFovhL8.Location = New System.Drawing.Point(52, 61)
        Me.txtVe2MpCoFovhL8.Name = "txtVe2MpCoFovhL8"
        Me.txtVe2MpCoFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL8.TabIndex = 192
        Me.txtVe2MpCoFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL50
        '
        Me.txtVe2MpCoWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL50.Enabled = False
        Me.txtVe2MpCoWdL50.Location = New System.Drawing.Point(71, 191)
        Me.txtVe2MpCoWdL50.Name = "txtVe2MpCoWdL50"
        Me.txtVe2MpCoWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL50.TabIndex = 235
        Me.txtVe2MpCoWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovvL5
        '
        Me.txtVe2MpCoFovvL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovvL5.Enabled = False
        Me.txtVe2MpCoFovvL5.Location = New System.Drawing.Point(103, 35)
        Me.txtVe2MpCoFovvL5.Name = "txtVe2MpCoFovvL5"
        Me.txtVe2MpCoFovvL5.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovvL5.TabIndex = 191
        Me.txtVe2MpCoFovvL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoWdL75
        '
        Me.txtVe2MpCoWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoWdL75.Enabled = False
        Me.txtVe2MpCoWdL75.Location = New System.Drawing.Point(71, 217)
        Me.txtVe2MpCoWdL75.Name = "txtVe2MpCoWdL75"
        Me.txtVe2MpCoWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtVe2MpCoWdL75.TabIndex = 236
        Me.txtVe2MpCoWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpCoFovhL5
        '
        Me.txtVe2MpCoFovhL5.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpCoFovhL5.Enabled = False
        Me.txtVe2MpCoFovhL5.Location = New System.Drawing.Point(52, 35)
        Me.txtVe2MpCoFovhL5.Name = "txtVe2MpCoFovhL5"
        Me.txtVe2MpCoFovhL5.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpCoFovhL5.TabIndex = 190
        Me.txtVe2MpCoFovhL5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovvL8
        '
        Me.txtVe13MpTaFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovvL8.Enabled = False
        Me.txtVe13MpTaFovvL8.Location = New System.Drawing.Point(102, 36)
        Me.txtVe13MpTaFovvL8.Name = "txtVe13MpTaFovvL8"
        Me.txtVe13MpTaFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovvL8.TabIndex = 191
        Me.txtVe13MpTaFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovhL8
        '
        Me.txtVe13MpTaFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovhL8.Enabled = False
        Me.txtVe13MpTaFovhL8.Location = New System.Drawing.Point(51, 36)
        Me.txtVe13MpTaFovhL8.Name = "txtVe13MpTaFovhL8"
        Me.txtVe13MpTaFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovhL8.TabIndex = 190
        Me.txtVe13MpTaFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovvL16
        '
        Me.txtVe13MpTaFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovvL16.Enabled = False
        Me.txtVe13MpTaFovvL16.Location = New System.Drawing.Point(102, 62)
        Me.txtVe13MpTaFovvL16.Name = "txtVe13MpTaFovvL16"
        Me.txtVe13MpTaFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovvL16.TabIndex = 270
        Me.txtVe13MpTaFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovhL16
        '
        Me.txtVe13MpTaFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovhL16.Enabled = False
        Me.txtVe13MpTaFovhL16.Location = New System.Drawing.Point(51, 62)
        Me.txtVe13MpTaFovhL16.Name = "txtVe13MpTaFovhL16"
        Me.txtVe13MpTaFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovhL16.TabIndex = 269
        Me.txtVe13MpTaFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovvL50
        '
        Me.txtVe13MpTaFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovvL50.Enabled = False
        Me.txtVe13MpTaFovvL50.Location = New System.Drawing.Point(102, 114)
        Me.txtVe13MpTaFovvL50.Name = "txtVe13MpTaFovvL50"
        Me.txtVe13MpTaFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovvL50.TabIndex = 274
        Me.txtVe13MpTaFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovhL50
        '
        Me.txtVe13MpTaFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovhL50.Enabled = False
        Me.txtVe13MpTaFovhL50.Location = New System.Drawing.Point(51, 114)
        Me.txtVe13MpTaFovhL50.Name = "txtVe13MpTaFovhL50"
        Me.txtVe13MpTaFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovhL50.TabIndex = 273
        Me.txtVe13MpTaFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovvL25
        '
        Me.txtVe13MpTaFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovvL25.Enabled = False
        Me.txtVe13MpTaFovvL25.Location = New System.Drawing.Point(102, 88)
        Me.txtVe13MpTaFovvL25.Name = "txtVe13MpTaFovvL25"
        Me.txtVe13MpTaFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovvL25.TabIndex = 272
        Me.txtVe13MpTaFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe13MpTaFovhL25
        '
        Me.txtVe13MpTaFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe13MpTaFovhL25.Enabled = False
        Me.txtVe13MpTaFovhL25.Location = New System.Drawing.Point(51, 88)
        Me.txtVe13MpTaFovhL25.Name = "txtVe13MpTaFovhL25"
        Me.txtVe13MpTaFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtVe13MpTaFovhL25.TabIndex = 271
        Me.txtVe13MpTaFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVe2MpTaFovvL50
        '
        Me.txtVe2MpTaFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtVe2MpTaFovvL50.Enabled = False
        Me.txtVe2MpTaFovvL50.Location = New System.Drawing.Point(101, 114)
        Me.txtVe2MpTaFovvL50.Name = "txtVe2MpTaFovvL50"
        Me.txtVe2MpTaFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtVe2MpTaFovvL50.TabIndex = 274
    End Sub
End Class
