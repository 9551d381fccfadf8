Partial Class Form1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.txtIvuWvgaEvFovvL25.Name = "txtIvuWvgaEvFovvL25"
        Me.txtIvuWvgaEvFovvL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL25.TabIndex = 159
        Me.txtIvuWvgaEvFovvL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL12
        '
        Me.txtIvuWvgaEvWdL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL12.Enabled = False
        Me.txtIvuWvgaEvWdL12.Location = New System.Drawing.Point(69, 88)
        Me.txtIvuWvgaEvWdL12.Name = "txtIvuWvgaEvWdL12"
        Me.txtIvuWvgaEvWdL12.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL12.TabIndex = 178
        Me.txtIvuWvgaEvWdL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovhL25
        '
        Me.txtIvuWvgaEvFovhL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL25.Enabled = False
        Me.txtIvuWvgaEvFovhL25.Location = New System.Drawing.Point(53, 140)
        Me.txtIvuWvgaEvFovhL25.Name = "txtIvuWvgaEvFovhL25"
        Me.txtIvuWvgaEvFovhL25.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL25.TabIndex = 158
        Me.txtIvuWvgaEvFovhL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL25
        '
        Me.txtIvuWvgaEvWdL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL25.Enabled = False
        Me.txtIvuWvgaEvWdL25.Location = New System.Drawing.Point(69, 140)
        Me.txtIvuWvgaEvWdL25.Name = "txtIvuWvgaEvWdL25"
        Me.txtIvuWvgaEvWdL25.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL25.TabIndex = 180
        Me.txtIvuWvgaEvWdL25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovvL16
        '
        Me.txtIvuWvgaEvFovvL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL16.Enabled = False
        Me.txtIvuWvgaEvFovvL16.Location = New System.Drawing.Point(104, 114)
        Me.txtIvuWvgaEvFovvL16.Name = "txtIvuWvgaEvFovvL16"
        Me.txtIvuWvgaEvFovvL16.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL16.TabIndex = 157
        Me.txtIvuWvgaEvFovvL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL8
        '
        Me.txtIvuWvgaEvWdL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL8.Enabled = False
        Me.txtIvuWvgaEvWdL8.Location = New System.Drawing.Point(69, 62)
        Me.txtIvuWvgaEvWdL8.Name = "txtIvuWvgaEvWdL8"
        Me.txtIvuWvgaEvWdL8.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL8.TabIndex = 177
        Me.txtIvuWvgaEvWdL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovhL16
        '
        Me.txtIvuWvgaEvFovhL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL16.Enabled = False
        Me.txtIvuWvgaEvFovhL16.Location = New System.Drawing.Point(53, 114)
        Me.txtIvuWvgaEvFovhL16.Name = "txtIvuWvgaEvFovhL16"
        Me.txtIvuWvgaEvFovhL16.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL16.TabIndex = 156
        Me.txtIvuWvgaEvFovhL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL35
        '
        Me.txtIvuWvgaEvWdL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL35.Enabled = False
        Me.txtIvuWvgaEvWdL35.Location = New System.Drawing.Point(69, 166)
        Me.txtIvuWvgaEvWdL35.Name = "txtIvuWvgaEvWdL35"
        Me.txtIvuWvgaEvWdL35.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL35.TabIndex = 181
        Me.txtIvuWvgaEvWdL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovvL12
        '
        Me.txtIvuWvgaEvFovvL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL12.Enabled = False
        Me.txtIvuWvgaEvFovvL12.Location = New System.Drawing.Point(104, 88)
        Me.txtIvuWvgaEvFovvL12.Name = "txtIvuWvgaEvFovvL12"
        Me.txtIvuWvgaEvFovvL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL12.TabIndex = 155
        Me.txtIvuWvgaEvFovvL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(6, 166)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(41, 20)
        Me.Label99.TabIndex = 176
        Me.Label99.Text = "35 mm"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvFovhL12
        '
        Me.txtIvuWvgaEvFovhL12.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL12.Enabled = False
        Me.txtIvuWvgaEvFovhL12.Location = New System.Drawing.Point(53, 88)
        Me.txtIvuWvgaEvFovhL12.Name = "txtIvuWvgaEvFovhL12"
        Me.txtIvuWvgaEvFovhL12.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL12.TabIndex = 154
        Me.txtIvuWvgaEvFovhL12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(6, 140)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(41, 20)
        Me.Label100.TabIndex = 175
        Me.Label100.Text = "25 mm"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvFovvL8
        '
        Me.txtIvuWvgaEvFovvL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL8.Enabled = False
        Me.txtIvuWvgaEvFovvL8.Location = New System.Drawing.Point(104, 62)
        Me.txtIvuWvgaEvFovvL8.Name = "txtIvuWvgaEvFovvL8"
        Me.txtIvuWvgaEvFovvL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL8.TabIndex = 153
        Me.txtIvuWvgaEvFovvL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(6, 114)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(41, 20)
        Me.Label101.TabIndex = 174
        Me.Label101.Text = "16 mm"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvFovhL8
        '
        Me.txtIvuWvgaEvFovhL8.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL8.Enabled = False
        Me.txtIvuWvgaEvFovhL8.Location = New System.Drawing.Point(53, 62)
        Me.txtIvuWvgaEvFovhL8.Name = "txtIvuWvgaEvFovhL8"
        Me.txtIvuWvgaEvFovhL8.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL8.TabIndex = 152
        Me.txtIvuWvgaEvFovhL8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(6, 88)
        Me.Label102.Name = "Label102"
        Me.Label102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label102.Size = New System.Drawing.Size(41, 20)
        Me.Label102.TabIndex = 173
        Me.Label102.Text = "12 mm"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvFovvL4
        '
        Me.txtIvuWvgaEvFovvL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL4.Enabled = False
        Me.txtIvuWvgaEvFovvL4.Location = New System.Drawing.Point(104, 36)
        Me.txtIvuWvgaEvFovvL4.Name = "txtIvuWvgaEvFovvL4"
        Me.txtIvuWvgaEvFovvL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL4.TabIndex = 151
        Me.txtIvuWvgaEvFovvL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(6, 62)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(41, 20)
        Me.Label103.TabIndex = 172
        Me.Label103.Text = "8 mm"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvFovhL4
        '
        Me.txtIvuWvgaEvFovhL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL4.Enabled = False
        Me.txtIvuWvgaEvFovhL4.Location = New System.Drawing.Point(53, 36)
        Me.txtIvuWvgaEvFovhL4.Name = "txtIvuWvgaEvFovhL4"
        Me.txtIvuWvgaEvFovhL4.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL4.TabIndex = 150
        Me.txtIvuWvgaEvFovhL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(6, 36)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(41, 20)
        Me.Label104.TabIndex = 170
        Me.Label104.Text = "6 mm"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtIvuWvgaEvWdL50
        '
        Me.txtIvuWvgaEvWdL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL50.Enabled = False
        Me.txtIvuWvgaEvWdL50.Location = New System.Drawing.Point(69, 192)
        Me.txtIvuWvgaEvWdL50.Name = "txtIvuWvgaEvWdL50"
        Me.txtIvuWvgaEvWdL50.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL50.TabIndex = 184
        Me.txtIvuWvgaEvWdL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL75
        '
        Me.txtIvuWvgaEvWdL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL75.Enabled = False
        Me.txtIvuWvgaEvWdL75.Location = New System.Drawing.Point(69, 218)
        Me.txtIvuWvgaEvWdL75.Name = "txtIvuWvgaEvWdL75"
        Me.txtIvuWvgaEvWdL75.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL75.TabIndex = 185
        Me.txtIvuWvgaEvWdL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(6, 218)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(41, 20)
        Me.Label105.TabIndex = 183
        Me.Label105.Text = "75 mm"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(6, 192)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(41, 20)
        Me.Label106.TabIndex = 182
        Me.Label106.Text = "50 mm"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox14
        '
        Me.GroupBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox14.Controls.Add(Me.lbl6)
        Me.GroupBox14.Controls.Add(Me.lbl5)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL75)
        Me.GroupBox14.Controls.Add(Me.lbl4)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL75)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL50)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL50)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL25)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL25)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL12)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL12)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL8)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL8)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovvL4)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmFovhL4)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL4)
        Me.GroupBox14.Controls.Add(Me.Label44)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL8)
        Me.GroupBox14.Controls.Add(Me.Label45)
        Me.GroupBox14.Controls.Add(Me.Label73)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL12)
        Me.GroupBox14.Controls.Add(Me.Label75)
        Me.GroupBox14.Controls.Add(Me.Label76)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL25)
        Me.GroupBox14.Controls.Add(Me.Label77)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL50)
        Me.GroupBox14.Controls.Add(Me.txtIvuWvgaCmWdL75)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 245)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(165, 200)
        Me.GroupBox14.TabIndex = 128
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Standard C-mount Lens"
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(61, 22)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(78, 12)
        Me.lbl6.TabIndex = 139
        Me.lbl6.Text = "Working Distance"
        '
        'lbl5
        '
        Me.lbl5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(102, 21)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(47, 12)
        Me.lbl5.TabIndex = 141
        Me.lbl5.Text = "Vertical"
        Me.lbl5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(51, 21)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(47, 12)
        Me.lbl4.TabIndex = 140
        Me.lbl4.Text = "Horizontal"
        Me.lbl4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(6, 139)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 20)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "50 mm"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(6, 37)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 20)
        Me.Label45.TabIndex = 38
        Me.Label45.Text = "4 mm"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(6, 165)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(41, 20)
        Me.Label73.TabIndex = 43
        Me.Label73.Text = "75 mm"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(6, 63)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(41, 20)
        Me.Label75.TabIndex = 39
        Me.Label75.Text = "8 mm"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(6, 115)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(41, 20)
        Me.Label76.TabIndex = 41
        Me.Label76.Text = "25 mm"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(6, 89)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(41, 20)
        Me.Label77.TabIndex = 40
        Me.Label77.Text = "12 mm"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.lbl3)
        Me.GroupBox13.Controls.Add(Me.lbl2)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL25)
        Me.GroupBox13.Controls.Add(Me.lbl1)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL25)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL16)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL16)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL12)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL12)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL8)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL8)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL6)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL6)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovvL4)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvFovhL4)
        Me.GroupBox13.Controls.Add(Me.Label4)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL25)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL4)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL6)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL16)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.Label9)
        Me.GroupBox13.Controls.Add(Me.Label7)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL12)
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.txtIvuWvgaMvWdL8)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(165, 200)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Microvideo Lens"
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(61, 22)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(78, 12)
        Me.lbl3.TabIndex = 142
        Me.lbl3.Text = "Working Distance"
        '
        'lbl2
        '
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(102, 22)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(47, 12)
        Me.lbl2.TabIndex = 139
        Me.lbl2.Text = "Vertical"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(51, 22)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(47, 12)
        Me.lbl1.TabIndex = 138
        Me.lbl1.Text = "Horizontal"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Screenshot_21
        Me.PictureBox3.Location = New System.Drawing.Point(732, 548)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(358, 243)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 277
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.b_3128677
        Me.PictureBox1.Location = New System.Drawing.Point(684, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(407, 101)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(626, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 278
        Me.Label2.Text = "mm"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.SystemColors.Window
        Me.Label93.Location = New System.Drawing.Point(472, 80)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(23, 13)
        Me.Label93.TabIndex = 279
        Me.Label93.Text = "mm"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label94.Location = New System.Drawing.Point(913, 815)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(60, 13)
        Me.Label94.TabIndex = 280
        Me.Label94.Text = "Version 1.1"
        '
        'txtModuleWidth
        '
        Me.txtModuleWidth.DecimalPlaces = 2
        Me.txtModuleWidth.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.txtModuleWidth.Location = New System.Drawing.Point(568, 78)
        Me.txtModuleWidth.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.txtModuleWidth.Name = "txtModuleWidth"
        Me.txtModuleWidth.Size = New System.Drawing.Size(100, 20)
        Me.txtModuleWidth.TabIndex = 282
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1111, 848)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtModuleWidth)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtCalculationValue)
        Me.Controls.Add(Me.lblCalcValue)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label95)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Barcode Lens Calculator"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtModuleWidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
