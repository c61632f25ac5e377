Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'CheckBox2
        '
        Me.CheckBox2.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(45, 426)
        Me.Label4.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(614, 50)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "A photocell was detected on a trigger channel that was not previously configured." & _
            ""
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 399)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(285, 25)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "New photocell detected:"
        Me.Label5.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(778, 52)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox1.TabIndex = 34
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 69)
        Me.Label3.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(680, 50)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "No photocell power supply current was detected for a trigger that has been configu" & _
            "red."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(757, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 25)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Mask"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(265, 25)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Photocell open circuit:"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label92)
        Me.TabPage6.Controls.Add(Me.CheckBox4)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.CheckBox3)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.CheckBox11)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.CheckBox12)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.Label80)
        Me.TabPage6.Controls.Add(Me.CheckBox13)
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.Label97)
        Me.TabPage6.Controls.Add(Me.CheckBox14)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Location = New System.Drawing.Point(4, 29)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(859, 521)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Alert Masking 2"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(22, 485)
        Me.Label92.MaximumSize = New System.Drawing.Size(750, 50)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(729, 17)
        Me.Label92.TabIndex = 94
        Me.Label92.Text = "* Page does not display previously masked alerts. Checkboxes are always blank afte" & _
            "r NOR file is read."
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(778, 427)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox4.TabIndex = 93
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(45, 444)
        Me.Label8.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(573, 25)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Sudden invalid changes were detected on trigger input."
        Me.Label8.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 419)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(284, 25)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Invalid photocell signal:"
        Me.Label9.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(778, 345)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox3.TabIndex = 90
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(45, 362)
        Me.Label14.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(697, 50)
        Me.Label14.TabIndex = 89
        Me.Label14.Text = "No applicator current was detected when the applicator was turned on."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(21, 337)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(357, 25)
        Me.Label15.TabIndex = 88
        Me.Label15.Text = "Applicator output open circuit:"
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(778, 277)
        Me.CheckBox11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox11.TabIndex = 87
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(45, 294)
        Me.Label28.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(579, 25)
        Me.Label28.TabIndex = 86
        Me.Label28.Text = "GTO is too short for applicator on compensation setting."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(21, 269)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(331, 25)
        Me.Label29.TabIndex = 85
        Me.Label29.Text = "Pattern compensation error:"
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(778, 187)
        Me.CheckBox12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox12.TabIndex = 84
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(45, 204)
        Me.Label31.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(679, 50)
        Me.Label31.TabIndex = 83
        Me.Label31.Text = "Based on the applicator type selected, the output pattern may be exceeding the app" & _
            "licator's performance limit (on time / off time)."
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(21, 179)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(167, 25)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = "Pattern error:"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(778, 121)
        Me.CheckBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox13.TabIndex = 81
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(45, 138)
        Me.Label85.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(666, 25)
        Me.Label85.TabIndex = 80
        Me.Label85.Text = "Excessive number of invalid encoder signal alerts in one minute."
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(21, 113)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(169, 25)
        Me.Label97.TabIndex = 79
        Me.Label97.Text = "Encoder fault:"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(778, 52)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox14.TabIndex = 78
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(45, 69)
        Me.Label99.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(594, 25)
        Me.Label99.TabIndex = 77
        Me.Label99.Text = "Sudden invalid speed changes or sporadic reverse pulses."
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(757, 16)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(63, 25)
        Me.Label100.TabIndex = 76
        Me.Label100.Text = "Mask"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(21, 44)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(270, 25)
        Me.Label102.TabIndex = 75
        Me.Label102.Text = "Invalid encoder signal:"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label93)
        Me.TabPage7.Controls.Add(Me.CheckBox8)
        Me.TabPage7.Controls.Add(Me.Label70)
        Me.TabPage7.Controls.Add(Me.Label75)
        Me.TabPage7.Controls.Add(Me.Label78)
        Me.TabPage7.Location = New System.Drawing.Point(4, 29)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(859, 521)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "Fault Demotion"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 7.8!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(28, 485)
        Me.Label93.MaximumSize = New System.Drawing.Size(750, 50)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(718, 17)
        Me.Label93.TabIndex = 76
        Me.Label93.Text = "* Page does not display a previously demoted fault. Checkbox is always blank afte" & _
            "r NOR file is read."
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(784, 62)
        Me.CheckBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox8.TabIndex = 38
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(51, 79)
        Me.Label70.MaximumSize = New System.Drawing.Size(700, 100)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(671, 75)
        Me.Label70.TabIndex = 37
        Me.Label70.Text = "Trigger queue overflow has been reconfigured as a fault starting with software ver" & _
            "sion 9.100. Select checkbox to demote this condition back to an alert (no machin" & _
            "e stop)."
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(741, 26)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(90, 25)
        Me.Label75.TabIndex = 36
        Me.Label75.Text = "Demote"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(27, 54)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(289, 25)
        Me.Label78.TabIndex = 35
        Me.Label78.Text = "Trigger Queue Overflow:"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.Controls.Add(Me.l_t4d)
        Me.TabPage4.Controls.Add(Me.Label127)
        Me.TabPage4.Controls.Add(Me.l_t3d)
        Me.TabPage4.Controls.Add(Me.Label125)
        Me.TabPage4.Controls.Add(Me.l_t2d)
        Me.TabPage4.Controls.Add(Me.Label37)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label84)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.l_ajn)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.l_umj)
        Me.TabPage4.Controls.Add(Me.l_a1u)
        Me.TabPage4.Controls.Add(Me.l_a4t)
        Me.TabPage4.Controls.Add(Me.l_a2u)
        Me.TabPage4.Controls.Add(Me.l_a3u)
        Me.TabPage4.Controls.Add(Me.l_a4u)
        Me.TabPage4.Controls.Add(Me.l_a3t)
        Me.TabPage4.Controls.Add(Me.l_rop)
        Me.TabPage4.Controls.Add(Me.l_aop)
        Me.TabPage4.Controls.Add(Me.l_a2t)
        Me.TabPage4.Controls.Add(Me.l_fmsop)
        Me.TabPage4.Controls.Add(Me.l_ruep)
        Me.TabPage4.Controls.Add(Me.l_a1t)
        Me.TabPage4.Controls.Add(Me.l_su)
        Me.TabPage4.Controls.Add(Me.Label91)
        Me.TabPage4.Controls.Add(Me.l_iroe)
        Me.TabPage4.Controls.Add(Me.Label90)
        Me.TabPage4.Controls.Add(Me.Label89)
        Me.TabPage4.Controls.Add(Me.Label88)
        Me.TabPage4.Controls.Add(Me.l_escale)
        Me.TabPage4.Controls.Add(Me.l_spl)
        Me.TabPage4.Controls.Add(Me.l_sls)
        Me.TabPage4.Controls.Add(Me.l_t1d)
        Me.TabPage4.Controls.Add(Me.l_hbcommissioned)
        Me.TabPage4.Controls.Add(Me.l_sm)
        Me.TabPage4.Controls.Add(Me.l_hbscale)
        Me.TabPage4.Controls.Add(Me.l_erd)
        Me.TabPage4.Controls.Add(Me.l_eu)
        Me.TabPage4.Controls.Add(Me.l_t4u)
        Me.TabPage4.Controls.Add(Me.l_t3u)
        Me.TabPage4.Controls.Add(Me.l_t2u)
        Me.TabPage4.Controls.Add(Me.l_t1u)
        Me.TabPage4.Controls.Add(Me.Label86)
        Me.TabPage4.Controls.Add(Me.Label87)
        Me.TabPage4.Controls.Add(Me.Label94)
        Me.TabPage4.Controls.Add(Me.Label95)
        Me.TabPage4.Controls.Add(Me.Label96)
        Me.TabPage4.Controls.Add(Me.l_ruepolarity)
        Me.TabPage4.Controls.Add(Me.Label98)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.Label81)
        Me.TabPage4.Controls.Add(Me.Label82)
        Me.TabPage4.Controls.Add(Me.Label83)
        Me.TabPage4.Controls.Add(Me.Label71)
        Me.TabPage4.Controls.Add(Me.Label72)
        Me.TabPage4.Controls.Add(Me.Label73)
        Me.TabPage4.Controls.Add(Me.Label74)
        Me.TabPage4.Controls.Add(Me.Label76)
        Me.TabPage4.Controls.Add(Me.Label77)
        Me.TabPage4.Controls.Add(Me.Label38)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Location = New System.Drawing.Point(4, 29)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(859, 521)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Unit Info 1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'l_t4d
        '
        Me.l_t4d.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t4d.AutoSize = True
        Me.l_t4d.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t4d.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t4d.Location = New System.Drawing.Point(329, 190)
        Me.l_t4d.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t4d.Name = "l_t4d"
        Me.l_t4d.Size = New System.Drawing.Size(33, 20)
        Me.l_t4d.TabIndex = 154
        Me.l_t4d.Text = "---"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(21, 190)
        Me.Label127.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(183, 20)
        Me.Label127.TabIndex = 153
        Me.Label127.Text = "Trigger 4 detectable"
        '
        'l_t3d
        '
        Me.l_t3d.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t3d.AutoSize = True
        Me.l_t3d.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t3d.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t3d.Location = New System.Drawing.Point(329, 165)
        Me.l_t3d.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t3d.Name = "l_t3d"
        Me.l_t3d.Size = New System.Drawing.Size(33, 20)
        Me.l_t3d.TabIndex = 152
        Me.l_t3d.Text = "---"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(21, 165)
        Me.Label125.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(183, 20)
        Me.Label125.TabIndex = 151
        Me.Label125.Text = "Trigger 3 detectable"
        '
        'l_t2d
        '
        Me.l_t2d.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t2d.AutoSize = True
        Me.l_t2d.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t2d.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t2d.Location = New System.Drawing.Point(329, 142)
        Me.l_t2d.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t2d.Name = "l_t2d"
        Me.l_t2d.Size = New System.Drawing.Size(33, 20)
        Me.l_t2d.TabIndex = 150
        Me.l_t2d.Text = "---"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(459, 21)
        Me.Label37.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(160, 20)
        Me.Label37.TabIndex = 72
        Me.Label37.Text = "Applicator 1 used"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(459, 46)
        Me.Label36.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(160, 20)
        Me.Label36.TabIndex = 73
        Me.Label36.Text = "Applicator 2 used"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(21, 142)
        Me.Label84.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(183, 20)
        Me.Label84.TabIndex = 149
        Me.Label84.Text = "Trigger 2 detectable"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(459, 69)
        Me.Label40.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(160, 20)
        Me.Label40.TabIndex = 74
        Me.Label40.Text = "Applicator 3 used"
        '
        'l_ajn
        '
        Me.l_ajn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_ajn.AutoSize = True
        Me.l_ajn.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_ajn.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_ajn.Location = New System.Drawing.Point(775, 386)
        Me.l_ajn.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_ajn.Name = "l_ajn"
        Me.l_ajn.Size = New System.Drawing.Size(25, 20)
        Me.l_ajn.TabIndex = 148
        Me.l_ajn.Text = "--"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(459, 94)
        Me.Label39.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(160, 20)
        Me.Label39.TabIndex = 75
        Me.Label39.Text = "Applicator 4 used"
        '
        'l_umj
        '
        Me.l_umj.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_umj.AutoSize = True
        Me.l_umj.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_umj.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_umj.Location = New System.Drawing.Point(775, 361)
        Me.l_umj.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_umj.Name = "l_umj"
        Me.l_umj.Size = New System.Drawing.Size(33, 20)
        Me.l_umj.TabIndex = 147
        Me.l_umj.Text = "---"
        '
        'l_a1u
        '
        Me.l_a1u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a1u.AutoSize = True
        Me.l_a1u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a1u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a1u.Location = New System.Drawing.Point(775, 21)
        Me.l_a1u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a1u.Name = "l_a1u"
        Me.l_a1u.Size = New System.Drawing.Size(33, 20)
        Me.l_a1u.TabIndex = 114
        Me.l_a1u.Text = "---"
        '
        'l_a4t
        '
        Me.l_a4t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a4t.AutoSize = True
        Me.l_a4t.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a4t.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a4t.Location = New System.Drawing.Point(655, 190)
        Me.l_a4t.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a4t.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_a4t.Name = "l_a4t"
        Me.l_a4t.Size = New System.Drawing.Size(175, 20)
        Me.l_a4t.TabIndex = 146
        Me.l_a4t.Text = "---"
        Me.l_a4t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_a2u
        '
        Me.l_a2u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a2u.AutoSize = True
        Me.l_a2u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a2u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a2u.Location = New System.Drawing.Point(775, 46)
        Me.l_a2u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a2u.Name = "l_a2u"
        Me.l_a2u.Size = New System.Drawing.Size(33, 20)
        Me.l_a2u.TabIndex = 115
        Me.l_a2u.Text = "---"
        '
        'l_a3u
        '
        Me.l_a3u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a3u.AutoSize = True
        Me.l_a3u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a3u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a3u.Location = New System.Drawing.Point(775, 69)
        Me.l_a3u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a3u.Name = "l_a3u"
        Me.l_a3u.Size = New System.Drawing.Size(33, 20)
        Me.l_a3u.TabIndex = 116
        Me.l_a3u.Text = "---"
        '
        'l_a4u
        '
        Me.l_a4u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a4u.AutoSize = True
        Me.l_a4u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a4u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a4u.Location = New System.Drawing.Point(775, 94)
        Me.l_a4u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a4u.Name = "l_a4u"
        Me.l_a4u.Size = New System.Drawing.Size(33, 20)
        Me.l_a4u.TabIndex = 117
        Me.l_a4u.Text = "---"
        '
        'l_a3t
        '
        Me.l_a3t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a3t.AutoSize = True
        Me.l_a3t.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a3t.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a3t.Location = New System.Drawing.Point(655, 165)
        Me.l_a3t.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a3t.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_a3t.Name = "l_a3t"
        Me.l_a3t.Size = New System.Drawing.Size(175, 20)
        Me.l_a3t.TabIndex = 145
        Me.l_a3t.Text = "---"
        Me.l_a3t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_rop
        '
        Me.l_rop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_rop.AutoSize = True
        Me.l_rop.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_rop.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_rop.Location = New System.Drawing.Point(775, 338)
        Me.l_rop.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_rop.Name = "l_rop"
        Me.l_rop.Size = New System.Drawing.Size(33, 20)
        Me.l_rop.TabIndex = 140
        Me.l_rop.Text = "---"
        '
        'l_aop
        '
        Me.l_aop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_aop.AutoSize = True
        Me.l_aop.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_aop.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_aop.Location = New System.Drawing.Point(775, 315)
        Me.l_aop.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_aop.Name = "l_aop"
        Me.l_aop.Size = New System.Drawing.Size(33, 20)
        Me.l_aop.TabIndex = 139
        Me.l_aop.Text = "---"
        '
        'l_a2t
        '
        Me.l_a2t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a2t.AutoSize = True
        Me.l_a2t.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a2t.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a2t.Location = New System.Drawing.Point(655, 142)
        Me.l_a2t.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a2t.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_a2t.Name = "l_a2t"
        Me.l_a2t.Size = New System.Drawing.Size(175, 20)
        Me.l_a2t.TabIndex = 144
        Me.l_a2t.Text = "---"
        Me.l_a2t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_fmsop
        '
        Me.l_fmsop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_fmsop.AutoSize = True
        Me.l_fmsop.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_fmsop.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_fmsop.Location = New System.Drawing.Point(775, 290)
        Me.l_fmsop.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_fmsop.Name = "l_fmsop"
        Me.l_fmsop.Size = New System.Drawing.Size(33, 20)
        Me.l_fmsop.TabIndex = 138
        Me.l_fmsop.Text = "---"
        '
        'l_ruep
        '
        Me.l_ruep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_ruep.AutoSize = True
        Me.l_ruep.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_ruep.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_ruep.Location = New System.Drawing.Point(775, 265)
        Me.l_ruep.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_ruep.Name = "l_ruep"
        Me.l_ruep.Size = New System.Drawing.Size(33, 20)
        Me.l_ruep.TabIndex = 137
        Me.l_ruep.Text = "---"
        '
        'l_a1t
        '
        Me.l_a1t.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_a1t.AutoSize = True
        Me.l_a1t.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_a1t.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_a1t.Location = New System.Drawing.Point(655, 117)
        Me.l_a1t.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_a1t.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_a1t.Name = "l_a1t"
        Me.l_a1t.Size = New System.Drawing.Size(175, 20)
        Me.l_a1t.TabIndex = 143
        Me.l_a1t.Text = "---"
        Me.l_a1t.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_su
        '
        Me.l_su.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_su.AutoSize = True
        Me.l_su.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_su.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_su.Location = New System.Drawing.Point(775, 238)
        Me.l_su.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_su.Name = "l_su"
        Me.l_su.Size = New System.Drawing.Size(33, 20)
        Me.l_su.TabIndex = 136
        Me.l_su.Text = "---"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(459, 117)
        Me.Label91.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(157, 20)
        Me.Label91.TabIndex = 101
        Me.Label91.Text = "Applicator 1 type"
        '
        'l_iroe
        '
        Me.l_iroe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_iroe.AutoSize = True
        Me.l_iroe.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_iroe.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_iroe.Location = New System.Drawing.Point(329, 386)
        Me.l_iroe.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_iroe.Name = "l_iroe"
        Me.l_iroe.Size = New System.Drawing.Size(33, 20)
        Me.l_iroe.TabIndex = 133
        Me.l_iroe.Text = "---"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(459, 142)
        Me.Label90.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(157, 20)
        Me.Label90.TabIndex = 102
        Me.Label90.Text = "Applicator 2 type"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(459, 165)
        Me.Label89.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(157, 20)
        Me.Label89.TabIndex = 103
        Me.Label89.Text = "Applicator 3 type"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(459, 190)
        Me.Label88.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(157, 20)
        Me.Label88.TabIndex = 104
        Me.Label88.Text = "Applicator 4 type"
        '
        'l_escale
        '
        Me.l_escale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_escale.AutoSize = True
        Me.l_escale.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_escale.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_escale.Location = New System.Drawing.Point(329, 316)
        Me.l_escale.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_escale.Name = "l_escale"
        Me.l_escale.Size = New System.Drawing.Size(33, 20)
        Me.l_escale.TabIndex = 130
        Me.l_escale.Text = "---"
        '
        'l_spl
        '
        Me.l_spl.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_spl.AutoSize = True
        Me.l_spl.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_spl.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_spl.Location = New System.Drawing.Point(329, 361)
        Me.l_spl.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_spl.Name = "l_spl"
        Me.l_spl.Size = New System.Drawing.Size(33, 20)
        Me.l_spl.TabIndex = 129
        Me.l_spl.Text = "---"
        '
        'l_sls
        '
        Me.l_sls.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_sls.AutoSize = True
        Me.l_sls.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_sls.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_sls.Location = New System.Drawing.Point(329, 338)
        Me.l_sls.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_sls.Name = "l_sls"
        Me.l_sls.Size = New System.Drawing.Size(33, 20)
        Me.l_sls.TabIndex = 128
        Me.l_sls.Text = "---"
        '
        'l_t1d
        '
        Me.l_t1d.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t1d.AutoSize = True
        Me.l_t1d.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t1d.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t1d.Location = New System.Drawing.Point(329, 117)
        Me.l_t1d.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t1d.Name = "l_t1d"
        Me.l_t1d.Size = New System.Drawing.Size(33, 20)
        Me.l_t1d.TabIndex = 124
        Me.l_t1d.Text = "---"
        '
        'l_hbcommissioned
        '
        Me.l_hbcommissioned.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_hbcommissioned.AutoSize = True
        Me.l_hbcommissioned.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_hbcommissioned.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_hbcommissioned.Location = New System.Drawing.Point(775, 213)
        Me.l_hbcommissioned.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_hbcommissioned.Name = "l_hbcommissioned"
        Me.l_hbcommissioned.Size = New System.Drawing.Size(33, 20)
        Me.l_hbcommissioned.TabIndex = 123
        Me.l_hbcommissioned.Text = "---"
        '
        'l_sm
        '
        Me.l_sm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_sm.AutoSize = True
        Me.l_sm.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_sm.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_sm.Location = New System.Drawing.Point(329, 291)
        Me.l_sm.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_sm.Name = "l_sm"
        Me.l_sm.Size = New System.Drawing.Size(33, 20)
        Me.l_sm.TabIndex = 122
        Me.l_sm.Text = "---"
        '
        'l_hbscale
        '
        Me.l_hbscale.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_hbscale.AutoSize = True
        Me.l_hbscale.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_hbscale.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_hbscale.Location = New System.Drawing.Point(329, 265)
        Me.l_hbscale.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_hbscale.Name = "l_hbscale"
        Me.l_hbscale.Size = New System.Drawing.Size(33, 20)
        Me.l_hbscale.TabIndex = 121
        Me.l_hbscale.Text = "---"
        '
        'l_erd
        '
        Me.l_erd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_erd.AutoSize = True
        Me.l_erd.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_erd.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_erd.Location = New System.Drawing.Point(329, 238)
        Me.l_erd.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_erd.Name = "l_erd"
        Me.l_erd.Size = New System.Drawing.Size(33, 20)
        Me.l_erd.TabIndex = 119
        Me.l_erd.Text = "---"
        '
        'l_eu
        '
        Me.l_eu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_eu.AutoSize = True
        Me.l_eu.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_eu.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_eu.Location = New System.Drawing.Point(208, 213)
        Me.l_eu.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_eu.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_eu.Name = "l_eu"
        Me.l_eu.Size = New System.Drawing.Size(175, 20)
        Me.l_eu.TabIndex = 118
        Me.l_eu.Text = "---"
        Me.l_eu.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_t4u
        '
        Me.l_t4u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t4u.AutoSize = True
        Me.l_t4u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t4u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t4u.Location = New System.Drawing.Point(329, 94)
        Me.l_t4u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t4u.Name = "l_t4u"
        Me.l_t4u.Size = New System.Drawing.Size(33, 20)
        Me.l_t4u.TabIndex = 113
        Me.l_t4u.Text = "---"
        '
        'l_t3u
        '
        Me.l_t3u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t3u.AutoSize = True
        Me.l_t3u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t3u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t3u.Location = New System.Drawing.Point(329, 69)
        Me.l_t3u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t3u.Name = "l_t3u"
        Me.l_t3u.Size = New System.Drawing.Size(33, 20)
        Me.l_t3u.TabIndex = 112
        Me.l_t3u.Text = "---"
        '
        'l_t2u
        '
        Me.l_t2u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t2u.AutoSize = True
        Me.l_t2u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t2u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t2u.Location = New System.Drawing.Point(329, 46)
        Me.l_t2u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t2u.Name = "l_t2u"
        Me.l_t2u.Size = New System.Drawing.Size(33, 20)
        Me.l_t2u.TabIndex = 111
        Me.l_t2u.Text = "---"
        '
        'l_t1u
        '
        Me.l_t1u.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_t1u.AutoSize = True
        Me.l_t1u.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_t1u.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_t1u.Location = New System.Drawing.Point(329, 21)
        Me.l_t1u.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_t1u.Name = "l_t1u"
        Me.l_t1u.Size = New System.Drawing.Size(33, 20)
        Me.l_t1u.TabIndex = 110
        Me.l_t1u.Text = "---"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(459, 386)
        Me.Label86.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(193, 20)
        Me.Label86.TabIndex = 106
        Me.Label86.Text = "Active recipe number"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(459, 361)
        Me.Label87.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(175, 20)
        Me.Label87.TabIndex = 105
        Me.Label87.Text = "Use multiple recipe"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
