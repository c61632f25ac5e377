Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label54
        '
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(103, 18)
        Me.Label54.TabIndex = 63
        Me.Label54.Text = "HWCL Time"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(14, 160)
        Me.Label55.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(95, 18)
        Me.Label55.TabIndex = 62
        Me.Label55.Text = "Channel 3"
        '
        'TextBox33
        '
        Me.TextBox33.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(338, 132)
        Me.TextBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(58, 32)
        Me.TextBox33.TabIndex = 61
        Me.TextBox33.Text = "350"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(298, 134)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 18)
        Me.Label56.TabIndex = 60
        Me.Label56.Text = "Max"
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(232, 132)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(42, 32)
        Me.TextBox34.TabIndex = 59
        Me.TextBox34.Text = "5"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(197, 134)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(36, 18)
        Me.Label57.TabIndex = 58
        Me.Label57.Text = "Min"
        '
        'TextBox35
        '
        Me.TextBox35.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(138, 132)
        Me.TextBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(42, 32)
        Me.TextBox35.TabIndex = 57
        Me.TextBox35.Text = "1"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(38, 134)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(103, 18)
        Me.Label58.TabIndex = 56
        Me.Label58.Text = "HWCL Time"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(14, 114)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(95, 18)
        Me.Label59.TabIndex = 55
        Me.Label59.Text = "Channel 2"
        '
        'TextBox36
        '
        Me.TextBox36.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox36.Location = New System.Drawing.Point(338, 85)
        Me.TextBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(58, 32)
        Me.TextBox36.TabIndex = 54
        Me.TextBox36.Text = "350"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(298, 88)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 18)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "Max"
        '
        'TextBox37
        '
        Me.TextBox37.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox37.Location = New System.Drawing.Point(232, 85)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(42, 32)
        Me.TextBox37.TabIndex = 52
        Me.TextBox37.Text = "5"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(197, 88)
        Me.Label61.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 18)
        Me.Label61.TabIndex = 51
        Me.Label61.Text = "Min"
        '
        'TextBox38
        '
        Me.TextBox38.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox38.Location = New System.Drawing.Point(138, 85)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(42, 32)
        Me.TextBox38.TabIndex = 50
        Me.TextBox38.Text = "1"
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(38, 88)
        Me.Label62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(103, 18)
        Me.Label62.TabIndex = 49
        Me.Label62.Text = "HWCL Time"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(14, 67)
        Me.Label63.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(95, 18)
        Me.Label63.TabIndex = 48
        Me.Label63.Text = "Channel 1"
        '
        'TextBox39
        '
        Me.TextBox39.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox39.Location = New System.Drawing.Point(338, 39)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(58, 32)
        Me.TextBox39.TabIndex = 47
        Me.TextBox39.Text = "350"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(298, 41)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(40, 18)
        Me.Label64.TabIndex = 46
        Me.Label64.Text = "Max"
        '
        'TextBox40
        '
        Me.TextBox40.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox40.Location = New System.Drawing.Point(232, 39)
        Me.TextBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(42, 32)
        Me.TextBox40.TabIndex = 45
        Me.TextBox40.Text = "5"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(197, 41)
        Me.Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(36, 18)
        Me.Label65.TabIndex = 44
        Me.Label65.Text = "Min"
        '
        'TextBox41
        '
        Me.TextBox41.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox41.Location = New System.Drawing.Point(138, 39)
        Me.TextBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(42, 32)
        Me.TextBox41.TabIndex = 43
        Me.TextBox41.Text = "1"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(38, 41)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(103, 18)
        Me.Label66.TabIndex = 42
        Me.Label66.Text = "HWCL Time"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(14, 21)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(95, 18)
        Me.Label67.TabIndex = 41
        Me.Label67.Text = "Channel 0"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(21, 202)
        Me.Label41.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 20)
        Me.Label41.TabIndex = 75
        Me.Label41.Text = "Applicator 4 used"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(21, 178)
        Me.Label42.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(160, 20)
        Me.Label42.TabIndex = 74
        Me.Label42.Text = "Applicator 3 used"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(21, 154)
        Me.Label43.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(160, 20)
        Me.Label43.TabIndex = 73
        Me.Label43.Text = "Applicator 2 used"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(21, 130)
        Me.Label44.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(160, 20)
        Me.Label44.TabIndex = 72
        Me.Label44.Text = "Applicator 1 used"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(21, 106)
        Me.Label45.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(134, 20)
        Me.Label45.TabIndex = 71
        Me.Label45.Text = "Trigger 4 used"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(21, 82)
        Me.Label46.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(134, 20)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Trigger 3 used"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(21, 58)
        Me.Label68.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(134, 20)
        Me.Label68.TabIndex = 69
        Me.Label68.Text = "Trigger 2 used"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(21, 34)
        Me.Label69.MaximumSize = New System.Drawing.Size(700, 50)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(134, 20)
        Me.Label69.TabIndex = 68
        Me.Label69.Text = "Trigger 1 used"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.Prism.My.Resources.Resources.Logo_sm
        Me.PictureBox2.Location = New System.Drawing.Point(875, 44)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(162, 56)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 546)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(145, 145)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label23.Location = New System.Drawing.Point(344, 190)
        Me.Label23.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 20)
        Me.Label23.TabIndex = 199
        Me.Label23.Text = "---"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(21, 190)
        Me.Label26.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(185, 20)
        Me.Label26.TabIndex = 198
        Me.Label26.Text = "Machine stop enable"
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label27.Location = New System.Drawing.Point(344, 165)
        Me.Label27.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 20)
        Me.Label27.TabIndex = 197
        Me.Label27.Text = "---"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(21, 165)
        Me.Label104.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(190, 20)
        Me.Label104.TabIndex = 196
        Me.Label104.Text = "Remote recall enable"
        '
        'Label105
        '
        Me.Label105.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label105.Location = New System.Drawing.Point(344, 142)
        Me.Label105.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(33, 20)
        Me.Label105.TabIndex = 195
        Me.Label105.Text = "---"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(21, 142)
        Me.Label106.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(206, 20)
        Me.Label106.TabIndex = 194
        Me.Label106.Text = "Trigger queue memory"
        '
        'Label107
        '
        Me.Label107.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label107.Location = New System.Drawing.Point(344, 309)
        Me.Label107.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(33, 20)
        Me.Label107.TabIndex = 193
        Me.Label107.Text = "---"
        '
        'Label108
        '
        Me.Label108.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label108.Location = New System.Drawing.Point(344, 286)
        Me.Label108.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(33, 20)
        Me.Label108.TabIndex = 192
        Me.Label108.Text = "---"
        '
        'Label109
        '
        Me.Label109.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label109.Location = New System.Drawing.Point(344, 357)
        Me.Label109.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(33, 20)
        Me.Label109.TabIndex = 187
        Me.Label109.Text = "---"
        '
        'Label110
        '
        Me.Label110.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label110.Location = New System.Drawing.Point(344, 334)
        Me.Label110.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(33, 20)
        Me.Label110.TabIndex = 186
        Me.Label110.Text = "---"
        '
        'Label111
        '
        Me.Label111.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label111.Location = New System.Drawing.Point(344, 117)
        Me.Label111.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(33, 20)
        Me.Label111.TabIndex = 185
        Me.Label111.Text = "---"
        '
        'Label112
        '
        Me.Label112.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label112.Location = New System.Drawing.Point(344, 261)
        Me.Label112.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(33, 20)
        Me.Label112.TabIndex = 182
        Me.Label112.Text = "---"
        '
        'Label113
        '
        Me.Label113.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label113.Location = New System.Drawing.Point(344, 238)
        Me.Label113.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(33, 20)
        Me.Label113.TabIndex = 181
        Me.Label113.Text = "---"
        '
        'Label114
        '
        Me.Label114.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label114.Location = New System.Drawing.Point(344, 213)
        Me.Label114.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(33, 20)
        Me.Label114.TabIndex = 180
        Me.Label114.Text = "---"
        '
        'Label115
        '
        Me.Label115.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label115.Location = New System.Drawing.Point(344, 94)
        Me.Label115.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(33, 20)
        Me.Label115.TabIndex = 179
        Me.Label115.Text = "---"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.Location = New System.Drawing.Point(21, 309)
        Me.Label116.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(122, 20)
        Me.Label116.TabIndex = 175
        Me.Label116.Text = "FPGA version"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(21, 286)
        Me.Label117.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(216, 20)
        Me.Label117.TabIndex = 174
        Me.Label117.Text = "Controller board version"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.Location = New System.Drawing.Point(21, 357)
        Me.Label118.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(203, 20)
        Me.Label118.TabIndex = 169
        Me.Label118.Text = "Has been factory reset"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.Location = New System.Drawing.Point(21, 334)
        Me.Label119.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(153, 20)
        Me.Label119.TabIndex = 168
        Me.Label119.Text = "ST micro version"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.Location = New System.Drawing.Point(21, 117)
        Me.Label120.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(251, 20)
        Me.Label120.TabIndex = 167
        Me.Label120.Text = "Pattern stop speed (m/min)"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.Location = New System.Drawing.Point(21, 261)
        Me.Label121.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(107, 20)
        Me.Label121.TabIndex = 164
        Me.Label121.Text = "Unit enable"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.Location = New System.Drawing.Point(21, 238)
        Me.Label122.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(205, 20)
        Me.Label122.TabIndex = 163
        Me.Label122.Text = "Blocked photocell time"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.Location = New System.Drawing.Point(21, 213)
        Me.Label123.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(238, 20)
        Me.Label123.TabIndex = 162
        Me.Label123.Text = "Blocked photocell distance"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(21, 94)
        Me.Label124.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(254, 20)
        Me.Label124.TabIndex = 161
        Me.Label124.Text = "Pattern start speed (m/min)"
        '
        'Label126
        '
        Me.Label126.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label126.Location = New System.Drawing.Point(344, 70)
        Me.Label126.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(33, 20)
        Me.Label126.TabIndex = 157
        Me.Label126.Text = "---"
        '
        'Label128
        '
        Me.Label128.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label128.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label128.Location = New System.Drawing.Point(344, 46)
        Me.Label128.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(33, 20)
        Me.Label128.TabIndex = 156
        Me.Label128.Text = "---"
        '
        'Label129
        '
        Me.Label129.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label129.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label129.Location = New System.Drawing.Point(344, 22)
        Me.Label129.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(33, 20)
        Me.Label129.TabIndex = 155
        Me.Label129.Text = "---"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.Location = New System.Drawing.Point(21, 70)
        Me.Label130.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(234, 20)
        Me.Label130.TabIndex = 154
        Me.Label130.Text = "Auto warning clear enable"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(21, 46)
        Me.Label131.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(216, 20)
        Me.Label131.TabIndex = 153
        Me.Label131.Text = "Auto warning clear time"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(21, 22)
        Me.Label132.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(158, 20)
        Me.Label132.TabIndex = 152
        Me.Label132.Text = "Auto start enable"
        '
        'Label133
        '
        Me.Label133.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label133.Location = New System.Drawing.Point(344, 190)
        Me.Label133.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(33, 20)
        Me.Label133.TabIndex = 199
        Me.Label133.Text = "---"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.Location = New System.Drawing.Point(21, 190)
        Me.Label134.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(185, 20)
        Me.Label134.TabIndex = 198
        Me.Label134.Text = "Machine stop enable"
        '
        'Label135
        '
        Me.Label135.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label135.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label135.Location = New System.Drawing.Point(344, 165)
        Me.Label135.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(33, 20)
        Me.Label135.TabIndex = 197
        Me.Label135.Text = "---"
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(21, 165)
        Me.Label136.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(190, 20)
        Me.Label136.TabIndex = 196
        Me.Label136.Text = "Remote recall enable"
        '
        'Label137
        '
        Me.Label137.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label137.Location = New System.Drawing.Point(344, 142)
        Me.Label137.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(33, 20)
        Me.Label137.TabIndex = 195
        Me.Label137.Text = "---"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(21, 142)
        Me.Label138.MaximumSize = New System.Drawing.Size(300, 20)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(206, 20)
        Me.Label138.TabIndex = 194
        Me.Label138.Text = "Trigger queue memory"
        '
        'Label139
        '
        Me.Label139.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label139.Location = New System.Drawing.Point(344, 309)
        Me.Label139.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(33, 20)
        Me.Label139.TabIndex = 193
        Me.Label139.Text = "---"
        '
        'Label140
        '
        Me.Label140.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label140.Location = New System.Drawing.Point(344, 286)
        Me.Label140.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(33, 20)
        Me.Label140.TabIndex = 192
        Me.Label140.Text = "---"
        '
        'Label141
        '
        Me.Label141.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label141.Location = New System.Drawing.Point(344, 357)
        Me.Label141.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(33, 20)
        Me.Label141.TabIndex = 187
        Me.Label141.Text = "---"
        '
        'Label142
        '
        Me.Label142.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label142.Location = New System.Drawing.Point(344, 334)
        Me.Label142.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(33, 20)
        Me.Label142.TabIndex = 186
        Me.Label142.Text = "---"
        '
        'Label143
        '
        Me.Label143.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label143.Location = New System.Drawing.Point(344, 117)
        Me.Label143.MaximumSize = New System.Drawing.Size(175, 20)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(33, 20)
        Me.Label143.TabIndex = 185
        Me.Label143.Text = "---"
        '
        'Label144
        '
        Me.Label144.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label144.Location = New System.Drawing.Point(344, 261)
        Me.Label144.MaximumSize = New System.Drawing.Size(175, 20)

    End Sub

End Class
