Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.lbl17.Size = New System.Drawing.Size(47, 12)
        Me.lbl17.TabIndex = 239
        Me.lbl17.Text = "Vertical"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16.Location = New System.Drawing.Point(48, 20)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(47, 12)
        Me.lbl16.TabIndex = 238
        Me.lbl16.Text = "Horizontal"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 165)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 20)
        Me.Label10.TabIndex = 176
        Me.Label10.Text = "35 mm"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 20)
        Me.Label11.TabIndex = 175
        Me.Label11.Text = "25 mm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 20)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "16 mm"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 87)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(41, 20)
        Me.Label13.TabIndex = 173
        Me.Label13.Text = "12 mm"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(6, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 20)
        Me.Label14.TabIndex = 172
        Me.Label14.Text = "8 mm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 35)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 20)
        Me.Label15.TabIndex = 170
        Me.Label15.Text = "6 mm"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(6, 217)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 20)
        Me.Label16.TabIndex = 183
        Me.Label16.Text = "75 mm"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 191)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 20)
        Me.Label19.TabIndex = 182
        Me.Label19.Text = "50 mm"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Screenshot_1
        Me.PictureBox2.Location = New System.Drawing.Point(6, 501)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(165, 211)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 276
        Me.PictureBox2.TabStop = False
        '
        'GroupBox12
        '
        Me.GroupBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox12.Controls.Add(Me.lbl9)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL75)
        Me.GroupBox12.Controls.Add(Me.lbl8)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL75)
        Me.GroupBox12.Controls.Add(Me.lbl7)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL50)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL50)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL25)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL25)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL12)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL12)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL8)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL8)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovvL4)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaFovhL4)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL4)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL8)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL12)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL25)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL50)
        Me.GroupBox12.Controls.Add(Me.txtVeWvgaWdL75)
        Me.GroupBox12.Controls.Add(Me.Label69)
        Me.GroupBox12.Controls.Add(Me.Label68)
        Me.GroupBox12.Controls.Add(Me.Label66)
        Me.GroupBox12.Controls.Add(Me.Label65)
        Me.GroupBox12.Controls.Add(Me.Label64)
        Me.GroupBox12.Controls.Add(Me.Label57)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 39)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(165, 200)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Standard C-mount Lens"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(61, 22)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(78, 12)
        Me.lbl9.TabIndex = 142
        Me.lbl9.Text = "Working Distance"
        '
        'lbl8
        '
        Me.lbl8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(102, 21)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(47, 12)
        Me.lbl8.TabIndex = 144
        Me.lbl8.Text = "Vertical"
        Me.lbl8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(51, 21)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(47, 12)
        Me.lbl7.TabIndex = 143
        Me.lbl7.Text = "Horizontal"
        Me.lbl7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(6, 140)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(41, 20)
        Me.Label69.TabIndex = 42
        Me.Label69.Text = "50 mm"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(6, 36)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(41, 20)
        Me.Label68.TabIndex = 38
        Me.Label68.Text = "4 mm"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(6, 166)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(41, 20)
        Me.Label66.TabIndex = 43
        Me.Label66.Text = "75 mm"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(6, 62)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(41, 20)
        Me.Label65.TabIndex = 39
        Me.Label65.Text = "8 mm"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(6, 114)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(41, 20)
        Me.Label64.TabIndex = 41
        Me.Label64.Text = "25 mm"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(6, 85)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(41, 20)
        Me.Label57.TabIndex = 40
        Me.Label57.Text = "12 mm"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Location = New System.Drawing.Point(524, 320)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(150, 125)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Please note that the real life performance of the imagers can differ from the ide" &
    "al values in this tool." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confirm y" &
    "our findings with the reading diagrams in the instruction manual."
        '
        'GroupBox11
        '
        Me.GroupBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox11.Controls.Add(Me.lbl21)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovvL50)
        Me.GroupBox11.Controls.Add(Me.lbl20)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovhL50)
        Me.GroupBox11.Controls.Add(Me.lbl19)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovvL25)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovhL25)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovvL16)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovhL16)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovvL8)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaWdL8)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaFovhL8)
        Me.GroupBox11.Controls.Add(Me.Label38)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.Label40)
        Me.GroupBox11.Controls.Add(Me.Label41)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaWdL16)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaWdL50)
        Me.GroupBox11.Controls.Add(Me.txtVe13MpTaWdL25)
        Me.GroupBox11.Location = New System.Drawing.Point(177, 551)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(165, 150)
        Me.GroupBox11.TabIndex = 269
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Tamron"
        '
        'lbl21
        '
        Me.lbl21.AutoSize = True
        Me.lbl21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl21.Location = New System.Drawing.Point(59, 22)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(78, 12)
        Me.lbl21.TabIndex = 240
        Me.lbl21.Text = "Working Distance"
        '
        'lbl20
        '
        Me.lbl20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20.Location = New System.Drawing.Point(100, 21)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(47, 12)
        Me.lbl20.TabIndex = 242
        Me.lbl20.Text = "Vertical"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl19
        '
        Me.lbl19.AutoSize = True
        Me.lbl19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19.Location = New System.Drawing.Point(49, 21)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(47, 12)
        Me.lbl19.TabIndex = 241
        Me.lbl19.Text = "Horizontal"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(7, 114)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 20)
        Me.Label38.TabIndex = 262
        Me.Label38.Text = "50 mm"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(7, 36)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 20)
        Me.Label39.TabIndex = 259
        Me.Label39.Text = "8 mm"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(7, 88)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 20)
        Me.Label40.TabIndex = 261
        Me.Label40.Text = "25 mm"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(7, 62)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(41, 20)
        Me.Label41.TabIndex = 260
        Me.Label41.Text = "16 mm"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox9.Controls.Add(Me.lbl12)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL75)
        Me.GroupBox9.Controls.Add(Me.lbl11)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL75)
        Me.GroupBox9.Controls.Add(Me.lbl10)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL50)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL50)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL35)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL6)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL35)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL16)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL25)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL12)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL25)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL25)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL16)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL8)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL16)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL35)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL12)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL12)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL8)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL8)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovvL6)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvFovhL6)
        Me.GroupBox9.Controls.Add(Me.Label67)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL50)
        Me.GroupBox9.Controls.Add(Me.txtVeWvgaEvWdL75)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label72)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 245)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox9.TabIndex = 186
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Evetar"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12.Location = New System.Drawing.Point(61, 22)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(78, 12)
        Me.lbl12.TabIndex = 150
        Me.lbl12.Text = "Working Distance"
        '
        'lbl11
        '
        Me.lbl11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11.Location = New System.Drawing.Point(102, 21)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(47, 12)
        Me.lbl11.TabIndex = 152
        Me.lbl11.Text = "Vertical"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(51, 21)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(47, 12)
        Me.lbl10.TabIndex = 151
        Me.lbl10.Text = "Horizontal"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(6, 166)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(41, 20)
        Me.Label50.TabIndex = 176
        Me.Label50.Text = "35 mm"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(6, 140)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 20)
        Me.Label52.TabIndex = 175
        Me.Label52.Text = "25 mm"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(6, 114)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(41, 20)
        Me.Label53.TabIndex = 174
        Me.Label53.Text = "16 mm"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(6, 88)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(41, 20)
        Me.Label54.TabIndex = 173
        Me.Label54.Text = "12 mm"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(6, 62)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(41, 20)
        Me.Label55.TabIndex = 172
        Me.Label55.Text = "8 mm"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(6, 36)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(41, 20)
        Me.Label67.TabIndex = 170
        Me.Label67.Text = "6 mm"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(6, 218)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 20)
        Me.Label70.TabIndex = 183
        Me.Label70.Text = "75 mm"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(6, 192)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(41, 20)
        Me.Label72.TabIndex = 182
        Me.Label72.Text = "50 mm"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox6.Controls.Add(Me.lbl15)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL75)
        Me.GroupBox6.Controls.Add(Me.lbl14)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL8)
        Me.GroupBox6.Controls.Add(Me.lbl13)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL75)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL16)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL50)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL12)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL50)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL25)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL35)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL35)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL35)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL25)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL25)
        Me.GroupBox6.Controls.Add(Me.Label21)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL16)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL16)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL12)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL12)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL5)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL8)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL8)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL50)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovvL5)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoWdL75)
        Me.GroupBox6.Controls.Add(Me.txtVe13MpCoFovhL5)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Location = New System.Drawing.Point(177, 39)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox6.TabIndex = 237
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Computar"
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15.Location = New System.Drawing.Point(58, 21)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(78, 12)
        Me.lbl15.TabIndex = 190
        Me.lbl15.Text = "Working Distance"
        '
        'lbl14
        '
        Me.lbl14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14.Location = New System.Drawing.Point(99, 20)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(47, 12)
        Me.lbl14.TabIndex = 192
        Me.lbl14.Text = "Vertical"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13.Location = New System.Drawing.Point(48, 20)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(47, 12)
        Me.lbl13.TabIndex = 191
        Me.lbl13.Text = "Horizontal"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(6, 165)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 20)
        Me.Label18.TabIndex = 227
        Me.Label18.Text = "35 mm"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(6, 139)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 20)
        Me.Label20.TabIndex = 226
        Me.Label20.Text = "25 mm"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(6, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(41, 20)
        Me.Label21.TabIndex = 225
        Me.Label21.Text = "16 mm"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(6, 87)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(41, 20)
        Me.Label22.TabIndex = 224
        Me.Label22.Text = "12 mm"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(6, 61)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(41, 20)
        Me.Label23.TabIndex = 223
        Me.Label23.Text = "8 mm"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 35)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 20)
        Me.Label25.TabIndex = 221
        Me.Label25.Text = "5 mm"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 217)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 20)
        Me.Label26.TabIndex = 234
        Me.Label26.Text = "75 mm"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(6, 191)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(41, 20)
        Me.Label43.TabIndex = 233
        Me.Label43.Text = "50 mm"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox4.Controls.Add(Me.lbl33)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL75)
        Me.GroupBox4.Controls.Add(Me.lbl32)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL75)
        Me.GroupBox4.Controls.Add(Me.lbl31)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL50)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL50)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL35)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL35)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL25)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL25)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL16)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL16)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL12)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL12)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL8)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL8)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovvL6)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL6)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoFovhL6)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL16)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL12)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL25)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL8)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL35)
        Me.GroupBox4.Controls.Add(Me.Label81)
        Me.GroupBox4.Controls.Add(Me.Label82)
        Me.GroupBox4.Controls.Add(Me.Label83)
        Me.GroupBox4.Controls.Add(Me.Label84)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Label86)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL50)
        Me.GroupBox4.Controls.Add(Me.txtVe5MpKoWdL75)
        Me.GroupBox4.Controls.Add(Me.Label91)
        Me.GroupBox4.Controls.Add(Me.Label90)
        Me.GroupBox4.Location = New System.Drawing.Point(519, 39)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Kowa"
        '
        'lbl33
        '
        Me.lbl33.AutoSize = True
        Me.lbl33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl33.Location = New System.Drawing.Point(66, 20)
        Me.lbl33.Name = "lbl33"
        Me.lbl33.Size = New System.Drawing.Size(78, 12)
        Me.lbl33.TabIndex = 284
        Me.lbl33.Text = "Working Distance"
        '
        'lbl32
        '
        Me.lbl32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl32.Location = New System.Drawing.Point(107, 19)
        Me.lbl32.Name = "lbl32"
        Me.lbl32.Size = New System.Drawing.Size(47, 12)
        Me.lbl32.TabIndex = 286
        Me.lbl32.Text = "Vertical"
        Me.lbl32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl31
        '
        Me.lbl31.AutoSize = True
        Me.lbl31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl31.Location = New System.Drawing.Point(56, 19)
        Me.lbl31.Name = "lbl31"
        Me.lbl31.Size = New System.Drawing.Size(47, 12)
        Me.lbl31.TabIndex = 285
        Me.lbl31.Text = "Horizontal"
        Me.lbl31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(11, 164)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(41, 20)
        Me.Label81.TabIndex = 147
        Me.Label81.Text = "35 mm"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(11, 138)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(41, 20)
        Me.Label82.TabIndex = 146
        Me.Label82.Text = "25 mm"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(11, 112)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(41, 20)
        Me.Label83.TabIndex = 145
        Me.Label83.Text = "16 mm"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(5, 86)
        Me.Label84.Name = "Label84"
        Me.Label84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label84.Size = New System.Drawing.Size(47, 21)
        Me.Label84.TabIndex = 144
        Me.Label84.Text = "12.5 mm"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(11, 60)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(41, 20)
        Me.Label85.TabIndex = 143
        Me.Label85.Text = "8 mm"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(11, 34)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(41, 20)
        Me.Label86.TabIndex = 141
        Me.Label86.Text = "6 mm"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(11, 216)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(41, 20)
        Me.Label91.TabIndex = 167
        Me.Label91.Text = "75 mm"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(11, 190)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(41, 20)
        Me.Label90.TabIndex = 166
        Me.Label90.Text = "50 mm"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(86, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(44, 13)
        Me.Label74.TabIndex = 256
        Me.Label74.Text = "WVGA"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(248, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 13)
        Me.Label71.TabIndex = 255
        Me.Label71.Text = "1.3 MP"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(430, 16)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(36, 13)
        Me.Label60.TabIndex = 254
        Me.Label60.Text = "2 MP"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(604, 16)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(36, 13)
        Me.Label92.TabIndex = 37
        Me.Label92.Text = "5 MP"
        '
        'GroupBox3
        '
        Me.GroupBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox3.Controls.Add(Me.lbl36)
        Me.GroupBox3.Controls.Add(Me.txtAbr7116Fovv)
        Me.GroupBox3.Controls.Add(Me.lbl35)
        Me.GroupBox3.Controls.Add(Me.txtAbr7116Fovh)
        Me.GroupBox3.Controls.Add(Me.lbl34)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L16Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L16Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L9Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L9Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr7112Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr7112Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr71L9Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr71L9Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr3009Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr7109Fovv)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.txtAbr3009Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr7109Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr3009Wd)
        Me.GroupBox3.Controls.Add(Me.txtAbr7106Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr7106Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr3106Fovv)
        Me.GroupBox3.Controls.Add(Me.txtAbr3106Fovh)
        Me.GroupBox3.Controls.Add(Me.txtAbr7116Wd)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L16Wd)
        Me.GroupBox3.Controls.Add(Me.txtAbr72L9Wd)
        Me.GroupBox3.Controls.Add(Me.txtAbr3106Wd)
        Me.GroupBox3.Controls.Add(Me.Label89)
        Me.GroupBox3.Controls.Add(Me.txtAbr7106Wd)
        Me.GroupBox3.Controls.Add(Me.Label88)
        Me.GroupBox3.Controls.Add(Me.txtAbr7109Wd)
        Me.GroupBox3.Controls.Add(Me.Label87)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txtAbr71L9Wd)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.txtAbr7112Wd)
        Me.GroupBox3.Location = New System.Drawing.Point(907, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(184, 365)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ABR Series"
        '
        'lbl36
        '
        Me.lbl36.AutoSize = True
        Me.lbl36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl36.Location = New System.Drawing.Point(80, 57)
        Me.lbl36.Name = "lbl36"
        Me.lbl36.Size = New System.Drawing.Size(78, 12)
        Me.lbl36.TabIndex = 287
        Me.lbl36.Text = "Working Distance"
        '
        'lbl35
        '
        Me.lbl35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl35.Location = New System.Drawing.Point(121, 56)
        Me.lbl35.Name = "lbl35"
        Me.lbl35.Size = New System.Drawing.Size(47, 12)
        Me.lbl35.TabIndex = 289
        Me.lbl35.Text = "Vertical"
        Me.lbl35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl34
        '
        Me.lbl34.AutoSize = True
        Me.lbl34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl34.Location = New System.Drawing.Point(70, 56)
        Me.lbl34.Name = "lbl34"
        Me.lbl34.Size = New System.Drawing.Size(47, 12)
        Me.lbl34.TabIndex = 288
        Me.lbl34.Text = "Horizontal"
        Me.lbl34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(6, 71)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(60, 20)
        Me.Label37.TabIndex = 63
        Me.Label37.Text = "ABR3009"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(6, 175)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 20)
        Me.Label32.TabIndex = 154
        Me.Label32.Text = "ABR7109"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(6, 305)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(60, 20)
        Me.Label89.TabIndex = 159
        Me.Label89.Text = "ABR72L9"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(6, 331)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(60, 20)
        Me.Label88.TabIndex = 158
        Me.Label88.Text = "ABR72L16"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(6, 253)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(60, 20)
        Me.Label87.TabIndex = 157
        Me.Label87.Text = "ABR7116"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(6, 149)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 20)
        Me.Label35.TabIndex = 66
        Me.Label35.Text = "ABR7106"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 227)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(60, 20)
        Me.Label34.TabIndex = 156
        Me.Label34.Text = "ABR7112"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 201)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 20)
        Me.Label33.TabIndex = 155
        Me.Label33.Text = "ABR71L9"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(6, 97)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(60, 20)
        Me.Label36.TabIndex = 65
        Me.Label36.Text = "ABR3106"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "4.3 mm"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "6 mm"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "8 mm"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(41, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "12 mm"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 141)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "16 mm"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(41, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "25 mm"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(56, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(44, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "WVGA"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox15)
        Me.GroupBox1.Controls.Add(Me.GroupBox14)
        Me.GroupBox1.Controls.Add(Me.GroupBox13)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(20, 116)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(180, 718)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "iVu Camera"
        '
        'GroupBox15
        '
        Me.GroupBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox15.Controls.Add(Me.lbl39)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL75)
        Me.GroupBox15.Controls.Add(Me.lbl38)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL75)
        Me.GroupBox15.Controls.Add(Me.lbl37)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL50)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL50)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL35)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL4)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL35)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL16)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL25)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL12)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL25)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL25)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL16)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL8)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL16)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL35)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL12)
        Me.GroupBox15.Controls.Add(Me.Label99)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL12)
        Me.GroupBox15.Controls.Add(Me.Label100)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL8)
        Me.GroupBox15.Controls.Add(Me.Label101)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL8)
        Me.GroupBox15.Controls.Add(Me.Label102)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovvL4)
        Me.GroupBox15.Controls.Add(Me.Label103)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvFovhL4)
        Me.GroupBox15.Controls.Add(Me.Label104)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL50)
        Me.GroupBox15.Controls.Add(Me.txtIvuWvgaEvWdL75)
        Me.GroupBox15.Controls.Add(Me.Label105)
        Me.GroupBox15.Controls.Add(Me.Label106)
        Me.GroupBox15.Location = New System.Drawing.Point(9, 451)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(165, 250)
        Me.GroupBox15.TabIndex = 190
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Evetar"
        '
        'lbl39
        '
        Me.lbl39.AutoSize = True
        Me.lbl39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl39.Location = New System.Drawing.Point(61, 22)
        Me.lbl39.Name = "lbl39"
        Me.lbl39.Size = New System.Drawing.Size(78, 12)
        Me.lbl39.TabIndex = 150
        Me.lbl39.Text = "Working Distance"
        '
        'txtIvuWvgaEvFovvL75
        '
        Me.txtIvuWvgaEvFovvL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL75.Enabled = False
        Me.txtIvuWvgaEvFovvL75.Location = New System.Drawing.Point(104, 218)
        Me.txtIvuWvgaEvFovvL75.Name = "txtIvuWvgaEvFovvL75"
        Me.txtIvuWvgaEvFovvL75.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL75.TabIndex = 189
        Me.txtIvuWvgaEvFovvL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl38
        '
        Me.lbl38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl38.Location = New System.Drawing.Point(102, 21)
        Me.lbl38.Name = "lbl38"
        Me.lbl38.Size = New System.Drawing.Size(47, 12)
        Me.lbl38.TabIndex = 152
        Me.lbl38.Text = "Vertical"
        Me.lbl38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIvuWvgaEvFovhL75
        '
        Me.txtIvuWvgaEvFovhL75.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL75.Enabled = False
        Me.txtIvuWvgaEvFovhL75.Location = New System.Drawing.Point(53, 218)
        Me.txtIvuWvgaEvFovhL75.Name = "txtIvuWvgaEvFovhL75"
        Me.txtIvuWvgaEvFovhL75.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL75.TabIndex = 188
        Me.txtIvuWvgaEvFovhL75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl37
        '
        Me.lbl37.AutoSize = True
        Me.lbl37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl37.Location = New System.Drawing.Point(51, 21)
        Me.lbl37.Name = "lbl37"
        Me.lbl37.Size = New System.Drawing.Size(47, 12)
        Me.lbl37.TabIndex = 151
        Me.lbl37.Text = "Horizontal"
        Me.lbl37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtIvuWvgaEvFovvL50
        '
        Me.txtIvuWvgaEvFovvL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL50.Enabled = False
        Me.txtIvuWvgaEvFovvL50.Location = New System.Drawing.Point(104, 192)
        Me.txtIvuWvgaEvFovvL50.Name = "txtIvuWvgaEvFovvL50"
        Me.txtIvuWvgaEvFovvL50.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL50.TabIndex = 187
        Me.txtIvuWvgaEvFovvL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovhL50
        '
        Me.txtIvuWvgaEvFovhL50.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL50.Enabled = False
        Me.txtIvuWvgaEvFovhL50.Location = New System.Drawing.Point(53, 192)
        Me.txtIvuWvgaEvFovhL50.Name = "txtIvuWvgaEvFovhL50"
        Me.txtIvuWvgaEvFovhL50.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL50.TabIndex = 186
        Me.txtIvuWvgaEvFovhL50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovvL35
        '
        Me.txtIvuWvgaEvFovvL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL35.Enabled = False
        Me.txtIvuWvgaEvFovvL35.Location = New System.Drawing.Point(104, 166)
        Me.txtIvuWvgaEvFovvL35.Name = "txtIvuWvgaEvFovvL35"
        Me.txtIvuWvgaEvFovvL35.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovvL35.TabIndex = 161
        Me.txtIvuWvgaEvFovvL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL4
        '
        Me.txtIvuWvgaEvWdL4.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL4.Enabled = False
        Me.txtIvuWvgaEvWdL4.Location = New System.Drawing.Point(69, 36)
        Me.txtIvuWvgaEvWdL4.Name = "txtIvuWvgaEvWdL4"
        Me.txtIvuWvgaEvWdL4.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL4.TabIndex = 171
        Me.txtIvuWvgaEvWdL4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovhL35
        '
        Me.txtIvuWvgaEvFovhL35.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovhL35.Enabled = False
        Me.txtIvuWvgaEvFovhL35.Location = New System.Drawing.Point(53, 166)
        Me.txtIvuWvgaEvFovhL35.Name = "txtIvuWvgaEvFovhL35"
        Me.txtIvuWvgaEvFovhL35.Size = New System.Drawing.Size(45, 20)
        Me.txtIvuWvgaEvFovhL35.TabIndex = 160
        Me.txtIvuWvgaEvFovhL35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvWdL16
        '
        Me.txtIvuWvgaEvWdL16.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvWdL16.Enabled = False
        Me.txtIvuWvgaEvWdL16.Location = New System.Drawing.Point(69, 114)
        Me.txtIvuWvgaEvWdL16.Name = "txtIvuWvgaEvWdL16"
        Me.txtIvuWvgaEvWdL16.Size = New System.Drawing.Size(63, 20)
        Me.txtIvuWvgaEvWdL16.TabIndex = 179
        Me.txtIvuWvgaEvWdL16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIvuWvgaEvFovvL25
        '
        Me.txtIvuWvgaEvFovvL25.BackColor = System.Drawing.SystemColors.Window
        Me.txtIvuWvgaEvFovvL25.Enabled = False
        Me.txtIvuWvgaEvFovvL25.Location = New System.Drawing.Point(104, 140)
    End Sub
End Class
