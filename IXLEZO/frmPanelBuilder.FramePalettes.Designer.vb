Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim componentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame2)
        Me.TabPage_FillerFrame.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_FillerFrame.Name = "TabPage_FillerFrame"
        Me.TabPage_FillerFrame.Size = New System.Drawing.Size(284, 364)
        Me.TabPage_FillerFrame.TabIndex = 1
        Me.TabPage_FillerFrame.Text = "Filler Panel "
        Me.TabPage_FillerFrame.UseVisualStyleBackColor = True
        '
        'Ex_FBaseFrame8
        '
        Me.Ex_FBaseFrame8.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame8.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame8.Location = New System.Drawing.Point(233, 195)
        Me.Ex_FBaseFrame8.Name = "Ex_FBaseFrame8"
        Me.Ex_FBaseFrame8.Size = New System.Drawing.Size(36, 85)
        Me.Ex_FBaseFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame8.TabIndex = 96
        Me.Ex_FBaseFrame8.TabStop = False
        Me.Ex_FBaseFrame8.Tag = "8"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(233, 290)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(36, 14)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "85""  H"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(178, 290)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(36, 14)
        Me.Label19.TabIndex = 90
        Me.Label19.Text = "79""  H"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(68, 290)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(36, 14)
        Me.Label22.TabIndex = 88
        Me.Label22.Text = "67""  H"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(123, 290)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(36, 14)
        Me.Label23.TabIndex = 87
        Me.Label23.Text = "73""  H"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(90, 22)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(103, 14)
        Me.Label24.TabIndex = 86
        Me.Label24.Text = "System Filler Panels"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(233, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(36, 14)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "61""  H"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(68, 127)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(36, 14)
        Me.Label26.TabIndex = 79
        Me.Label26.Text = "43""  H"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(123, 127)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(36, 14)
        Me.Label27.TabIndex = 78
        Me.Label27.Text = "49""  H"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(178, 127)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(36, 14)
        Me.Label28.TabIndex = 77
        Me.Label28.Text = "55""  H"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(13, 127)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(36, 14)
        Me.Label29.TabIndex = 76
        Me.Label29.Text = "37""  H"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_FBaseFrame6
        '
        Me.Ex_FBaseFrame6.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame6.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame6.Location = New System.Drawing.Point(123, 207)
        Me.Ex_FBaseFrame6.Name = "Ex_FBaseFrame6"
        Me.Ex_FBaseFrame6.Size = New System.Drawing.Size(36, 73)
        Me.Ex_FBaseFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame6.TabIndex = 94
        Me.Ex_FBaseFrame6.TabStop = False
        Me.Ex_FBaseFrame6.Tag = "6"
        '
        'Ex_FBaseFrame7
        '
        Me.Ex_FBaseFrame7.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame7.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame7.Location = New System.Drawing.Point(178, 201)
        Me.Ex_FBaseFrame7.Name = "Ex_FBaseFrame7"
        Me.Ex_FBaseFrame7.Size = New System.Drawing.Size(36, 79)
        Me.Ex_FBaseFrame7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame7.TabIndex = 93
        Me.Ex_FBaseFrame7.TabStop = False
        Me.Ex_FBaseFrame7.Tag = "7"
        '
        'Ex_FBaseFrame5
        '
        Me.Ex_FBaseFrame5.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame5.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame5.Location = New System.Drawing.Point(68, 213)
        Me.Ex_FBaseFrame5.Name = "Ex_FBaseFrame5"
        Me.Ex_FBaseFrame5.Size = New System.Drawing.Size(36, 67)
        Me.Ex_FBaseFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame5.TabIndex = 91
        Me.Ex_FBaseFrame5.TabStop = False
        Me.Ex_FBaseFrame5.Tag = "5"
        '
        'Ex_FBaseFrame3
        '
        Me.Ex_FBaseFrame3.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame3.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame3.Location = New System.Drawing.Point(178, 65)
        Me.Ex_FBaseFrame3.Name = "Ex_FBaseFrame3"
        Me.Ex_FBaseFrame3.Size = New System.Drawing.Size(36, 55)
        Me.Ex_FBaseFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame3.TabIndex = 85
        Me.Ex_FBaseFrame3.TabStop = False
        Me.Ex_FBaseFrame3.Tag = "3"
        '
        'Ex_FBaseFrame4
        '
        Me.Ex_FBaseFrame4.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame4.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame4.Location = New System.Drawing.Point(233, 59)
        Me.Ex_FBaseFrame4.Name = "Ex_FBaseFrame4"
        Me.Ex_FBaseFrame4.Size = New System.Drawing.Size(36, 61)
        Me.Ex_FBaseFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame4.TabIndex = 84
        Me.Ex_FBaseFrame4.TabStop = False
        Me.Ex_FBaseFrame4.Tag = "4"
        '
        'Ex_FBaseFrame0
        '
        Me.Ex_FBaseFrame0.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame0.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame0.Location = New System.Drawing.Point(13, 83)
        Me.Ex_FBaseFrame0.Name = "Ex_FBaseFrame0"
        Me.Ex_FBaseFrame0.Size = New System.Drawing.Size(36, 37)
        Me.Ex_FBaseFrame0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame0.TabIndex = 83
        Me.Ex_FBaseFrame0.TabStop = False
        Me.Ex_FBaseFrame0.Tag = "0"
        '
        'Ex_FBaseFrame1
        '
        Me.Ex_FBaseFrame1.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame1.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame1.Location = New System.Drawing.Point(68, 77)
        Me.Ex_FBaseFrame1.Name = "Ex_FBaseFrame1"
        Me.Ex_FBaseFrame1.Size = New System.Drawing.Size(36, 43)
        Me.Ex_FBaseFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame1.TabIndex = 82
        Me.Ex_FBaseFrame1.TabStop = False
        Me.Ex_FBaseFrame1.Tag = "1"
        '
        'Ex_FBaseFrame2
        '
        Me.Ex_FBaseFrame2.Image = CType(componentResourceManager.GetObject("Ex_FBaseFrame2.Image"), System.Drawing.Image)
        Me.Ex_FBaseFrame2.Location = New System.Drawing.Point(123, 71)
        Me.Ex_FBaseFrame2.Name = "Ex_FBaseFrame2"
        Me.Ex_FBaseFrame2.Size = New System.Drawing.Size(36, 49)
        Me.Ex_FBaseFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FBaseFrame2.TabIndex = 81
        Me.Ex_FBaseFrame2.TabStop = False
        Me.Ex_FBaseFrame2.Tag = "2"
        '
        'TabPage_RawFrame
        '
        Me.TabPage_RawFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame8)
        Me.TabPage_RawFrame.Controls.Add(Me.Label7)
        Me.TabPage_RawFrame.Controls.Add(Me.Label11)
        Me.TabPage_RawFrame.Controls.Add(Me.Label12)
        Me.TabPage_RawFrame.Controls.Add(Me.Label21)
        Me.TabPage_RawFrame.Controls.Add(Me.Label31)
        Me.TabPage_RawFrame.Controls.Add(Me.Label32)
        Me.TabPage_RawFrame.Controls.Add(Me.Label33)
        Me.TabPage_RawFrame.Controls.Add(Me.Label39)
        Me.TabPage_RawFrame.Controls.Add(Me.Label40)
        Me.TabPage_RawFrame.Controls.Add(Me.Label45)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame6)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame7)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame5)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame3)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame4)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame0)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame1)
        Me.TabPage_RawFrame.Controls.Add(Me.Ex_RawFrame2)
        Me.TabPage_RawFrame.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_RawFrame.Name = "TabPage_RawFrame"
        Me.TabPage_RawFrame.Size = New System.Drawing.Size(284, 364)
        Me.TabPage_RawFrame.TabIndex = 3
        Me.TabPage_RawFrame.Text = "Raw Frames"
        Me.TabPage_RawFrame.UseVisualStyleBackColor = True
        '
        'Ex_RawFrame8
        '
        Me.Ex_RawFrame8.Image = CType(componentResourceManager.GetObject("Ex_RawFrame8.Image"), System.Drawing.Image)
        Me.Ex_RawFrame8.Location = New System.Drawing.Point(233, 195)
        Me.Ex_RawFrame8.Name = "Ex_RawFrame8"
        Me.Ex_RawFrame8.Size = New System.Drawing.Size(36, 85)
        Me.Ex_RawFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame8.TabIndex = 104
        Me.Ex_RawFrame8.TabStop = False
        Me.Ex_RawFrame8.Tag = "8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(233, 290)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(36, 14)
        Me.Label7.TabIndex = 103
        Me.Label7.Text = "85""  H"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(178, 290)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(36, 14)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "79""  H"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(68, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(36, 14)
        Me.Label12.TabIndex = 98
        Me.Label12.Text = "67""  H"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(123, 290)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(36, 14)
        Me.Label21.TabIndex = 97
        Me.Label21.Text = "73""  H"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(233, 127)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(36, 14)
        Me.Label31.TabIndex = 91
        Me.Label31.Text = "61""  H"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(68, 127)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(36, 14)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "43""  H"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(123, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(36, 14)
        Me.Label33.TabIndex = 89
        Me.Label33.Text = "49""  H"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(178, 127)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(36, 14)
        Me.Label39.TabIndex = 88
        Me.Label39.Text = "55""  H"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(13, 127)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(36, 14)
        Me.Label40.TabIndex = 87
        Me.Label40.Text = "37""  H"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(90, 22)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(102, 14)
        Me.Label45.TabIndex = 86
        Me.Label45.Text = "Raw System Frame"
        '
        'Ex_RawFrame6
        '
        Me.Ex_RawFrame6.Image = CType(componentResourceManager.GetObject("Ex_RawFrame6.Image"), System.Drawing.Image)
        Me.Ex_RawFrame6.Location = New System.Drawing.Point(123, 207)
        Me.Ex_RawFrame6.Name = "Ex_RawFrame6"
        Me.Ex_RawFrame6.Size = New System.Drawing.Size(36, 73)
        Me.Ex_RawFrame6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame6.TabIndex = 102
        Me.Ex_RawFrame6.TabStop = False
        Me.Ex_RawFrame6.Tag = "6"
        '
        'Ex_RawFrame7
        '
        Me.Ex_RawFrame7.Image = CType(componentResourceManager.GetObject("Ex_RawFrame7.Image"), System.Drawing.Image)
        Me.Ex_RawFrame7.Location = New System.Drawing.Point(178, 201)
        Me.Ex_RawFrame7.Name = "Ex_RawFrame7"
        Me.Ex_RawFrame7.Size = New System.Drawing.Size(36, 79)
        Me.Ex_RawFrame7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame7.TabIndex = 101
        Me.Ex_RawFrame7.TabStop = False
        Me.Ex_RawFrame7.Tag = "7"
        '
        'Ex_RawFrame5
        '
        Me.Ex_RawFrame5.Image = CType(componentResourceManager.GetObject("Ex_RawFrame5.Image"), System.Drawing.Image)
        Me.Ex_RawFrame5.Location = New System.Drawing.Point(68, 213)
        Me.Ex_RawFrame5.Name = "Ex_RawFrame5"
        Me.Ex_RawFrame5.Size = New System.Drawing.Size(36, 67)
        Me.Ex_RawFrame5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame5.TabIndex = 100
        Me.Ex_RawFrame5.TabStop = False
        Me.Ex_RawFrame5.Tag = "5"
        '
        'Ex_RawFrame3
        '
        Me.Ex_RawFrame3.Image = CType(componentResourceManager.GetObject("Ex_RawFrame3.Image"), System.Drawing.Image)
        Me.Ex_RawFrame3.Location = New System.Drawing.Point(178, 65)
        Me.Ex_RawFrame3.Name = "Ex_RawFrame3"
        Me.Ex_RawFrame3.Size = New System.Drawing.Size(36, 55)
        Me.Ex_RawFrame3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame3.TabIndex = 96
        Me.Ex_RawFrame3.TabStop = False
        Me.Ex_RawFrame3.Tag = "3"
        '
        'Ex_RawFrame4
        '
        Me.Ex_RawFrame4.Image = CType(componentResourceManager.GetObject("Ex_RawFrame4.Image"), System.Drawing.Image)
        Me.Ex_RawFrame4.Location = New System.Drawing.Point(233, 59)
        Me.Ex_RawFrame4.Name = "Ex_RawFrame4"
        Me.Ex_RawFrame4.Size = New System.Drawing.Size(36, 61)
        Me.Ex_RawFrame4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame4.TabIndex = 95
        Me.Ex_RawFrame4.TabStop = False
        Me.Ex_RawFrame4.Tag = "4"
        '
        'Ex_RawFrame0
        '
        Me.Ex_RawFrame0.Image = CType(componentResourceManager.GetObject("Ex_RawFrame0.Image"), System.Drawing.Image)
        Me.Ex_RawFrame0.Location = New System.Drawing.Point(13, 83)
        Me.Ex_RawFrame0.Name = "Ex_RawFrame0"
        Me.Ex_RawFrame0.Size = New System.Drawing.Size(36, 37)
        Me.Ex_RawFrame0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame0.TabIndex = 94
        Me.Ex_RawFrame0.TabStop = False
        Me.Ex_RawFrame0.Tag = "0"
        '
        'Ex_RawFrame1
        '
        Me.Ex_RawFrame1.Image = CType(componentResourceManager.GetObject("Ex_RawFrame1.Image"), System.Drawing.Image)
        Me.Ex_RawFrame1.Location = New System.Drawing.Point(68, 77)
        Me.Ex_RawFrame1.Name = "Ex_RawFrame1"
        Me.Ex_RawFrame1.Size = New System.Drawing.Size(36, 43)
        Me.Ex_RawFrame1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame1.TabIndex = 93
        Me.Ex_RawFrame1.TabStop = False
        Me.Ex_RawFrame1.Tag = "1"
        '
        'Ex_RawFrame2
        '
        Me.Ex_RawFrame2.Image = CType(componentResourceManager.GetObject("Ex_RawFrame2.Image"), System.Drawing.Image)
        Me.Ex_RawFrame2.Location = New System.Drawing.Point(123, 71)
        Me.Ex_RawFrame2.Name = "Ex_RawFrame2"
        Me.Ex_RawFrame2.Size = New System.Drawing.Size(36, 49)
        Me.Ex_RawFrame2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_RawFrame2.TabIndex = 92
        Me.Ex_RawFrame2.TabStop = False
        Me.Ex_RawFrame2.Tag = "2"
        '
        'TabPage_FullheightFrame
        '
        Me.TabPage_FullheightFrame.BackColor = System.Drawing.Color.White
        Me.TabPage_FullheightFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_FullheightFrame.Controls.Add(Me.Ex_FHSFrame8)
        Me.TabPage_FullheightFrame.Controls.Add(Me.Label37)
        Me.TabPage_FullheightFrame.Controls.Add(Me.Label152)
        Me.TabPage_FullheightFrame.Controls.Add(Me.Label153)
        Me.TabPage_FullheightFrame.Controls.Add(Me.Label156)
        Me.TabPage_FullheightFrame.Controls.Add(Me.Ex_FHFFrame8)
        Me.TabPage_FullheightFrame.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_FullheightFrame.Name = "TabPage_FullheightFrame"
        Me.TabPage_FullheightFrame.Size = New System.Drawing.Size(284, 364)
        Me.TabPage_FullheightFrame.TabIndex = 2
        Me.TabPage_FullheightFrame.Text = "Full-Height Frame "
        '
        'Ex_FHSFrame8
        '
        Me.Ex_FHSFrame8.Image = CType(componentResourceManager.GetObject("Ex_FHSFrame8.Image"), System.Drawing.Image)
        Me.Ex_FHSFrame8.Location = New System.Drawing.Point(122, 42)
        Me.Ex_FHSFrame8.Name = "Ex_FHSFrame8"
        Me.Ex_FHSFrame8.Size = New System.Drawing.Size(36, 85)
        Me.Ex_FHSFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FHSFrame8.TabIndex = 98
        Me.Ex_FHSFrame8.TabStop = False
        Me.Ex_FHSFrame8.Tag = "85"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(79, 195)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(121, 14)
        Me.Label37.TabIndex = 97
        Me.Label37.Text = "Fulll-Height filler Frames"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.BackColor = System.Drawing.Color.Transparent
        Me.Label152.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Black
        Me.Label152.Location = New System.Drawing.Point(74, 14)
        Me.Label152.Name = "Label152"
        Me.Label152.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label152.Size = New System.Drawing.Size(134, 14)
        Me.Label152.TabIndex = 96
        Me.Label152.Text = "Fulll-Height Sysem Frames"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label153.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label153.Location = New System.Drawing.Point(122, 310)
        Me.Label153.Name = "Label153"
        Me.Label153.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label153.Size = New System.Drawing.Size(36, 14)
        Me.Label153.TabIndex = 90
        Me.Label153.Text = "85""  H"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label156.Location = New System.Drawing.Point(122, 130)
        Me.Label156.Name = "Label156"
        Me.Label156.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label156.Size = New System.Drawing.Size(36, 14)
        Me.Label156.TabIndex = 87
        Me.Label156.Text = "85""  H"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_FHFFrame8
        '
        Me.Ex_FHFFrame8.Image = CType(componentResourceManager.GetObject("Ex_FHFFrame8.Image"), System.Drawing.Image)
        Me.Ex_FHFFrame8.Location = New System.Drawing.Point(122, 222)
        Me.Ex_FHFFrame8.Name = "Ex_FHFFrame8"
        Me.Ex_FHFFrame8.Size = New System.Drawing.Size(36, 85)
        Me.Ex_FHFFrame8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FHFFrame8.TabIndex = 94
        Me.Ex_FHFFrame8.TabStop = False
        Me.Ex_FHFFrame8.Tag = "85"
        '
        'Tab_Page10
        '
        Me.Tab_Page10.Controls.Add(Me.TabPage14)
        Me.Tab_Page10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page10.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page10.Name = "Tab_Page10"
        Me.Tab_Page10.Padding = New System.Drawing.Point(109, 3)
        Me.Tab_Page10.SelectedIndex = 0
        Me.Tab_Page10.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page10.TabIndex = 252
        Me.Tab_Page10.Tag = "10"
        '
        'TabPage14
        '
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_Window36)
        Me.TabPage14.Controls.Add(Me.Ex_Window30)
        Me.TabPage14.Controls.Add(Me.Ex_Window24)
        Me.TabPage14.Controls.Add(Me.Ex_Window18)
        Me.TabPage14.Controls.Add(Me.Ex_Window12)
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(284, 363)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "Window Tiles"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Tab_Page1
        '
        Me.Tab_Page1.Controls.Add(Me.TabPage8)
        Me.Tab_Page1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page1.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page1.Name = "Tab_Page1"
        Me.Tab_Page1.Padding = New System.Drawing.Point(108, 3)
        Me.Tab_Page1.SelectedIndex = 0
        Me.Tab_Page1.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page1.TabIndex = 250
        Me.Tab_Page1.Tag = "1"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.Ex_Tackable36)
        Me.TabPage8.Controls.Add(Me.Ex_Tackable30)
        Me.TabPage8.Controls.Add(Me.Ex_Tackable24)
        Me.TabPage8.Controls.Add(Me.Ex_Tackable18)
        Me.TabPage8.Controls.Add(Me.Ex_Tackable12)
        Me.TabPage8.Controls.Add(Me.Ex_Tackable6)
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(284, 363)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Tackable Tiles"
        Me.TabPage8.ToolTipText = "Tackable Tiles"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage19)
        Me.Tab_Page12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page12.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(98, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page12.TabIndex = 262
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage19
        '
        Me.TabPage19.AutoScroll = True
        Me.TabPage19.BackColor = System.Drawing.Color.White
        Me.TabPage19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage19.Controls.Add(Me.Ex_Special36)
        Me.TabPage19.Controls.Add(Me.Ex_Special30)
        Me.TabPage19.Controls.Add(Me.Ex_Special24)
        Me.TabPage19.Controls.Add(Me.Ex_Special18)
        Me.TabPage19.Controls.Add(Me.Ex_Special12)
        Me.TabPage19.Controls.Add(Me.Ex_Special6)
        Me.TabPage19.Location = New System.Drawing.Point(4, 23)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(284, 363)
        Me.TabPage19.TabIndex = 0
        Me.TabPage19.Text = "Painted MDF Tiles"
        '
        'Ex_Veneer36
        '
        Me.Ex_Veneer36.ACADColor = "999"
        Me.Ex_Veneer36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer36.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer36.Caption = "36'' H"
        Me.Ex_Veneer36.Complete = False
        Me.Ex_Veneer36.Index = CType(0, Short)
        Me.Ex_Veneer36.Level = CType(0, Short)
        Me.Ex_Veneer36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Veneer36.Name = "Ex_Veneer36"
        Me.Ex_Veneer36.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer36.PartNumber = Nothing
        Me.Ex_Veneer36.Picture = CType(componentResourceManager.GetObject("Ex_Veneer36.Picture"), System.Drawing.Image)
        Me.Ex_Veneer36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer36.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer36.Placed = False
        Me.Ex_Veneer36.PlacedLeft = 0
        Me.Ex_Veneer36.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer36.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer36.PlacedTop = 0
        Me.Ex_Veneer36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Veneer36.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer36.TabIndex = 11
        Me.Ex_Veneer36.Tag = "36"
        Me.Ex_Veneer36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Veneer36.TileBottom = 0
        Me.Ex_Veneer36.tLoadBar = False
        Me.Ex_Veneer36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Veneer30
        '
        Me.Ex_Veneer30.ACADColor = "999"
        Me.Ex_Veneer30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer30.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer30.Caption = "30'' H"
        Me.Ex_Veneer30.Complete = False
        Me.Ex_Veneer30.Index = CType(0, Short)
        Me.Ex_Veneer30.Level = CType(0, Short)
        Me.Ex_Veneer30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Veneer30.Name = "Ex_Veneer30"
        Me.Ex_Veneer30.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer30.PartNumber = Nothing
        Me.Ex_Veneer30.Picture = CType(componentResourceManager.GetObject("Ex_Veneer30.Picture"), System.Drawing.Image)
        Me.Ex_Veneer30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer30.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer30.Placed = False
        Me.Ex_Veneer30.PlacedLeft = 0
        Me.Ex_Veneer30.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer30.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer30.PlacedTop = 0
        Me.Ex_Veneer30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Veneer30.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer30.TabIndex = 10
        Me.Ex_Veneer30.Tag = "30"
        Me.Ex_Veneer30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Veneer30.TileBottom = 0
        Me.Ex_Veneer30.tLoadBar = False
        Me.Ex_Veneer30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Veneer24
        '
        Me.Ex_Veneer24.ACADColor = "999"
        Me.Ex_Veneer24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer24.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer24.Caption = "24'' H"
        Me.Ex_Veneer24.Complete = False
        Me.Ex_Veneer24.Index = CType(0, Short)
        Me.Ex_Veneer24.Level = CType(0, Short)
        Me.Ex_Veneer24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Veneer24.Name = "Ex_Veneer24"
        Me.Ex_Veneer24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer24.PartNumber = Nothing
        Me.Ex_Veneer24.Picture = CType(componentResourceManager.GetObject("Ex_Veneer24.Picture"), System.Drawing.Image)
        Me.Ex_Veneer24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer24.Placed = False
        Me.Ex_Veneer24.PlacedLeft = 0
        Me.Ex_Veneer24.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer24.PlacedTop = 0
        Me.Ex_Veneer24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Veneer24.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer24.TabIndex = 9
        Me.Ex_Veneer24.Tag = "24"
        Me.Ex_Veneer24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Veneer24.TileBottom = 0
        Me.Ex_Veneer24.tLoadBar = False
        Me.Ex_Veneer24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Veneer18
        '
        Me.Ex_Veneer18.ACADColor = "999"
        Me.Ex_Veneer18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer18.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer18.Caption = "18'' H"
        Me.Ex_Veneer18.Complete = False
        Me.Ex_Veneer18.Index = CType(0, Short)
        Me.Ex_Veneer18.Level = CType(0, Short)
        Me.Ex_Veneer18.Location = New System.Drawing.Point(21, 158)
        Me.Ex_Veneer18.Name = "Ex_Veneer18"
        Me.Ex_Veneer18.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer18.PartNumber = Nothing
        Me.Ex_Veneer18.Picture = CType(componentResourceManager.GetObject("Ex_Veneer18.Picture"), System.Drawing.Image)
        Me.Ex_Veneer18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer18.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer18.Placed = False
        Me.Ex_Veneer18.PlacedLeft = 0
        Me.Ex_Veneer18.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer18.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer18.PlacedTop = 0
        Me.Ex_Veneer18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Veneer18.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer18.TabIndex = 8
        Me.Ex_Veneer18.Tag = "18"
        Me.Ex_Veneer18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Veneer18.TileBottom = 0
        Me.Ex_Veneer18.tLoadBar = False
        Me.Ex_Veneer18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Veneer12
        '
        Me.Ex_Veneer12.ACADColor = "999"
        Me.Ex_Veneer12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer12.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer12.Caption = "12'' H"
        Me.Ex_Veneer12.Complete = False
        Me.Ex_Veneer12.Index = CType(0, Short)
        Me.Ex_Veneer12.Level = CType(0, Short)
        Me.Ex_Veneer12.Location = New System.Drawing.Point(21, 86)
        Me.Ex_Veneer12.Name = "Ex_Veneer12"
        Me.Ex_Veneer12.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer12.PartNumber = Nothing
        Me.Ex_Veneer12.Picture = CType(componentResourceManager.GetObject("Ex_Veneer12.Picture"), System.Drawing.Image)
        Me.Ex_Veneer12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer12.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer12.Placed = False
        Me.Ex_Veneer12.PlacedLeft = 0
        Me.Ex_Veneer12.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer12.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer12.PlacedTop = 0
        Me.Ex_Veneer12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Veneer12.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer12.TabIndex = 7
        Me.Ex_Veneer12.Tag = "12"
        Me.Ex_Veneer12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Veneer12.TileBottom = 0
        Me.Ex_Veneer12.tLoadBar = False
        Me.Ex_Veneer12.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Veneer6
        '
        Me.Ex_Veneer6.ACADColor = "999"
        Me.Ex_Veneer6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer6.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Veneer6.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Veneer6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Veneer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Veneer6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Veneer6.Caption = "06'' H"
        Me.Ex_Veneer6.Complete = False
        Me.Ex_Veneer6.Index = CType(0, Short)
        Me.Ex_Veneer6.Level = CType(0, Short)
        Me.Ex_Veneer6.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Veneer6.Name = "Ex_Veneer6"
        Me.Ex_Veneer6.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer6.PartNumber = Nothing
        Me.Ex_Veneer6.Picture = CType(componentResourceManager.GetObject("Ex_Veneer6.Picture"), System.Drawing.Image)
        Me.Ex_Veneer6.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Veneer6.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Veneer6.Placed = False
        Me.Ex_Veneer6.PlacedLeft = 0
        Me.Ex_Veneer6.PlacedLevel = CType(0, Short)
        Me.Ex_Veneer6.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Veneer6.PlacedTop = 0
        Me.Ex_Veneer6.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Veneer6.StackOnLevel = CType(0, Short)
        Me.Ex_Veneer6.TabIndex = 6
        Me.Ex_Veneer6.Tag = "6"
        Me.Ex_Veneer6.tHeight = BRASADEX.TileHeights.TH_6
        Me.Ex_Veneer6.TileBottom = 0
        Me.Ex_Veneer6.tLoadBar = False
        Me.Ex_Veneer6.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Passage36
        '
        Me.Ex_Passage36.ACADColor = "999"
        Me.Ex_Passage36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage36.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Passage36.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Passage36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Passage36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage36.Caption = "36'' H"
        Me.Ex_Passage36.Complete = False
        Me.Ex_Passage36.Index = CType(0, Short)
        Me.Ex_Passage36.Level = CType(0, Short)
        Me.Ex_Passage36.Location = New System.Drawing.Point(151, 214)
        Me.Ex_Passage36.Name = "Ex_Passage36"
        Me.Ex_Passage36.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage36.PartNumber = Nothing
        Me.Ex_Passage36.Picture = CType(componentResourceManager.GetObject("Ex_Passage36.Picture"), System.Drawing.Image)
        Me.Ex_Passage36.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Passage36.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Passage36.Placed = False
        Me.Ex_Passage36.PlacedLeft = 0
        Me.Ex_Passage36.PlacedLevel = CType(0, Short)
        Me.Ex_Passage36.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage36.PlacedTop = 0
        Me.Ex_Passage36.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Passage36.StackOnLevel = CType(0, Short)
        Me.Ex_Passage36.TabIndex = 11
        Me.Ex_Passage36.Tag = "36"
        Me.Ex_Passage36.tHeight = BRASADEX.TileHeights.TH_36
        Me.Ex_Passage36.TileBottom = 0
        Me.Ex_Passage36.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Passage36, "Passage Tiles")
        Me.Ex_Passage36.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Passage30
        '
        Me.Ex_Passage30.ACADColor = "999"
        Me.Ex_Passage30.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage30.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Passage30.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Passage30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Passage30.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage30.Caption = "30'' H"
        Me.Ex_Passage30.Complete = False
        Me.Ex_Passage30.Index = CType(0, Short)
        Me.Ex_Passage30.Level = CType(0, Short)
        Me.Ex_Passage30.Location = New System.Drawing.Point(151, 33)
        Me.Ex_Passage30.Name = "Ex_Passage30"
        Me.Ex_Passage30.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage30.PartNumber = Nothing
        Me.Ex_Passage30.Picture = CType(componentResourceManager.GetObject("Ex_Passage30.Picture"), System.Drawing.Image)
        Me.Ex_Passage30.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Passage30.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Passage30.Placed = False
        Me.Ex_Passage30.PlacedLeft = 0
        Me.Ex_Passage30.PlacedLevel = CType(0, Short)
        Me.Ex_Passage30.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage30.PlacedTop = 0
        Me.Ex_Passage30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Passage30.StackOnLevel = CType(0, Short)
        Me.Ex_Passage30.TabIndex = 10
        Me.Ex_Passage30.Tag = "30"
        Me.Ex_Passage30.tHeight = BRASADEX.TileHeights.TH_30
        Me.Ex_Passage30.TileBottom = 0
        Me.Ex_Passage30.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Passage30, "Passage Tiles")
        Me.Ex_Passage30.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Passage24
        '
        Me.Ex_Passage24.ACADColor = "999"
        Me.Ex_Passage24.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage24.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Passage24.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Passage24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Passage24.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage24.Caption = "24'' H"
        Me.Ex_Passage24.Complete = False
        Me.Ex_Passage24.Index = CType(0, Short)
        Me.Ex_Passage24.Level = CType(0, Short)
        Me.Ex_Passage24.Location = New System.Drawing.Point(21, 250)
        Me.Ex_Passage24.Name = "Ex_Passage24"
        Me.Ex_Passage24.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage24.PartNumber = Nothing
        Me.Ex_Passage24.Picture = CType(componentResourceManager.GetObject("Ex_Passage24.Picture"), System.Drawing.Image)
        Me.Ex_Passage24.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Passage24.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Passage24.Placed = False
        Me.Ex_Passage24.PlacedLeft = 0
        Me.Ex_Passage24.PlacedLevel = CType(0, Short)
        Me.Ex_Passage24.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage24.PlacedTop = 0
        Me.Ex_Passage24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Passage24.StackOnLevel = CType(0, Short)
        Me.Ex_Passage24.TabIndex = 9
        Me.Ex_Passage24.Tag = "24"
        Me.Ex_Passage24.tHeight = BRASADEX.TileHeights.TH_24
        Me.Ex_Passage24.TileBottom = 0
        Me.Ex_Passage24.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Passage24, "Passage Tiles")
        Me.Ex_Passage24.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Passage18
        '
        Me.Ex_Passage18.ACADColor = "999"
        Me.Ex_Passage18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage18.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Passage18.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Passage18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Passage18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage18.Caption = "18'' H"
        Me.Ex_Passage18.Complete = False
        Me.Ex_Passage18.Index = CType(0, Short)
        Me.Ex_Passage18.Level = CType(0, Short)
        Me.Ex_Passage18.Location = New System.Drawing.Point(21, 132)
        Me.Ex_Passage18.Name = "Ex_Passage18"
        Me.Ex_Passage18.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage18.PartNumber = Nothing
        Me.Ex_Passage18.Picture = CType(componentResourceManager.GetObject("Ex_Passage18.Picture"), System.Drawing.Image)
        Me.Ex_Passage18.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Passage18.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Passage18.Placed = False
        Me.Ex_Passage18.PlacedLeft = 0
        Me.Ex_Passage18.PlacedLevel = CType(0, Short)
        Me.Ex_Passage18.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage18.PlacedTop = 0
        Me.Ex_Passage18.Size = New System.Drawing.Size(115, 54)
        Me.Ex_Passage18.StackOnLevel = CType(0, Short)
        Me.Ex_Passage18.TabIndex = 8
        Me.Ex_Passage18.Tag = "18"
        Me.Ex_Passage18.tHeight = BRASADEX.TileHeights.TH_18
        Me.Ex_Passage18.TileBottom = 0
        Me.Ex_Passage18.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Passage18, "Passage Tiles")
        Me.Ex_Passage18.tType = BRASADEX.TileTypes.None_PT
        '
        'Ex_Passage12
        '
        Me.Ex_Passage12.ACADColor = "999"
        Me.Ex_Passage12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage12.BackgroundImage = CType(componentResourceManager.GetObject("Ex_Passage12.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Passage12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Passage12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Passage12.Caption = "12'' H"
        Me.Ex_Passage12.Complete = False
        Me.Ex_Passage12.Index = CType(0, Short)
        Me.Ex_Passage12.Level = CType(0, Short)
        Me.Ex_Passage12.Location = New System.Drawing.Point(21, 33)
        Me.Ex_Passage12.Name = "Ex_Passage12"
        Me.Ex_Passage12.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage12.PartNumber = Nothing
        Me.Ex_Passage12.Picture = CType(componentResourceManager.GetObject("Ex_Passage12.Picture"), System.Drawing.Image)
        Me.Ex_Passage12.Place_Type = BRASADEX.TileTypes.None_PT
        Me.Ex_Passage12.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Passage12.Placed = False
        Me.Ex_Passage12.PlacedLeft = 0
        Me.Ex_Passage12.PlacedLevel = CType(0, Short)
        Me.Ex_Passage12.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Passage12.PlacedTop = 0
        Me.Ex_Passage12.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Passage12.StackOnLevel = CType(0, Short)
        Me.Ex_Passage12.TabIndex = 7
        Me.Ex_Passage12.Tag = "12"
        Me.Ex_Passage12.tHeight = BRASADEX.TileHeights.TH_12
        Me.Ex_Passage12.TileBottom = 0
        Me.Ex_Passage12.tLoadBar = False
        Me.ToolTip.SetToolTip(Me.Ex_Passage12, "Passage Tiles")
        Me.Ex_Passage12.tType = BRASADEX.TileTypes.None_PT
        '
        'Marker36
        '
        Me.Marker36.ACADColor = "999"
        Me.Marker36.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Marker36.BackgroundImage = CType(componentResourceManager.GetObject("Marker36.BackgroundImage"), System.Drawing.Image)
        Me.Marker36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Marker36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Marker36.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
    End Sub

End Class
