Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(459, 338)
        Me.Label94.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(196, 20)
        Me.Label94.TabIndex = 98
        Me.Label94.Text = "Ready output polarity"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(459, 316)
        Me.Label95.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(184, 20)
        Me.Label95.TabIndex = 97
        Me.Label95.Text = "Alert output polarity"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(459, 291)
        Me.Label96.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(218, 20)
        Me.Label96.TabIndex = 96
        Me.Label96.Text = "Fault MS output polarity"
        '
        'l_ruepolarity
        '
        Me.l_ruepolarity.AutoSize = True
        Me.l_ruepolarity.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_ruepolarity.Location = New System.Drawing.Point(459, 265)
        Me.l_ruepolarity.MaximumSize = New System.Drawing.Size(300, 20)
        Me.l_ruepolarity.Name = "l_ruepolarity"
        Me.l_ruepolarity.Size = New System.Drawing.Size(249, 20)
        Me.l_ruepolarity.TabIndex = 95
        Me.l_ruepolarity.Text = "Remote unit enable polarity"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(459, 238)
        Me.Label98.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(123, 20)
        Me.Label98.TabIndex = 94
        Me.Label98.Text = "System units"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(21, 386)
        Me.Label101.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(245, 20)
        Me.Label101.TabIndex = 91
        Me.Label101.Text = "Invert runup output enable"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(21, 315)
        Me.Label81.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(251, 20)
        Me.Label81.TabIndex = 88
        Me.Label81.Text = "Encoder scale (pulses/10m)"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(21, 361)
        Me.Label82.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(188, 20)
        Me.Label82.TabIndex = 87
        Me.Label82.Text = "Scale product length"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(21, 338)
        Me.Label83.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(149, 20)
        Me.Label83.TabIndex = 86
        Me.Label83.Text = "Scale line speed"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(21, 117)
        Me.Label71.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(183, 20)
        Me.Label71.TabIndex = 82
        Me.Label71.Text = "Trigger 1 detectable"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(459, 213)
        Me.Label72.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(218, 20)
        Me.Label72.TabIndex = 81
        Me.Label72.Text = "Has been commissioned"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(21, 290)
        Me.Label73.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(127, 20)
        Me.Label73.TabIndex = 80
        Me.Label73.Text = "Scale method"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(21, 264)
        Me.Label74.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(149, 20)
        Me.Label74.TabIndex = 79
        Me.Label74.Text = "Has been scaled"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(21, 238)
        Me.Label76.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(228, 20)
        Me.Label76.TabIndex = 77
        Me.Label76.Text = "Encoder reverse direction"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(21, 213)
        Me.Label77.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(125, 20)
        Me.Label77.TabIndex = 76
        Me.Label77.Text = "Encoder used"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(21, 94)
        Me.Label38.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(134, 20)
        Me.Label38.TabIndex = 71
        Me.Label38.Text = "Trigger 4 used"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(21, 69)
        Me.Label35.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(134, 20)
        Me.Label35.TabIndex = 70
        Me.Label35.Text = "Trigger 3 used"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(21, 46)
        Me.Label34.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(134, 20)
        Me.Label34.TabIndex = 69
        Me.Label34.Text = "Trigger 2 used"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(21, 21)
        Me.Label33.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(134, 20)
        Me.Label33.TabIndex = 68
        Me.Label33.Text = "Trigger 1 used"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label169)
        Me.TabPage5.Controls.Add(Me.Label170)
        Me.TabPage5.Controls.Add(Me.l_commDate)
        Me.TabPage5.Controls.Add(Me.Label172)
        Me.TabPage5.Controls.Add(Me.l_boardSN)
        Me.TabPage5.Controls.Add(Me.Label174)
        Me.TabPage5.Controls.Add(Me.l_boardPN)
        Me.TabPage5.Controls.Add(Me.Label186)
        Me.TabPage5.Controls.Add(Me.Label191)
        Me.TabPage5.Controls.Add(Me.l_panelSN)
        Me.TabPage5.Controls.Add(Me.Label197)
        Me.TabPage5.Controls.Add(Me.Label199)
        Me.TabPage5.Controls.Add(Me.Label200)
        Me.TabPage5.Controls.Add(Me.Label201)
        Me.TabPage5.Controls.Add(Me.l_panelPN)
        Me.TabPage5.Controls.Add(Me.l_unitSN)
        Me.TabPage5.Controls.Add(Me.l_unitPN)
        Me.TabPage5.Controls.Add(Me.Label205)
        Me.TabPage5.Controls.Add(Me.Label206)
        Me.TabPage5.Controls.Add(Me.Label207)
        Me.TabPage5.Controls.Add(Me.l_mse)
        Me.TabPage5.Controls.Add(Me.Label153)
        Me.TabPage5.Controls.Add(Me.l_rre)
        Me.TabPage5.Controls.Add(Me.Label155)
        Me.TabPage5.Controls.Add(Me.l_tqm)
        Me.TabPage5.Controls.Add(Me.Label157)
        Me.TabPage5.Controls.Add(Me.l_fpgav)
        Me.TabPage5.Controls.Add(Me.l_cbv)
        Me.TabPage5.Controls.Add(Me.l_stmv)
        Me.TabPage5.Controls.Add(Me.l_pstop)
        Me.TabPage5.Controls.Add(Me.l_bpt)
        Me.TabPage5.Controls.Add(Me.l_bpd)
        Me.TabPage5.Controls.Add(Me.l_pstart)
        Me.TabPage5.Controls.Add(Me.Label176)
        Me.TabPage5.Controls.Add(Me.Label177)
        Me.TabPage5.Controls.Add(Me.Label183)
        Me.TabPage5.Controls.Add(Me.Label184)
        Me.TabPage5.Controls.Add(Me.Label188)
        Me.TabPage5.Controls.Add(Me.Label189)
        Me.TabPage5.Controls.Add(Me.Label190)
        Me.TabPage5.Controls.Add(Me.l_ase)
        Me.TabPage5.Controls.Add(Me.Label151)
        Me.TabPage5.Location = New System.Drawing.Point(4, 29)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(859, 521)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Unit Info 2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label169
        '
        Me.Label169.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label169.Location = New System.Drawing.Point(713, 190)
        Me.Label169.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(33, 20)
        Me.Label169.TabIndex = 229
        Me.Label169.Text = "---"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.Location = New System.Drawing.Point(450, 190)
        Me.Label170.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(153, 20)
        Me.Label170.TabIndex = 228
        Me.Label170.Text = "Software version"
        '
        'l_commDate
        '
        Me.l_commDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_commDate.AutoSize = True
        Me.l_commDate.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_commDate.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_commDate.Location = New System.Drawing.Point(668, 165)
        Me.l_commDate.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_commDate.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_commDate.Name = "l_commDate"
        Me.l_commDate.Size = New System.Drawing.Size(175, 20)
        Me.l_commDate.TabIndex = 227
        Me.l_commDate.Text = "---"
        Me.l_commDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(450, 165)
        Me.Label172.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(179, 20)
        Me.Label172.TabIndex = 226
        Me.Label172.Text = "Commissioned date"
        '
        'l_boardSN
        '
        Me.l_boardSN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_boardSN.AutoSize = True
        Me.l_boardSN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_boardSN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_boardSN.Location = New System.Drawing.Point(713, 142)
        Me.l_boardSN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_boardSN.Name = "l_boardSN"
        Me.l_boardSN.Size = New System.Drawing.Size(33, 20)
        Me.l_boardSN.TabIndex = 225
        Me.l_boardSN.Text = "---"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(450, 142)
        Me.Label174.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(184, 20)
        Me.Label174.TabIndex = 224
        Me.Label174.Text = "Board serial number"
        '
        'l_boardPN
        '
        Me.l_boardPN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_boardPN.AutoSize = True
        Me.l_boardPN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_boardPN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_boardPN.Location = New System.Drawing.Point(713, 117)
        Me.l_boardPN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_boardPN.Name = "l_boardPN"
        Me.l_boardPN.Size = New System.Drawing.Size(33, 20)
        Me.l_boardPN.TabIndex = 219
        Me.l_boardPN.Text = "---"
        '
        'Label186
        '
        Me.Label186.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label186.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label186.Location = New System.Drawing.Point(713, 238)
        Me.Label186.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(33, 20)
        Me.Label186.TabIndex = 217
        Me.Label186.Text = "---"
        '
        'Label191
        '
        Me.Label191.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label191.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label191.Location = New System.Drawing.Point(713, 213)
        Me.Label191.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(33, 20)
        Me.Label191.TabIndex = 216
        Me.Label191.Text = "---"
        '
        'l_panelSN
        '
        Me.l_panelSN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_panelSN.AutoSize = True
        Me.l_panelSN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_panelSN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_panelSN.Location = New System.Drawing.Point(713, 94)
        Me.l_panelSN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_panelSN.Name = "l_panelSN"
        Me.l_panelSN.Size = New System.Drawing.Size(33, 20)
        Me.l_panelSN.TabIndex = 215
        Me.l_panelSN.Text = "---"
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label197.Location = New System.Drawing.Point(450, 117)
        Me.Label197.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(173, 20)
        Me.Label197.TabIndex = 210
        Me.Label197.Text = "Board part number"
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label199.Location = New System.Drawing.Point(450, 238)
        Me.Label199.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(250, 20)
        Me.Label199.TabIndex = 208
        Me.Label199.Text = "ST micro bootloader version"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label200.Location = New System.Drawing.Point(450, 213)
        Me.Label200.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(169, 20)
        Me.Label200.TabIndex = 207
        Me.Label200.Text = "Bootloader version"
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label201.Location = New System.Drawing.Point(450, 94)
        Me.Label201.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(180, 20)
        Me.Label201.TabIndex = 206
        Me.Label201.Text = "Panel serial number"
        '
        'l_panelPN
        '
        Me.l_panelPN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_panelPN.AutoSize = True
        Me.l_panelPN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_panelPN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_panelPN.Location = New System.Drawing.Point(713, 70)
        Me.l_panelPN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_panelPN.Name = "l_panelPN"
        Me.l_panelPN.Size = New System.Drawing.Size(33, 20)
        Me.l_panelPN.TabIndex = 205
        Me.l_panelPN.Text = "---"
        '
        'l_unitSN
        '
        Me.l_unitSN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_unitSN.AutoSize = True
        Me.l_unitSN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_unitSN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_unitSN.Location = New System.Drawing.Point(713, 46)
        Me.l_unitSN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_unitSN.Name = "l_unitSN"
        Me.l_unitSN.Size = New System.Drawing.Size(33, 20)
        Me.l_unitSN.TabIndex = 204
        Me.l_unitSN.Text = "---"
        '
        'l_unitPN
        '
        Me.l_unitPN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_unitPN.AutoSize = True
        Me.l_unitPN.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_unitPN.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_unitPN.Location = New System.Drawing.Point(713, 22)
        Me.l_unitPN.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_unitPN.Name = "l_unitPN"
        Me.l_unitPN.Size = New System.Drawing.Size(33, 20)
        Me.l_unitPN.TabIndex = 203
        Me.l_unitPN.Text = "---"
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label205.Location = New System.Drawing.Point(450, 70)
        Me.Label205.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(169, 20)
        Me.Label205.TabIndex = 202
        Me.Label205.Text = "Panel part number"
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label206.Location = New System.Drawing.Point(450, 46)
        Me.Label206.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(169, 20)
        Me.Label206.TabIndex = 201
        Me.Label206.Text = "Unit serial number"
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label207.Location = New System.Drawing.Point(450, 22)
        Me.Label207.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(158, 20)
        Me.Label207.TabIndex = 200
        Me.Label207.Text = "Unit part number"
        '
        'l_mse
        '
        Me.l_mse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_mse.AutoSize = True
        Me.l_mse.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_mse.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_mse.Location = New System.Drawing.Point(344, 142)
        Me.l_mse.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_mse.Name = "l_mse"
        Me.l_mse.Size = New System.Drawing.Size(33, 20)
        Me.l_mse.TabIndex = 199
        Me.l_mse.Text = "---"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(21, 142)
        Me.Label153.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(185, 20)
        Me.Label153.TabIndex = 198
        Me.Label153.Text = "Machine stop enable"
        '
        'l_rre
        '
        Me.l_rre.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_rre.AutoSize = True
        Me.l_rre.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_rre.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_rre.Location = New System.Drawing.Point(344, 117)
        Me.l_rre.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_rre.Name = "l_rre"
        Me.l_rre.Size = New System.Drawing.Size(33, 20)
        Me.l_rre.TabIndex = 197
        Me.l_rre.Text = "---"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.Location = New System.Drawing.Point(21, 117)
        Me.Label155.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(190, 20)
        Me.Label155.TabIndex = 196
        Me.Label155.Text = "Remote recall enable"
        '
        'l_tqm
        '
        Me.l_tqm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_tqm.AutoSize = True
        Me.l_tqm.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_tqm.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_tqm.Location = New System.Drawing.Point(344, 94)
        Me.l_tqm.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_tqm.Name = "l_tqm"
        Me.l_tqm.Size = New System.Drawing.Size(33, 20)
        Me.l_tqm.TabIndex = 195
        Me.l_tqm.Text = "---"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(21, 94)
        Me.Label157.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(206, 20)
        Me.Label157.TabIndex = 194
        Me.Label157.Text = "Trigger queue memory"
        '
        'l_fpgav
        '
        Me.l_fpgav.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_fpgav.AutoSize = True
        Me.l_fpgav.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_fpgav.Location = New System.Drawing.Point(234, 238)
        Me.l_fpgav.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_fpgav.MinimumSize = New System.Drawing.Size(175, 20)
        Me.l_fpgav.Name = "l_fpgav"
        Me.l_fpgav.Size = New System.Drawing.Size(175, 20)
        Me.l_fpgav.TabIndex = 193
        Me.l_fpgav.Text = "---"
        Me.l_fpgav.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'l_cbv
        '
        Me.l_cbv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_cbv.AutoSize = True
        Me.l_cbv.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_cbv.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_cbv.Location = New System.Drawing.Point(344, 213)
        Me.l_cbv.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_cbv.Name = "l_cbv"
        Me.l_cbv.Size = New System.Drawing.Size(33, 20)
        Me.l_cbv.TabIndex = 192
        Me.l_cbv.Text = "---"
        '
        'l_stmv
        '
        Me.l_stmv.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_stmv.AutoSize = True
        Me.l_stmv.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_stmv.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_stmv.Location = New System.Drawing.Point(344, 258)
        Me.l_stmv.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_stmv.Name = "l_stmv"
        Me.l_stmv.Size = New System.Drawing.Size(33, 20)
        Me.l_stmv.TabIndex = 186
        Me.l_stmv.Text = "---"
        '
        'l_pstop
        '
        Me.l_pstop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_pstop.AutoSize = True
        Me.l_pstop.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_pstop.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_pstop.Location = New System.Drawing.Point(344, 70)
        Me.l_pstop.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_pstop.Name = "l_pstop"
        Me.l_pstop.Size = New System.Drawing.Size(33, 20)
        Me.l_pstop.TabIndex = 185
        Me.l_pstop.Text = "---"
        '
        'l_bpt
        '
        Me.l_bpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_bpt.AutoSize = True
        Me.l_bpt.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_bpt.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_bpt.Location = New System.Drawing.Point(344, 190)
        Me.l_bpt.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_bpt.Name = "l_bpt"
        Me.l_bpt.Size = New System.Drawing.Size(33, 20)
        Me.l_bpt.TabIndex = 181
        Me.l_bpt.Text = "---"
        '
        'l_bpd
        '
        Me.l_bpd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_bpd.AutoSize = True
        Me.l_bpd.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_bpd.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_bpd.Location = New System.Drawing.Point(344, 165)
        Me.l_bpd.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_bpd.Name = "l_bpd"
        Me.l_bpd.Size = New System.Drawing.Size(33, 20)
        Me.l_bpd.TabIndex = 180
        Me.l_bpd.Text = "---"
        '
        'l_pstart
        '
        Me.l_pstart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_pstart.AutoSize = True
        Me.l_pstart.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_pstart.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_pstart.Location = New System.Drawing.Point(344, 46)
        Me.l_pstart.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_pstart.Name = "l_pstart"
        Me.l_pstart.Size = New System.Drawing.Size(33, 20)
        Me.l_pstart.TabIndex = 179
        Me.l_pstart.Text = "---"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(21, 238)
        Me.Label176.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(122, 20)
        Me.Label176.TabIndex = 175
        Me.Label176.Text = "FPGA version"
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(21, 213)
        Me.Label177.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(216, 20)
        Me.Label177.TabIndex = 174
        Me.Label177.Text = "Controller board version"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.Location = New System.Drawing.Point(21, 258)
        Me.Label183.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(153, 20)
        Me.Label183.TabIndex = 168
        Me.Label183.Text = "ST micro version"
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.Location = New System.Drawing.Point(21, 70)
        Me.Label184.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(251, 20)
        Me.Label184.TabIndex = 167
        Me.Label184.Text = "Pattern stop speed (m/min)"
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label188.Location = New System.Drawing.Point(21, 190)
        Me.Label188.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(205, 20)
        Me.Label188.TabIndex = 163
        Me.Label188.Text = "Blocked photocell time"
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label189.Location = New System.Drawing.Point(21, 165)
        Me.Label189.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(238, 20)
        Me.Label189.TabIndex = 162
        Me.Label189.Text = "Blocked photocell distance"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label190.Location = New System.Drawing.Point(21, 46)
        Me.Label190.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(254, 20)
        Me.Label190.TabIndex = 161
        Me.Label190.Text = "Pattern start speed (m/min)"
        '
        'l_ase
        '
        Me.l_ase.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.l_ase.AutoSize = True
        Me.l_ase.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.l_ase.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.l_ase.Location = New System.Drawing.Point(344, 22)
        Me.l_ase.MaximumSize = New System.Drawing.Size(175, 20)
        Me.l_ase.Name = "l_ase"
        Me.l_ase.Size = New System.Drawing.Size(33, 20)
        Me.l_ase.TabIndex = 155
        Me.l_ase.Text = "---"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(21, 22)
        Me.Label151.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(158, 20)
        Me.Label151.TabIndex = 152
        Me.Label151.Text = "Auto start enable"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(5, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1061, 28)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.OpenToolStripMenuItem.Text = "Open .NOR file"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.SaveToolStripMenuItem.Text = "Create .PAT file"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(179, 24)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutThisAppToolStripMenuItem, Me.UpgradeInfoToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutThisAppToolStripMenuItem
        '
        Me.AboutThisAppToolStripMenuItem.Name = "AboutThisAppToolStripMenuItem"
        Me.AboutThisAppToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.AboutThisAppToolStripMenuItem.Text = "About this App"
        '
        'UpgradeInfoToolStripMenuItem
        '
        Me.UpgradeInfoToolStripMenuItem.Name = "UpgradeInfoToolStripMenuItem"
        Me.UpgradeInfoToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.UpgradeInfoToolStripMenuItem.Text = "Upgrade Info"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(11, 44)
        Me.Label22.MaximumSize = New System.Drawing.Size(770, 75)
        Me.Label22.MinimumSize = New System.Drawing.Size(770, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(770, 75)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "Purge pressure percentage may need to be adjusted under certain application cond" & _
            "itions. This value can be increased or decreased in 1% steps."
        '
        'ComboBox6
        '
        Me.ComboBox6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"True", "False"})
        Me.ComboBox6.Location = New System.Drawing.Point(269, 224)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox6.MaxDropDownItems = 2
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(74, 33)
        Me.ComboBox6.TabIndex = 79
        Me.ComboBox6.Text = "True"
        '
        'ComboBox7
        '
        Me.ComboBox7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"True", "False"})
        Me.ComboBox7.Location = New System.Drawing.Point(268, 367)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox7.MaxDropDownItems = 2
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(74, 33)
        Me.ComboBox7.TabIndex = 78
        Me.ComboBox7.Text = "True"
        '
        'ComboBox8
        '
        Me.ComboBox8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"True", "False"})
        Me.ComboBox8.Location = New System.Drawing.Point(268, 332)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox8.MaxDropDownItems = 2
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(74, 33)
        Me.ComboBox8.TabIndex = 77
        Me.ComboBox8.Text = "False"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(14, 370)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(233, 18)
        Me.Label47.TabIndex = 76
        Me.Label47.Text = "Split Bead Mode is Random"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(14, 334)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(141, 18)
        Me.Label48.TabIndex = 75
        Me.Label48.Text = "Split Bead Mode"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(14, 298)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(246, 18)
        Me.Label49.TabIndex = 73
        Me.Label49.Text = "Blocked trigger: turn glue off"
        '
        'TextBox16
        '
        Me.TextBox16.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(301, 260)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(42, 32)
        Me.TextBox16.TabIndex = 72
        Me.TextBox16.Text = "1"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(14, 262)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(110, 18)
        Me.Label50.TabIndex = 71
        Me.Label50.Text = "Trigger filter"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(14, 227)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(192, 18)
        Me.Label51.TabIndex = 69
        Me.Label51.Text = "Trigger queue memory"
        '
        'TextBox18
        '
        Me.TextBox18.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(338, 178)
        Me.TextBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(58, 32)
        Me.TextBox18.TabIndex = 68
        Me.TextBox18.Text = "350"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(298, 180)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 18)
        Me.Label52.TabIndex = 67
        Me.Label52.Text = "Max"
        '
        'TextBox31
        '
        Me.TextBox31.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(232, 178)
        Me.TextBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(42, 32)
        Me.TextBox31.TabIndex = 66
        Me.TextBox31.Text = "5"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(197, 180)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(36, 18)
        Me.Label53.TabIndex = 65
        Me.Label53.Text = "Min"
        '
        'TextBox32
        '
        Me.TextBox32.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(138, 178)
        Me.TextBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(42, 32)
        Me.TextBox32.TabIndex = 64
        Me.TextBox32.Text = "1"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(38, 180)
        Me.Label54.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
    End Sub

End Class
