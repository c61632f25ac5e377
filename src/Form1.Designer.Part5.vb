Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label144
        '
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(33, 20)
        Me.Label144.TabIndex = 182
        Me.Label144.Text = "---"
        '
        'Label145
        '
        Me.Label145.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label145.Location = New System.Drawing.Point(344, 238)
        Me.Label145.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(33, 20)
        Me.Label145.TabIndex = 181
        Me.Label145.Text = "---"
        '
        'Label146
        '
        Me.Label146.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label146.Location = New System.Drawing.Point(344, 213)
        Me.Label146.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(33, 20)
        Me.Label146.TabIndex = 180
        Me.Label146.Text = "---"
        '
        'Label147
        '
        Me.Label147.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label147.Location = New System.Drawing.Point(344, 94)
        Me.Label147.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(33, 20)
        Me.Label147.TabIndex = 179
        Me.Label147.Text = "---"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.Location = New System.Drawing.Point(21, 309)
        Me.Label148.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(122, 20)
        Me.Label148.TabIndex = 175
        Me.Label148.Text = "FPGA version"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(21, 286)
        Me.Label152.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(216, 20)
        Me.Label152.TabIndex = 174
        Me.Label152.Text = "Controller board version"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.Location = New System.Drawing.Point(21, 357)
        Me.Label154.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(203, 20)
        Me.Label154.TabIndex = 169
        Me.Label154.Text = "Has been factory reset"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.Location = New System.Drawing.Point(21, 334)
        Me.Label156.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(153, 20)
        Me.Label156.TabIndex = 168
        Me.Label156.Text = "ST micro version"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(21, 117)
        Me.Label158.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(251, 20)
        Me.Label158.TabIndex = 167
        Me.Label158.Text = "Pattern stop speed (m/min)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(21, 261)
        Me.Label159.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(107, 20)
        Me.Label159.TabIndex = 164
        Me.Label159.Text = "Unit enable"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(21, 238)
        Me.Label160.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(205, 20)
        Me.Label160.TabIndex = 163
        Me.Label160.Text = "Blocked photocell time"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.Location = New System.Drawing.Point(21, 213)
        Me.Label161.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(238, 20)
        Me.Label161.TabIndex = 162
        Me.Label161.Text = "Blocked photocell distance"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.Location = New System.Drawing.Point(21, 94)
        Me.Label162.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(254, 20)
        Me.Label162.TabIndex = 161
        Me.Label162.Text = "Pattern start speed (m/min)"
        '
        'Label163
        '
        Me.Label163.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label163.Location = New System.Drawing.Point(344, 70)
        Me.Label163.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(33, 20)
        Me.Label163.TabIndex = 157
        Me.Label163.Text = "---"
        '
        'Label164
        '
        Me.Label164.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label164.Location = New System.Drawing.Point(344, 46)
        Me.Label164.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(33, 20)
        Me.Label164.TabIndex = 156
        Me.Label164.Text = "---"
        '
        'Label165
        '
        Me.Label165.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label165.Location = New System.Drawing.Point(344, 22)
        Me.Label165.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(33, 20)
        Me.Label165.TabIndex = 155
        Me.Label165.Text = "---"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(21, 70)
        Me.Label166.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(234, 20)
        Me.Label166.TabIndex = 154
        Me.Label166.Text = "Auto warning clear enable"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(21, 46)
        Me.Label167.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(216, 20)
        Me.Label167.TabIndex = 153
        Me.Label167.Text = "Auto warning clear time"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(21, 22)
        Me.Label168.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(158, 20)
        Me.Label168.TabIndex = 152
        Me.Label168.Text = "Auto start enable"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1061, 708)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form1"
        Me.Text = "Prism for Spectra™ 30"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
