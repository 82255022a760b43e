Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuilder))
        Me.Label68.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(233, 325)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(36, 14)
        Me.Label68.TabIndex = 89
        Me.Label68.Text = "66""  H"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(68, 325)
        Me.Label69.Name = "Label69"
        Me.Label69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label69.Size = New System.Drawing.Size(36, 14)
        Me.Label69.TabIndex = 88
        Me.Label69.Text = "42""  H"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(123, 325)
        Me.Label70.Name = "Label70"
        Me.Label70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label70.Size = New System.Drawing.Size(36, 14)
        Me.Label70.TabIndex = 87
        Me.Label70.Text = "50""  H"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label71.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(178, 325)
        Me.Label71.Name = "Label71"
        Me.Label71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label71.Size = New System.Drawing.Size(36, 14)
        Me.Label71.TabIndex = 86
        Me.Label71.Text = "58""  H"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label72.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(53, 24)
        Me.Label72.Name = "Label72"
        Me.Label72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label72.Size = New System.Drawing.Size(176, 14)
        Me.Label72.TabIndex = 85
        Me.Label72.Text = "Powered Base - Standard Beltway"
        '
        'Ex_PSBaseFrame_3
        '
        Me.Ex_PSBaseFrame_3.Image = CType(resources.GetObject("Ex_PSBaseFrame_3.Image"), System.Drawing.Image)
        Me.Ex_PSBaseFrame_3.Location = New System.Drawing.Point(178, 70)
        Me.Ex_PSBaseFrame_3.Name = "Ex_PSBaseFrame_3"
        Me.Ex_PSBaseFrame_3.Size = New System.Drawing.Size(36, 62)
        Me.Ex_PSBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PSBaseFrame_3.TabIndex = 84
        Me.Ex_PSBaseFrame_3.TabStop = False
        Me.Ex_PSBaseFrame_3.Tag = "3"
        '
        'Ex_PSBaseFrame_4
        '
        Me.Ex_PSBaseFrame_4.Image = CType(resources.GetObject("Ex_PSBaseFrame_4.Image"), System.Drawing.Image)
        Me.Ex_PSBaseFrame_4.Location = New System.Drawing.Point(233, 62)
        Me.Ex_PSBaseFrame_4.Name = "Ex_PSBaseFrame_4"
        Me.Ex_PSBaseFrame_4.Size = New System.Drawing.Size(36, 70)
        Me.Ex_PSBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PSBaseFrame_4.TabIndex = 83
        Me.Ex_PSBaseFrame_4.TabStop = False
        Me.Ex_PSBaseFrame_4.Tag = "4"
        '
        'Ex_PSBaseFrame_0
        '
        Me.Ex_PSBaseFrame_0.Image = My.Resources.Resources.Base34
        Me.Ex_PSBaseFrame_0.Location = New System.Drawing.Point(13, 94)
        Me.Ex_PSBaseFrame_0.Name = "Ex_PSBaseFrame_0"
        Me.Ex_PSBaseFrame_0.Size = New System.Drawing.Size(36, 38)
        Me.Ex_PSBaseFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PSBaseFrame_0.TabIndex = 82
        Me.Ex_PSBaseFrame_0.TabStop = False
        Me.Ex_PSBaseFrame_0.Tag = "0"
        '
        'Ex_PSBaseFrame_1
        '
        Me.Ex_PSBaseFrame_1.Image = CType(resources.GetObject("Ex_PSBaseFrame_1.Image"), System.Drawing.Image)
        Me.Ex_PSBaseFrame_1.Location = New System.Drawing.Point(68, 86)
        Me.Ex_PSBaseFrame_1.Name = "Ex_PSBaseFrame_1"
        Me.Ex_PSBaseFrame_1.Size = New System.Drawing.Size(36, 46)
        Me.Ex_PSBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PSBaseFrame_1.TabIndex = 81
        Me.Ex_PSBaseFrame_1.TabStop = False
        Me.Ex_PSBaseFrame_1.Tag = "1"
        '
        'Ex_PSBaseFrame_2
        '
        Me.Ex_PSBaseFrame_2.Image = CType(resources.GetObject("Ex_PSBaseFrame_2.Image"), System.Drawing.Image)
        Me.Ex_PSBaseFrame_2.Location = New System.Drawing.Point(123, 78)
        Me.Ex_PSBaseFrame_2.Name = "Ex_PSBaseFrame_2"
        Me.Ex_PSBaseFrame_2.Size = New System.Drawing.Size(36, 54)
        Me.Ex_PSBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_PSBaseFrame_2.TabIndex = 80
        Me.Ex_PSBaseFrame_2.TabStop = False
        Me.Ex_PSBaseFrame_2.Tag = "2"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label73.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(233, 138)
        Me.Label73.Name = "Label73"
        Me.Label73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label73.Size = New System.Drawing.Size(36, 14)
        Me.Label73.TabIndex = 79
        Me.Label73.Text = "66""  H"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(68, 138)
        Me.Label148.Name = "Label148"
        Me.Label148.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label148.Size = New System.Drawing.Size(36, 14)
        Me.Label148.TabIndex = 78
        Me.Label148.Text = "42""  H"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.BackColor = System.Drawing.Color.Transparent
        Me.Label149.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label149.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label149.Location = New System.Drawing.Point(123, 138)
        Me.Label149.Name = "Label149"
        Me.Label149.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label149.Size = New System.Drawing.Size(36, 14)
        Me.Label149.TabIndex = 77
        Me.Label149.Text = "50""  H"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.BackColor = System.Drawing.Color.Transparent
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label150.Location = New System.Drawing.Point(178, 138)
        Me.Label150.Name = "Label150"
        Me.Label150.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label150.Size = New System.Drawing.Size(36, 14)
        Me.Label150.TabIndex = 76
        Me.Label150.Text = "58""  H"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.BackColor = System.Drawing.Color.Transparent
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label151.Location = New System.Drawing.Point(13, 138)
        Me.Label151.Name = "Label151"
        Me.Label151.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label151.Size = New System.Drawing.Size(36, 14)
        Me.Label151.TabIndex = 75
        Me.Label151.Text = "34""  H"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HardwireBase
        '
        Me.HardwireBase.BackColor = System.Drawing.Color.White
        Me.HardwireBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HardwireBase.Controls.Add(Me.Label152)
        Me.HardwireBase.Controls.Add(Me.Ex_HBaseFrame_3)
        Me.HardwireBase.Controls.Add(Me.Ex_HBaseFrame_4)
        Me.HardwireBase.Controls.Add(Me.Ex_HBaseFrame_0)
        Me.HardwireBase.Controls.Add(Me.Ex_HBaseFrame_1)
        Me.HardwireBase.Controls.Add(Me.Ex_HBaseFrame_2)
        Me.HardwireBase.Controls.Add(Me.Label153)
        Me.HardwireBase.Controls.Add(Me.Label154)
        Me.HardwireBase.Controls.Add(Me.Label155)
        Me.HardwireBase.Controls.Add(Me.Label156)
        Me.HardwireBase.Controls.Add(Me.Label157)
        Me.HardwireBase.Location = New System.Drawing.Point(4, 22)
        Me.HardwireBase.Name = "HardwireBase"
        Me.HardwireBase.Size = New System.Drawing.Size(284, 364)
        Me.HardwireBase.TabIndex = 2
        Me.HardwireBase.Text = "Hardwire-Chicago Base"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(34, 24)
        Me.Label152.Name = "Label152"
        Me.Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label152.Size = New System.Drawing.Size(220, 14)
        Me.Label152.TabIndex = 96
        Me.Label152.Text = "Hardwire-Chicago Base - Standard Beltway"
        '
        'Ex_HBaseFrame_3
        '
        Me.Ex_HBaseFrame_3.Image = My.Resources.Resources.Base58
        Me.Ex_HBaseFrame_3.Location = New System.Drawing.Point(178, 70)
        Me.Ex_HBaseFrame_3.Name = "Ex_HBaseFrame_3"
        Me.Ex_HBaseFrame_3.Size = New System.Drawing.Size(36, 62)
        Me.Ex_HBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_HBaseFrame_3.TabIndex = 95
        Me.Ex_HBaseFrame_3.TabStop = False
        Me.Ex_HBaseFrame_3.Tag = "3"
        '
        'Ex_HBaseFrame_4
        '
        Me.Ex_HBaseFrame_4.Image = My.Resources.Resources.Base66
        Me.Ex_HBaseFrame_4.Location = New System.Drawing.Point(233, 62)
        Me.Ex_HBaseFrame_4.Name = "Ex_HBaseFrame_4"
        Me.Ex_HBaseFrame_4.Size = New System.Drawing.Size(36, 70)
        Me.Ex_HBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_HBaseFrame_4.TabIndex = 94
        Me.Ex_HBaseFrame_4.TabStop = False
        Me.Ex_HBaseFrame_4.Tag = "4"
        '
        'Ex_HBaseFrame_0
        '
        Me.Ex_HBaseFrame_0.Image = My.Resources.Resources.Base34
        Me.Ex_HBaseFrame_0.Location = New System.Drawing.Point(13, 94)
        Me.Ex_HBaseFrame_0.Name = "Ex_HBaseFrame_0"
        Me.Ex_HBaseFrame_0.Size = New System.Drawing.Size(36, 38)
        Me.Ex_HBaseFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_HBaseFrame_0.TabIndex = 93
        Me.Ex_HBaseFrame_0.TabStop = False
        Me.Ex_HBaseFrame_0.Tag = "0"
        '
        'Ex_HBaseFrame_1
        '
        Me.Ex_HBaseFrame_1.Image = My.Resources.Resources.Base42
        Me.Ex_HBaseFrame_1.Location = New System.Drawing.Point(68, 86)
        Me.Ex_HBaseFrame_1.Name = "Ex_HBaseFrame_1"
        Me.Ex_HBaseFrame_1.Size = New System.Drawing.Size(36, 46)
        Me.Ex_HBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_HBaseFrame_1.TabIndex = 92
        Me.Ex_HBaseFrame_1.TabStop = False
        Me.Ex_HBaseFrame_1.Tag = "1"
        '
        'Ex_HBaseFrame_2
        '
        Me.Ex_HBaseFrame_2.Image = My.Resources.Resources.Base50
        Me.Ex_HBaseFrame_2.Location = New System.Drawing.Point(123, 78)
        Me.Ex_HBaseFrame_2.Name = "Ex_HBaseFrame_2"
        Me.Ex_HBaseFrame_2.Size = New System.Drawing.Size(36, 54)
        Me.Ex_HBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_HBaseFrame_2.TabIndex = 91
        Me.Ex_HBaseFrame_2.TabStop = False
        Me.Ex_HBaseFrame_2.Tag = "2"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label153.Location = New System.Drawing.Point(233, 138)
        Me.Label153.Name = "Label153"
        Me.Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label153.Size = New System.Drawing.Size(36, 14)
        Me.Label153.TabIndex = 90
        Me.Label153.Text = "66""  H"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label154.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label154.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label154.Location = New System.Drawing.Point(68, 138)
        Me.Label154.Name = "Label154"
        Me.Label154.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label154.Size = New System.Drawing.Size(36, 14)
        Me.Label154.TabIndex = 89
        Me.Label154.Text = "42""  H"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.BackColor = System.Drawing.Color.Transparent
        Me.Label155.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label155.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label155.Location = New System.Drawing.Point(123, 138)
        Me.Label155.Name = "Label155"
        Me.Label155.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label155.Size = New System.Drawing.Size(36, 14)
        Me.Label155.TabIndex = 88
        Me.Label155.Text = "50""  H"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(178, 138)
        Me.Label156.Name = "Label156"
        Me.Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label156.Size = New System.Drawing.Size(36, 14)
        Me.Label156.TabIndex = 87
        Me.Label156.Text = "58""  H"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label157.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label157.Location = New System.Drawing.Point(13, 138)
        Me.Label157.Name = "Label157"
        Me.Label157.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label157.Size = New System.Drawing.Size(36, 14)
        Me.Label157.TabIndex = 86
        Me.Label157.Text = "34""  H"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab_Page6
        '
        Me.Tab_Page6.Controls.Add(Me.TabPage13)
        Me.Tab_Page6.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page6.Name = "Tab_Page6"
        Me.Tab_Page6.Padding = New System.Drawing.Point(105, 3)
        Me.Tab_Page6.SelectedIndex = 0
        Me.Tab_Page6.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page6.TabIndex = 38
        Me.Tab_Page6.TabStop = False
        '
        'TabPage13
        '
        Me.TabPage13.AutoScroll = True
        Me.TabPage13.BackColor = System.Drawing.Color.White
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Label32)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_6)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_6)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_7)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_7)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_3)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_3)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_0)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_0)
        Me.TabPage13.Controls.Add(Me.Label165)
        Me.TabPage13.Controls.Add(Me.Label164)
        Me.TabPage13.Controls.Add(Me.Label163)
        Me.TabPage13.Controls.Add(Me.Label162)
        Me.TabPage13.Controls.Add(Me.Label161)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_5)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_5)
        Me.TabPage13.Controls.Add(Me.Label159)
        Me.TabPage13.Controls.Add(Me.Label158)
        Me.TabPage13.Controls.Add(Me.Label12)
        Me.TabPage13.Controls.Add(Me.Label11)
        Me.TabPage13.Controls.Add(Me.Label7)
        Me.TabPage13.Controls.Add(Me.Label6)
        Me.TabPage13.Controls.Add(Me.Label5)
        Me.TabPage13.Controls.Add(Me.Label4)
        Me.TabPage13.Controls.Add(Me.Label3)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_2)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_1)
        Me.TabPage13.Controls.Add(Me.lblStackNumber_4)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_2)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_1)
        Me.TabPage13.Controls.Add(Me.Ex_AddFrame_4)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(284, 364)
        Me.TabPage13.TabIndex = 0
        Me.TabPage13.Text = "Stacker Frames"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Silver
        Me.Label32.Location = New System.Drawing.Point(14, 268)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(255, 1)
        Me.Label32.TabIndex = 33
        '
        'lblStackNumber_6
        '
        Me.lblStackNumber_6.AutoSize = True
        Me.lblStackNumber_6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_6.Location = New System.Drawing.Point(84, 272)
        Me.lblStackNumber_6.Name = "lblStackNumber_6"
        Me.lblStackNumber_6.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_6.TabIndex = 32
        Me.lblStackNumber_6.Tag = "6"
        Me.lblStackNumber_6.Text = "0"
        '
        'Ex_AddFrame_6
        '
        Me.Ex_AddFrame_6.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_6.Image = My.Resources.Resources.StackGSC
        Me.Ex_AddFrame_6.Location = New System.Drawing.Point(72, 294)
        Me.Ex_AddFrame_6.Name = "Ex_AddFrame_6"
        Me.Ex_AddFrame_6.Size = New System.Drawing.Size(36, 12)
        Me.Ex_AddFrame_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_6.TabIndex = 31
        Me.Ex_AddFrame_6.TabStop = False
        Me.Ex_AddFrame_6.Tag = "6"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(8, 272)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 44)
        Me.Label20.TabIndex = 30
        Me.Label20.Text = "Top Screen - Chanel"
        '
        'lblStackNumber_7
        '
        Me.lblStackNumber_7.AutoSize = True
        Me.lblStackNumber_7.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_7.Location = New System.Drawing.Point(159, 272)
        Me.lblStackNumber_7.Name = "lblStackNumber_7"
        Me.lblStackNumber_7.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_7.TabIndex = 29
        Me.lblStackNumber_7.Tag = "7"
        Me.lblStackNumber_7.Text = "0"
        '
        'Ex_AddFrame_7
        '
        Me.Ex_AddFrame_7.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_7.Image = My.Resources.Resources.StackGSC16
        Me.Ex_AddFrame_7.Location = New System.Drawing.Point(147, 294)
        Me.Ex_AddFrame_7.Name = "Ex_AddFrame_7"
        Me.Ex_AddFrame_7.Size = New System.Drawing.Size(36, 28)
        Me.Ex_AddFrame_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_7.TabIndex = 28
        Me.Ex_AddFrame_7.TabStop = False
        Me.Ex_AddFrame_7.Tag = "7"
        '
        'lblStackNumber_3
        '
        Me.lblStackNumber_3.AutoSize = True
        Me.lblStackNumber_3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_3.Location = New System.Drawing.Point(84, 82)
        Me.lblStackNumber_3.Name = "lblStackNumber_3"
        Me.lblStackNumber_3.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_3.TabIndex = 27
        Me.lblStackNumber_3.Tag = "3"
        Me.lblStackNumber_3.Text = "0"
        '
        'Ex_AddFrame_3
        '
        Me.Ex_AddFrame_3.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_3.Image = My.Resources.Resources.Stack8
        Me.Ex_AddFrame_3.Location = New System.Drawing.Point(72, 102)
        Me.Ex_AddFrame_3.Name = "Ex_AddFrame_3"
        Me.Ex_AddFrame_3.Size = New System.Drawing.Size(36, 12)
        Me.Ex_AddFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_3.TabIndex = 26
        Me.Ex_AddFrame_3.TabStop = False
        Me.Ex_AddFrame_3.Tag = "3"
        '
        'lblStackNumber_0
        '
        Me.lblStackNumber_0.AutoSize = True
        Me.lblStackNumber_0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_0.Location = New System.Drawing.Point(84, 147)
        Me.lblStackNumber_0.Name = "lblStackNumber_0"
        Me.lblStackNumber_0.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_0.TabIndex = 25
        Me.lblStackNumber_0.Tag = "0"
        Me.lblStackNumber_0.Text = "0"
        '
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_0.Image = CType(resources.GetObject("Ex_AddFrame_0.Image"), System.Drawing.Image)
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(72, 166)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(36, 12)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_0.TabIndex = 24
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Location = New System.Drawing.Point(76, 43)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(29, 13)
        Me.Label165.TabIndex = 23
        Me.Label165.Text = "8"" H"
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Silver
        Me.Label164.Location = New System.Drawing.Point(14, 204)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(255, 1)
        Me.Label164.TabIndex = 22
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Silver
        Me.Label163.Location = New System.Drawing.Point(14, 140)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(255, 1)
        Me.Label163.TabIndex = 21
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Silver
        Me.Label162.Location = New System.Drawing.Point(14, 332)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(255, 1)
        Me.Label162.TabIndex = 20
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Silver
        Me.Label161.Location = New System.Drawing.Point(14, 34)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(260, 1)
        Me.Label161.TabIndex = 19
        '
        'lblStackNumber_5
        '
        Me.lblStackNumber_5.AutoSize = True
        Me.lblStackNumber_5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_5.Location = New System.Drawing.Point(84, 211)
        Me.lblStackNumber_5.Name = "lblStackNumber_5"
        Me.lblStackNumber_5.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_5.TabIndex = 18
        Me.lblStackNumber_5.Tag = "5"
        Me.lblStackNumber_5.Text = "0"
        '
        'Ex_AddFrame_5
        '
        Me.Ex_AddFrame_5.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_5.Image = My.Resources.Resources.StackGSB
        Me.Ex_AddFrame_5.Location = New System.Drawing.Point(72, 230)
        Me.Ex_AddFrame_5.Name = "Ex_AddFrame_5"
        Me.Ex_AddFrame_5.Size = New System.Drawing.Size(36, 12)
        Me.Ex_AddFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_AddFrame_5.TabIndex = 17
        Me.Ex_AddFrame_5.TabStop = False
        Me.Ex_AddFrame_5.Tag = "5"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.Silver
        Me.Label159.Location = New System.Drawing.Point(55, 34)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(1, 300)
        Me.Label159.TabIndex = 16
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(8, 211)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(49, 51)
        Me.Label158.TabIndex = 15
        Me.Label158.Text = "Top Screen - Brackets"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Location = New System.Drawing.Point(205, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(1, 300)
        Me.Label12.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(129, 34)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(1, 300)
        Me.Label11.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Location = New System.Drawing.Point(14, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(255, 1)
        Me.Label7.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 166)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 29)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Glass Stacker"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Stacker"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(223, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "24"" H"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(148, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "16"" H"
        '
        'lblStackNumber_2
        '
        Me.lblStackNumber_2.AutoSize = True
        Me.lblStackNumber_2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_2.Location = New System.Drawing.Point(234, 147)
        Me.lblStackNumber_2.Name = "lblStackNumber_2"
        Me.lblStackNumber_2.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_2.TabIndex = 5
        Me.lblStackNumber_2.Tag = "2"
        Me.lblStackNumber_2.Text = "0"
        '
        'lblStackNumber_1
        '
        Me.lblStackNumber_1.AutoSize = True
        Me.lblStackNumber_1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_1.Location = New System.Drawing.Point(159, 147)
        Me.lblStackNumber_1.Name = "lblStackNumber_1"
        Me.lblStackNumber_1.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_1.TabIndex = 4
        Me.lblStackNumber_1.Tag = "1"
        Me.lblStackNumber_1.Text = "0"
        '
        'lblStackNumber_4
        '
        Me.lblStackNumber_4.AutoSize = True
        Me.lblStackNumber_4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_4.Location = New System.Drawing.Point(159, 82)
        Me.lblStackNumber_4.Name = "lblStackNumber_4"
        Me.lblStackNumber_4.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_4.TabIndex = 3
        Me.lblStackNumber_4.Tag = "4"
        Me.lblStackNumber_4.Text = "0"
        '
        'Ex_AddFrame_2
        '
        Me.Ex_AddFrame_2.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_2.Image = My.Resources.Resources.StackG24
        Me.Ex_AddFrame_2.Location = New System.Drawing.Point(222, 166)
        Me.Ex_AddFrame_2.Name = "Ex_AddFrame_2"
        Me.Ex_AddFrame_2.Size = New System.Drawing.Size(36, 36)
        Me.Ex_AddFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_2.TabIndex = 2
        Me.Ex_AddFrame_2.TabStop = False
        Me.Ex_AddFrame_2.Tag = "2"
        '
        'Ex_AddFrame_1
        '
        Me.Ex_AddFrame_1.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_1.Image = My.Resources.Resources.StackG16
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(147, 166)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(36, 28)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_1.TabIndex = 1
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "1"
        '
        'Ex_AddFrame_4
        '
        Me.Ex_AddFrame_4.BackColor = System.Drawing.Color.White
        Me.Ex_AddFrame_4.Image = My.Resources.Resources.Stack16
        Me.Ex_AddFrame_4.Location = New System.Drawing.Point(147, 102)
        Me.Ex_AddFrame_4.Name = "Ex_AddFrame_4"
        Me.Ex_AddFrame_4.Size = New System.Drawing.Size(36, 28)
        Me.Ex_AddFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_4.TabIndex = 0
        Me.Ex_AddFrame_4.TabStop = False
        Me.Ex_AddFrame_4.Tag = "4"
        '
        'Tab_Page0
        '
        Me.Tab_Page0.Controls.Add(Me.TabPage19)
        Me.Tab_Page0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page0.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(108, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page0.TabIndex = 41
        Me.Tab_Page0.TabStop = False
        '
        'TabPage19
        '
        Me.TabPage19.AutoScrollMargin = New System.Drawing.Size(18, 0)
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Ex_Wood_4)
        Me.TabPage19.Controls.Add(Me.Ex_Wood_1)
        Me.TabPage19.Controls.Add(Me.Ex_Wood_0)
        Me.TabPage19.Controls.Add(Me.Ex_Wood_2)
        Me.TabPage19.Controls.Add(Me.Ex_Wood_3)
        Me.TabPage19.Location = New System.Drawing.Point(4, 22)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(284, 364)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Laminate Tiles"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage5)
        Me.Tab_Page2.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(111, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page2.TabIndex = 34
        Me.Tab_Page2.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.Ex_Slat_0)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(284, 364)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Slatwall Tiles"
        '
        'Tab_Page4
        '
        Me.Tab_Page4.Controls.Add(Me.TabPage2)
        Me.Tab_Page4.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page4.Name = "Tab_Page4"
        Me.Tab_Page4.Padding = New System.Drawing.Point(80, 3)
        Me.Tab_Page4.SelectedIndex = 0
        Me.Tab_Page4.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page4.TabIndex = 229
        Me.Tab_Page4.TabStop = False
        Me.Tab_Page4.Tag = "4"
        '
        'TabPage2
        '
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Ex_Power0)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(284, 364)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Beltway Power Data Tiles"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage24)
        Me.Tab_Page8.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(117, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page8.TabIndex = 47
        Me.Tab_Page8.TabStop = False
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage24
        '
        Me.TabPage24.BackColor = System.Drawing.Color.White
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Ex_Steel4)
        Me.TabPage24.Controls.Add(Me.Ex_Steel2)
        Me.TabPage24.Controls.Add(Me.Ex_Steel3)
        Me.TabPage24.Controls.Add(Me.Ex_Steel1)
        Me.TabPage24.Controls.Add(Me.Ex_Steel0)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(284, 364)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "Steel Tiles"
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage9)
        Me.Tab_Page7.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(98, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page7.TabIndex = 36
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage9
        '
        Me.TabPage9.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Ex_WoodSet_5)
        Me.TabPage9.Controls.Add(Me.Ex_WoodSet_7)
        Me.TabPage9.Controls.Add(Me.Ex_WoodSet_6)
        Me.TabPage9.Controls.Add(Me.Ex_WoodSet_8)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(284, 364)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Laminate Tile Sets"
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.TabPage3)
        Me.Tab_Page1.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(90, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page1.TabIndex = 33
        Me.Tab_Page1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.AutoScrollMargin = New System.Drawing.Size(18, 0)
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_8)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_7)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_6)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_5)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_4)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_3)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_2)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_1)
        Me.TabPage3.Controls.Add(Me.Ex_Fabric_0)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(284, 364)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Fabric Tackable Tiles"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage7)
        Me.Tab_Page3.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(100, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page3.TabIndex = 35
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.Ex_Markboard_2)
        Me.TabPage7.Controls.Add(Me.Ex_Markboard_1)
        Me.TabPage7.Controls.Add(Me.Ex_Markboard_0)
        Me.TabPage7.Controls.Add(Me.Ex_Markboard_4)
        Me.TabPage7.Controls.Add(Me.Ex_Markboard_3)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(284, 364)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Markerboard Tiles"
        '
        'mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(144, 120)
        '
        'mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(143, 22)
        Me.mnuTileColor.Text = "Tile Color"
        '
        'mnuTileToDefault
        '
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(199, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        '
        'mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(199, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(196, 6)
        '
        'mnuEditColor
        '
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(199, 22)
        Me.mnuEditColor.Text = "Edit Color"
        '
        'mnuCatalogView_Tile
        '
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(143, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        'mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(143, 22)
        Me.mnuInsertTile.Text = "Insert Tile"
        Me.mnuInsertTile.Visible = False
        '
        'mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(143, 22)
        Me.mnuDeleteTile.Text = "Delete Tile"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(140, 6)
        '
        'mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(143, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        'btNew
        '
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        '
        'ToolTip
        '
        Me.ToolTip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'MnuToolBar
        '
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btCatalogView, Me.btGraphic, Me.ToolStripSeparator15, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1001, 25)
        Me.MnuToolBar.TabIndex = 97
        '
        'btOpen
        '
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        '
        'btSave
        '
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'btPrint
        '
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        '
        'btPrintPreview
        '
        Me.btPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintPreview.Image = CType(resources.GetObject("btPrintPreview.Image"), System.Drawing.Image)
        Me.btPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintPreview.Name = "btPrintPreview"
        Me.btPrintPreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintPreview.Tag = "Preview"
        Me.btPrintPreview.ToolTipText = "Preview Panel Type"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btPN
        '
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        '
        'btCatalogView
        '
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        '
        'btGraphic
        '
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'btOnTop
        '
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        '
        'btStatus
        '
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        '
        'btToolTip
        '
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.ToolTipText = "Tool Tips"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'btHelp
        '
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        '
        'btExit
        '
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(176, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuProperties
        '
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(223, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'mnuMatch
        '
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.Size = New System.Drawing.Size(223, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(220, 6)
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.Size = New System.Drawing.Size(223, 22)
        Me.mnuClearAll.Text = "Clear All Tiles"
        '
        'mnuRemoveAll
        '
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.Size = New System.Drawing.Size(223, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        '
        'mnuRemoveTop
        '
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.Size = New System.Drawing.Size(223, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        '
        'mnuPanelOptions
        '
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.Size = New System.Drawing.Size(223, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        Me.mnuPanelOptions.Visible = False
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(220, 6)
        '
        'mnuSIFTag5Color
        '
        Me.mnuSIFTag5Color.Name = "mnuSIFTag5Color"
        Me.mnuSIFTag5Color.Size = New System.Drawing.Size(235, 22)
        Me.mnuSIFTag5Color.Text = "SIF Tag5= Color"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor, Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 508)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(879, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 98
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(655, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    End Sub

End Class
