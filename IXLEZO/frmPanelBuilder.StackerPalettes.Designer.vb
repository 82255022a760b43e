Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.lblStackNumber_3.Tag = "3"
        Me.lblStackNumber_3.Text = "0"
        Me.Label51.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(25, 71)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(35, 13)
        Me.Label51.TabIndex = 23
        Me.Label51.Text = "12"" H"
        Me.Label58.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(25, 141)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(35, 13)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "18"" H"
        Me.Label59.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(25, 211)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(35, 13)
        Me.Label59.TabIndex = 7
        Me.Label59.Text = "24"" H"
        Me.Label61.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(98, 1)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 31)
        Me.Label61.TabIndex = 11
        Me.Label61.Text = "System Stacker"
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(20, 1)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 13)
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "Height"
        Me.Label42.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Magenta
        Me.Label42.Location = New System.Drawing.Point(203, 1)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 13)
        Me.Label42.TabIndex = 37
        Me.Label42.Text = "#"
        Me.RawStacker.BackColor = System.Drawing.Color.White
        Me.RawStacker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.RawStacker.ColumnCount = 3
        Me.RawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.RawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.RawStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.RawStacker.Controls.Add(Me.Ex_Stacker7, 1, 1)
        Me.RawStacker.Controls.Add(Me.Ex_Stacker8, 1, 2)
        Me.RawStacker.Controls.Add(Me.Ex_Stacker9, 1, 3)
        Me.RawStacker.Controls.Add(Me.lblStackNumber_7, 2, 1)
        Me.RawStacker.Controls.Add(Me.lblStackNumber_8, 2, 2)
        Me.RawStacker.Controls.Add(Me.lblStackNumber_9, 2, 3)
        Me.RawStacker.Controls.Add(Me.Label70, 0, 1)
        Me.RawStacker.Controls.Add(Me.Label71, 0, 2)
        Me.RawStacker.Controls.Add(Me.Label72, 0, 3)
        Me.RawStacker.Controls.Add(Me.Label73, 1, 0)
        Me.RawStacker.Controls.Add(Me.Label74, 0, 0)
        Me.RawStacker.Controls.Add(Me.Label75, 2, 0)
        Me.RawStacker.Location = New System.Drawing.Point(14, 40)
        Me.RawStacker.Name = "RawStacker"
        Me.RawStacker.RowCount = 4
        Me.RawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.RawStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.RawStacker.Size = New System.Drawing.Size(254, 282)
        Me.RawStacker.TabIndex = 247
        Me.Ex_Stacker7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker7.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker7.Image = CType(resources.GetObject("Ex_Stacker7.Image"), System.Drawing.Image)
        Me.Ex_Stacker7.Location = New System.Drawing.Point(108, 74)
        Me.Ex_Stacker7.Name = "Ex_Stacker7"
        Me.Ex_Stacker7.Size = New System.Drawing.Size(36, 24)
        Me.Ex_Stacker7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker7.TabIndex = 26
        Me.Ex_Stacker7.TabStop = False
        Me.Ex_Stacker7.Tag = "7"
        Me.Ex_Stacker8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker8.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker8.Image = CType(resources.GetObject("Ex_Stacker8.Image"), System.Drawing.Image)
        Me.Ex_Stacker8.Location = New System.Drawing.Point(108, 144)
        Me.Ex_Stacker8.Name = "Ex_Stacker8"
        Me.Ex_Stacker8.Size = New System.Drawing.Size(36, 30)
        Me.Ex_Stacker8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker8.TabIndex = 0
        Me.Ex_Stacker8.TabStop = False
        Me.Ex_Stacker8.Tag = "8"
        Me.Ex_Stacker9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker9.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker9.Image = CType(resources.GetObject("Ex_Stacker9.Image"), System.Drawing.Image)
        Me.Ex_Stacker9.Location = New System.Drawing.Point(108, 214)
        Me.Ex_Stacker9.Name = "Ex_Stacker9"
        Me.Ex_Stacker9.Size = New System.Drawing.Size(36, 36)
        Me.Ex_Stacker9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Stacker9.TabIndex = 34
        Me.Ex_Stacker9.TabStop = False
        Me.Ex_Stacker9.Tag = "9"
        Me.lblStackNumber_7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_7.AutoSize = True
        Me.lblStackNumber_7.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_7.Location = New System.Drawing.Point(204, 71)
        Me.lblStackNumber_7.Name = "lblStackNumber_7"
        Me.lblStackNumber_7.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_7.TabIndex = 27
        Me.lblStackNumber_7.Tag = "7"
        Me.lblStackNumber_7.Text = "0"
        Me.lblStackNumber_8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_8.AutoSize = True
        Me.lblStackNumber_8.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_8.Location = New System.Drawing.Point(204, 141)
        Me.lblStackNumber_8.Name = "lblStackNumber_8"
        Me.lblStackNumber_8.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_8.TabIndex = 3
        Me.lblStackNumber_8.Tag = "8"
        Me.lblStackNumber_8.Text = "0"
        Me.lblStackNumber_9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_9.AutoSize = True
        Me.lblStackNumber_9.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_9.Location = New System.Drawing.Point(204, 211)
        Me.lblStackNumber_9.Name = "lblStackNumber_9"
        Me.lblStackNumber_9.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_9.TabIndex = 35
        Me.lblStackNumber_9.Tag = "9"
        Me.lblStackNumber_9.Text = "0"
        Me.Label70.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(25, 71)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(35, 13)
        Me.Label70.TabIndex = 23
        Me.Label70.Text = "12"" H"
        Me.Label71.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(25, 141)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(35, 13)
        Me.Label71.TabIndex = 6
        Me.Label71.Text = "18"" H"
        Me.Label72.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(25, 211)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(35, 13)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "24"" H"
        Me.Label73.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(92, 1)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(69, 54)
        Me.Label73.TabIndex = 11
        Me.Label73.Text = "Raw System Stacker"
        Me.Label74.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(20, 1)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(44, 13)
        Me.Label74.TabIndex = 36
        Me.Label74.Text = "Height"
        Me.Label75.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Magenta
        Me.Label75.Location = New System.Drawing.Point(203, 1)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(15, 13)
        Me.Label75.TabIndex = 37
        Me.Label75.Text = "#"
        Me.FillerStacker.BackColor = System.Drawing.Color.White
        Me.FillerStacker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.FillerStacker.ColumnCount = 3
        Me.FillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FillerStacker.Controls.Add(Me.Ex_Stacker4, 1, 1)
        Me.FillerStacker.Controls.Add(Me.Ex_Stacker5, 1, 2)
        Me.FillerStacker.Controls.Add(Me.Ex_Stacker6, 1, 3)
        Me.FillerStacker.Controls.Add(Me.lblStackNumber_4, 2, 1)
        Me.FillerStacker.Controls.Add(Me.lblStackNumber_5, 2, 2)
        Me.FillerStacker.Controls.Add(Me.lblStackNumber_6, 2, 3)
        Me.FillerStacker.Controls.Add(Me.Label48, 0, 1)
        Me.FillerStacker.Controls.Add(Me.Label49, 0, 2)
        Me.FillerStacker.Controls.Add(Me.Label50, 0, 3)
        Me.FillerStacker.Controls.Add(Me.Label60, 1, 0)
        Me.FillerStacker.Controls.Add(Me.Label64, 0, 0)
        Me.FillerStacker.Controls.Add(Me.Label65, 2, 0)
        Me.FillerStacker.Location = New System.Drawing.Point(14, 40)
        Me.FillerStacker.Name = "FillerStacker"
        Me.FillerStacker.RowCount = 4
        Me.FillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.FillerStacker.Size = New System.Drawing.Size(254, 282)
        Me.FillerStacker.TabIndex = 247
        Me.Ex_Stacker4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker4.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker4.Image = CType(resources.GetObject("Ex_Stacker4.Image"), System.Drawing.Image)
        Me.Ex_Stacker4.Location = New System.Drawing.Point(111, 74)
        Me.Ex_Stacker4.Name = "Ex_Stacker4"
        Me.Ex_Stacker4.Size = New System.Drawing.Size(31, 24)
        Me.Ex_Stacker4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker4.TabIndex = 26
        Me.Ex_Stacker4.TabStop = False
        Me.Ex_Stacker4.Tag = "4"
        Me.Ex_Stacker5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker5.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker5.Image = CType(resources.GetObject("Ex_Stacker5.Image"), System.Drawing.Image)
        Me.Ex_Stacker5.Location = New System.Drawing.Point(111, 144)
        Me.Ex_Stacker5.Name = "Ex_Stacker5"
        Me.Ex_Stacker5.Size = New System.Drawing.Size(31, 30)
        Me.Ex_Stacker5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker5.TabIndex = 0
        Me.Ex_Stacker5.TabStop = False
        Me.Ex_Stacker5.Tag = "5"
        Me.Ex_Stacker6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker6.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker6.Image = CType(resources.GetObject("Ex_Stacker6.Image"), System.Drawing.Image)
        Me.Ex_Stacker6.Location = New System.Drawing.Point(110, 214)
        Me.Ex_Stacker6.Name = "Ex_Stacker6"
        Me.Ex_Stacker6.Size = New System.Drawing.Size(32, 36)
        Me.Ex_Stacker6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker6.TabIndex = 34
        Me.Ex_Stacker6.TabStop = False
        Me.Ex_Stacker6.Tag = "6"
        Me.lblStackNumber_4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_4.AutoSize = True
        Me.lblStackNumber_4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_4.Location = New System.Drawing.Point(204, 71)
        Me.lblStackNumber_4.Name = "lblStackNumber_4"
        Me.lblStackNumber_4.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_4.TabIndex = 27
        Me.lblStackNumber_4.Tag = "4"
        Me.lblStackNumber_4.Text = "0"
        Me.lblStackNumber_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_5.AutoSize = True
        Me.lblStackNumber_5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_5.Location = New System.Drawing.Point(204, 141)
        Me.lblStackNumber_5.Name = "lblStackNumber_5"
        Me.lblStackNumber_5.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_5.TabIndex = 3
        Me.lblStackNumber_5.Tag = "5"
        Me.lblStackNumber_5.Text = "0"
        Me.lblStackNumber_6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_6.AutoSize = True
        Me.lblStackNumber_6.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_6.Location = New System.Drawing.Point(204, 211)
        Me.lblStackNumber_6.Name = "lblStackNumber_6"
        Me.lblStackNumber_6.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_6.TabIndex = 35
        Me.lblStackNumber_6.Tag = "6"
        Me.lblStackNumber_6.Text = "0"
        Me.Label48.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(25, 71)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 13)
        Me.Label48.TabIndex = 23
        Me.Label48.Text = "12"" H"
        Me.Label49.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(25, 141)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(35, 13)
        Me.Label49.TabIndex = 6
        Me.Label49.Text = "18"" H"
        Me.Label50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(25, 211)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(35, 13)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "24"" H"
        Me.Label60.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(104, 1)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(44, 31)
        Me.Label60.TabIndex = 11
        Me.Label60.Text = "Filler Stacker"
        Me.Label64.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(20, 1)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(44, 13)
        Me.Label64.TabIndex = 36
        Me.Label64.Text = "Height"
        Me.Label65.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Magenta
        Me.Label65.Location = New System.Drawing.Point(203, 1)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(15, 13)
        Me.Label65.TabIndex = 37
        Me.Label65.Text = "#"
        Me.FullHeightFillerStacker.BackColor = System.Drawing.Color.White
        Me.FullHeightFillerStacker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.FullHeightFillerStacker.ColumnCount = 3
        Me.FullHeightFillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightFillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightFillerStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightFillerStacker.Controls.Add(Me.Ex_Stacker12, 1, 1)
        Me.FullHeightFillerStacker.Controls.Add(Me.Ex_Stacker13, 1, 2)
        Me.FullHeightFillerStacker.Controls.Add(Me.lblStackNumber_12, 2, 1)
        Me.FullHeightFillerStacker.Controls.Add(Me.lblStackNumber_13, 2, 2)
        Me.FullHeightFillerStacker.Controls.Add(Me.Label86, 0, 1)
        Me.FullHeightFillerStacker.Controls.Add(Me.Label87, 0, 2)
        Me.FullHeightFillerStacker.Controls.Add(Me.Label89, 1, 0)
        Me.FullHeightFillerStacker.Controls.Add(Me.Label90, 0, 0)
        Me.FullHeightFillerStacker.Controls.Add(Me.Label91, 2, 0)
        Me.FullHeightFillerStacker.Location = New System.Drawing.Point(14, 40)
        Me.FullHeightFillerStacker.Name = "FullHeightFillerStacker"
        Me.FullHeightFillerStacker.RowCount = 4
        Me.FullHeightFillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightFillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightFillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightFillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightFillerStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.FullHeightFillerStacker.Size = New System.Drawing.Size(254, 282)
        Me.FullHeightFillerStacker.TabIndex = 248
        Me.Ex_Stacker12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker12.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker12.Image = CType(resources.GetObject("Ex_Stacker12.Image"), System.Drawing.Image)
        Me.Ex_Stacker12.Location = New System.Drawing.Point(111, 74)
        Me.Ex_Stacker12.Name = "Ex_Stacker12"
        Me.Ex_Stacker12.Size = New System.Drawing.Size(31, 18)
        Me.Ex_Stacker12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker12.TabIndex = 26
        Me.Ex_Stacker12.TabStop = False
        Me.Ex_Stacker12.Tag = "12"
        Me.Ex_Stacker13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker13.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker13.Image = CType(resources.GetObject("Ex_Stacker13.Image"), System.Drawing.Image)
        Me.Ex_Stacker13.Location = New System.Drawing.Point(111, 144)
        Me.Ex_Stacker13.Name = "Ex_Stacker13"
        Me.Ex_Stacker13.Size = New System.Drawing.Size(31, 24)
        Me.Ex_Stacker13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker13.TabIndex = 0
        Me.Ex_Stacker13.TabStop = False
        Me.Ex_Stacker13.Tag = "13"
        Me.lblStackNumber_12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_12.AutoSize = True
        Me.lblStackNumber_12.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_12.Location = New System.Drawing.Point(204, 71)
        Me.lblStackNumber_12.Name = "lblStackNumber_12"
        Me.lblStackNumber_12.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_12.TabIndex = 27
        Me.lblStackNumber_12.Tag = "12"
        Me.lblStackNumber_12.Text = "0"
        Me.lblStackNumber_13.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_13.AutoSize = True
        Me.lblStackNumber_13.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_13.Location = New System.Drawing.Point(204, 141)
        Me.lblStackNumber_13.Name = "lblStackNumber_13"
        Me.lblStackNumber_13.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_13.TabIndex = 3
        Me.lblStackNumber_13.Tag = "13"
        Me.lblStackNumber_13.Text = "0"
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(28, 71)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(29, 13)
        Me.Label86.TabIndex = 23
        Me.Label86.Text = "6"" H"
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(25, 141)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(35, 13)
        Me.Label87.TabIndex = 6
        Me.Label87.Text = "12"" H"
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(89, 1)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(74, 57)
        Me.Label89.TabIndex = 11
        Me.Label89.Text = "Full-Height Filler Stacker"
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(20, 1)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(44, 13)
        Me.Label90.TabIndex = 36
        Me.Label90.Text = "Height"
        Me.Label91.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Magenta
        Me.Label91.Location = New System.Drawing.Point(203, 1)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(15, 13)
        Me.Label91.TabIndex = 37
        Me.Label91.Text = "#"
        Me.FullHeightSystemStacker.BackColor = System.Drawing.Color.White
        Me.FullHeightSystemStacker.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.FullHeightSystemStacker.ColumnCount = 3
        Me.FullHeightSystemStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightSystemStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightSystemStacker.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.FullHeightSystemStacker.Controls.Add(Me.Ex_Stacker10, 1, 1)
        Me.FullHeightSystemStacker.Controls.Add(Me.Ex_Stacker11, 1, 2)
        Me.FullHeightSystemStacker.Controls.Add(Me.lblStackNumber_10, 2, 1)
        Me.FullHeightSystemStacker.Controls.Add(Me.lblStackNumber_11, 2, 2)
        Me.FullHeightSystemStacker.Controls.Add(Me.Label93, 0, 1)
        Me.FullHeightSystemStacker.Controls.Add(Me.Label94, 0, 2)
        Me.FullHeightSystemStacker.Controls.Add(Me.Label96, 1, 0)
        Me.FullHeightSystemStacker.Controls.Add(Me.Label97, 0, 0)
        Me.FullHeightSystemStacker.Controls.Add(Me.Label98, 2, 0)
        Me.FullHeightSystemStacker.Location = New System.Drawing.Point(14, 40)
        Me.FullHeightSystemStacker.Name = "FullHeightSystemStacker"
        Me.FullHeightSystemStacker.RowCount = 4
        Me.FullHeightSystemStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightSystemStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightSystemStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightSystemStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.FullHeightSystemStacker.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.FullHeightSystemStacker.Size = New System.Drawing.Size(254, 282)
        Me.FullHeightSystemStacker.TabIndex = 249
        Me.Ex_Stacker10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker10.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker10.Image = CType(resources.GetObject("Ex_Stacker10.Image"), System.Drawing.Image)
        Me.Ex_Stacker10.Location = New System.Drawing.Point(108, 74)
        Me.Ex_Stacker10.Name = "Ex_Stacker10"
        Me.Ex_Stacker10.Size = New System.Drawing.Size(36, 18)
        Me.Ex_Stacker10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker10.TabIndex = 26
        Me.Ex_Stacker10.TabStop = False
        Me.Ex_Stacker10.Tag = "10"
        Me.Ex_Stacker11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Ex_Stacker11.BackColor = System.Drawing.Color.White
        Me.Ex_Stacker11.Image = CType(resources.GetObject("Ex_Stacker11.Image"), System.Drawing.Image)
        Me.Ex_Stacker11.Location = New System.Drawing.Point(108, 144)
        Me.Ex_Stacker11.Name = "Ex_Stacker11"
        Me.Ex_Stacker11.Size = New System.Drawing.Size(36, 24)
        Me.Ex_Stacker11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_Stacker11.TabIndex = 0
        Me.Ex_Stacker11.TabStop = False
        Me.Ex_Stacker11.Tag = "11"
        Me.lblStackNumber_10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_10.AutoSize = True
        Me.lblStackNumber_10.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_10.Location = New System.Drawing.Point(204, 71)
        Me.lblStackNumber_10.Name = "lblStackNumber_10"
        Me.lblStackNumber_10.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_10.TabIndex = 27
        Me.lblStackNumber_10.Tag = "10"
        Me.lblStackNumber_10.Text = "0"
        Me.lblStackNumber_11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblStackNumber_11.AutoSize = True
        Me.lblStackNumber_11.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblStackNumber_11.Location = New System.Drawing.Point(204, 141)
        Me.lblStackNumber_11.Name = "lblStackNumber_11"
        Me.lblStackNumber_11.Size = New System.Drawing.Size(13, 13)
        Me.lblStackNumber_11.TabIndex = 3
        Me.lblStackNumber_11.Tag = "11"
        Me.lblStackNumber_11.Text = "0"
        Me.Label93.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(28, 71)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(29, 13)
        Me.Label93.TabIndex = 23
        Me.Label93.Text = "6"" H"
        Me.Label94.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(25, 141)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(35, 13)
        Me.Label94.TabIndex = 6
        Me.Label94.Text = "12"" H"
        Me.Label96.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(89, 1)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(74, 57)
        Me.Label96.TabIndex = 11
        Me.Label96.Text = "Full-Height System Stacker"
        Me.Label97.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(20, 1)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(44, 13)
        Me.Label97.TabIndex = 36
        Me.Label97.Text = "Height"
        Me.Label98.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Magenta
        Me.Label98.Location = New System.Drawing.Point(203, 1)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(15, 13)
        Me.Label98.TabIndex = 37
        Me.Label98.Text = "#"
        Me.Tab_Page0.Controls.Add(Me.TabPage_systemDoor)
        Me.Tab_Page0.Controls.Add(Me.TabPage_fullHeightDoor)
        Me.Tab_Page0.Controls.Add(Me.TabPage_SlidingDoor)
        Me.Tab_Page0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Page0.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page0.Name = "Tab_Page0"
        Me.Tab_Page0.Padding = New System.Drawing.Point(15, 3)
        Me.Tab_Page0.SelectedIndex = 0
        Me.Tab_Page0.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page0.TabIndex = 243
        Me.Tab_Page0.Tag = "0"
        Me.TabPage_systemDoor.BackColor = System.Drawing.Color.White
        Me.TabPage_systemDoor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_systemDoor.Controls.Add(Me.Label10)
        Me.TabPage_systemDoor.Controls.Add(Me.Ex_Door)
        Me.TabPage_systemDoor.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_systemDoor.Name = "TabPage_systemDoor"
        Me.TabPage_systemDoor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_systemDoor.Size = New System.Drawing.Size(284, 363)
        Me.TabPage_systemDoor.TabIndex = 0
        Me.TabPage_systemDoor.Text = "System Door"
        Me.TabPage_systemDoor.UseVisualStyleBackColor = True
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(89, 22)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 14)
        Me.Label10.TabIndex = 178
        Me.Label10.Tag = "0"
        Me.Label10.Text = "System Door - 85'' H"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_Door.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Door.Image = CType(resources.GetObject("Ex_Door.Image"), System.Drawing.Image)
        Me.Ex_Door.Location = New System.Drawing.Point(116, 74)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(50, 120)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 61
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = "8"
        Me.TabPage_fullHeightDoor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_fullHeightDoor.Controls.Add(Me.Label34)
        Me.TabPage_fullHeightDoor.Controls.Add(Me.Ex_FullHeightDoor)
        Me.TabPage_fullHeightDoor.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_fullHeightDoor.Name = "TabPage_fullHeightDoor"
        Me.TabPage_fullHeightDoor.Size = New System.Drawing.Size(284, 363)
        Me.TabPage_fullHeightDoor.TabIndex = 2
        Me.TabPage_fullHeightDoor.Text = "Full-Height Door"
        Me.TabPage_fullHeightDoor.UseVisualStyleBackColor = True
        Me.Label34.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label34.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label34.Location = New System.Drawing.Point(82, 22)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(119, 14)
        Me.Label34.TabIndex = 186
        Me.Label34.Tag = "0"
        Me.Label34.Text = "Full-Height Door - 85'' H"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_FullHeightDoor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FullHeightDoor.Image = CType(resources.GetObject("Ex_FullHeightDoor.Image"), System.Drawing.Image)
        Me.Ex_FullHeightDoor.Location = New System.Drawing.Point(116, 74)
        Me.Ex_FullHeightDoor.Name = "Ex_FullHeightDoor"
        Me.Ex_FullHeightDoor.Size = New System.Drawing.Size(50, 120)
        Me.Ex_FullHeightDoor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_FullHeightDoor.TabIndex = 188
        Me.Ex_FullHeightDoor.TabStop = False
        Me.Ex_FullHeightDoor.Tag = "8"
        Me.TabPage_SlidingDoor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_SlidingDoor.Controls.Add(Me.Label15)
        Me.TabPage_SlidingDoor.Controls.Add(Me.Label13)
        Me.TabPage_SlidingDoor.Controls.Add(Me.Label17)
        Me.TabPage_SlidingDoor.Controls.Add(Me.Ex_SlidingDoorR)
        Me.TabPage_SlidingDoor.Controls.Add(Me.Ex_SlidingDoorL)
        Me.TabPage_SlidingDoor.Location = New System.Drawing.Point(4, 23)
        Me.TabPage_SlidingDoor.Name = "TabPage_SlidingDoor"
        Me.TabPage_SlidingDoor.Size = New System.Drawing.Size(284, 363)
        Me.TabPage_SlidingDoor.TabIndex = 1
        Me.TabPage_SlidingDoor.Text = "Sliding Door"
        Me.TabPage_SlidingDoor.UseVisualStyleBackColor = True
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ContextMenuStrip = Me.mnuPopupPanel
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(72, 22)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 14)
        Me.Label15.TabIndex = 179
        Me.Label15.Tag = "0"
        Me.Label15.Text = "System Sliding Door - 66'' H"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(162, 169)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(60, 14)
        Me.Label13.TabIndex = 64
        Me.Label13.Text = "Right-Hand"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(61, 169)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(55, 14)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "Left-Hand"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_SlidingDoorR.Image = CType(resources.GetObject("Ex_SlidingDoorR.Image"), System.Drawing.Image)
        Me.Ex_SlidingDoorR.Location = New System.Drawing.Point(170, 74)
        Me.Ex_SlidingDoorR.Name = "Ex_SlidingDoorR"
        Me.Ex_SlidingDoorR.Size = New System.Drawing.Size(44, 92)
        Me.Ex_SlidingDoorR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SlidingDoorR.TabIndex = 65
        Me.Ex_SlidingDoorR.TabStop = False
        Me.Ex_SlidingDoorR.Tag = "66"
        Me.Ex_SlidingDoorL.Image = CType(resources.GetObject("Ex_SlidingDoorL.Image"), System.Drawing.Image)
        Me.Ex_SlidingDoorL.Location = New System.Drawing.Point(66, 74)
        Me.Ex_SlidingDoorL.Name = "Ex_SlidingDoorL"
        Me.Ex_SlidingDoorL.Size = New System.Drawing.Size(44, 92)
        Me.Ex_SlidingDoorL.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SlidingDoorL.TabIndex = 63
        Me.Ex_SlidingDoorL.TabStop = False
        Me.Ex_SlidingDoorL.Tag = "66"
        Me.Tab_Page5.Controls.Add(Me.TabPage_systemFrame)
        Me.Tab_Page5.Controls.Add(Me.TabPage_FillerFrame)
        Me.Tab_Page5.Controls.Add(Me.TabPage_RawFrame)
        Me.Tab_Page5.Controls.Add(Me.TabPage_FullheightFrame)
        Me.Tab_Page5.Location = New System.Drawing.Point(376, 61)
        Me.Tab_Page5.Name = "Tab_Page5"
        Me.Tab_Page5.Padding = New System.Drawing.Point(3, 3)
        Me.Tab_Page5.SelectedIndex = 0
        Me.Tab_Page5.Size = New System.Drawing.Size(292, 390)
        Me.Tab_Page5.TabIndex = 239
        Me.Tab_Page5.Tag = "5"
        Me.TabPage_systemFrame.BackColor = System.Drawing.Color.White
        Me.TabPage_systemFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_8)
        Me.TabPage_systemFrame.Controls.Add(Me.Label9)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_6)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_7)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_5)
        Me.TabPage_systemFrame.Controls.Add(Me.Label144)
        Me.TabPage_systemFrame.Controls.Add(Me.Label146)
        Me.TabPage_systemFrame.Controls.Add(Me.Label147)
        Me.TabPage_systemFrame.Controls.Add(Me.Label66)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_3)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_4)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_0)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_1)
        Me.TabPage_systemFrame.Controls.Add(Me.Ex_SSBaseFrame_2)
        Me.TabPage_systemFrame.Controls.Add(Me._lblComm_20)
        Me.TabPage_systemFrame.Controls.Add(Me._lblComm_17)
        Me.TabPage_systemFrame.Controls.Add(Me._lblComm_18)
        Me.TabPage_systemFrame.Controls.Add(Me._lblComm_19)
        Me.TabPage_systemFrame.Controls.Add(Me._lblComm_3)
        Me.TabPage_systemFrame.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_systemFrame.Name = "TabPage_systemFrame"
        Me.TabPage_systemFrame.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_systemFrame.Size = New System.Drawing.Size(284, 364)
        Me.TabPage_systemFrame.TabIndex = 0
        Me.TabPage_systemFrame.Text = "System Frame"
        Me.Ex_SSBaseFrame_8.Image = CType(resources.GetObject("Ex_SSBaseFrame_8.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_8.Location = New System.Drawing.Point(233, 195)
        Me.Ex_SSBaseFrame_8.Name = "Ex_SSBaseFrame_8"
        Me.Ex_SSBaseFrame_8.Size = New System.Drawing.Size(36, 85)
        Me.Ex_SSBaseFrame_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_8.TabIndex = 75
        Me.Ex_SSBaseFrame_8.TabStop = False
        Me.Ex_SSBaseFrame_8.Tag = "8"
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(233, 290)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(36, 14)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "85""  H"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ex_SSBaseFrame_6.Image = CType(resources.GetObject("Ex_SSBaseFrame_6.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_6.Location = New System.Drawing.Point(123, 207)
        Me.Ex_SSBaseFrame_6.Name = "Ex_SSBaseFrame_6"
        Me.Ex_SSBaseFrame_6.Size = New System.Drawing.Size(36, 73)
        Me.Ex_SSBaseFrame_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_6.TabIndex = 73
        Me.Ex_SSBaseFrame_6.TabStop = False
        Me.Ex_SSBaseFrame_6.Tag = "6"
        Me.Ex_SSBaseFrame_7.Image = CType(resources.GetObject("Ex_SSBaseFrame_7.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_7.Location = New System.Drawing.Point(178, 201)
        Me.Ex_SSBaseFrame_7.Name = "Ex_SSBaseFrame_7"
        Me.Ex_SSBaseFrame_7.Size = New System.Drawing.Size(36, 79)
        Me.Ex_SSBaseFrame_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_7.TabIndex = 72
        Me.Ex_SSBaseFrame_7.TabStop = False
        Me.Ex_SSBaseFrame_7.Tag = "7"
        Me.Ex_SSBaseFrame_5.Image = CType(resources.GetObject("Ex_SSBaseFrame_5.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_5.Location = New System.Drawing.Point(68, 213)
        Me.Ex_SSBaseFrame_5.Name = "Ex_SSBaseFrame_5"
        Me.Ex_SSBaseFrame_5.Size = New System.Drawing.Size(36, 67)
        Me.Ex_SSBaseFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_5.TabIndex = 69
        Me.Ex_SSBaseFrame_5.TabStop = False
        Me.Ex_SSBaseFrame_5.Tag = "5"
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label144.Location = New System.Drawing.Point(178, 290)
        Me.Label144.Name = "Label144"
        Me.Label144.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label144.Size = New System.Drawing.Size(36, 14)
        Me.Label144.TabIndex = 68
        Me.Label144.Text = "79""  H"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label146.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(68, 290)
        Me.Label146.Name = "Label146"
        Me.Label146.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label146.Size = New System.Drawing.Size(36, 14)
        Me.Label146.TabIndex = 66
        Me.Label146.Text = "67""  H"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label147.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(123, 290)
        Me.Label147.Name = "Label147"
        Me.Label147.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label147.Size = New System.Drawing.Size(36, 14)
        Me.Label147.TabIndex = 65
        Me.Label147.Text = "73""  H"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(103, 22)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(76, 14)
        Me.Label66.TabIndex = 63
        Me.Label66.Text = "System Frame"
        Me.Ex_SSBaseFrame_3.Image = CType(resources.GetObject("Ex_SSBaseFrame_3.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_3.Location = New System.Drawing.Point(178, 65)
        Me.Ex_SSBaseFrame_3.Name = "Ex_SSBaseFrame_3"
        Me.Ex_SSBaseFrame_3.Size = New System.Drawing.Size(36, 55)
        Me.Ex_SSBaseFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_3.TabIndex = 62
        Me.Ex_SSBaseFrame_3.TabStop = False
        Me.Ex_SSBaseFrame_3.Tag = "3"
        Me.Ex_SSBaseFrame_4.Image = CType(resources.GetObject("Ex_SSBaseFrame_4.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_4.Location = New System.Drawing.Point(233, 59)
        Me.Ex_SSBaseFrame_4.Name = "Ex_SSBaseFrame_4"
        Me.Ex_SSBaseFrame_4.Size = New System.Drawing.Size(36, 61)
        Me.Ex_SSBaseFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_4.TabIndex = 61
        Me.Ex_SSBaseFrame_4.TabStop = False
        Me.Ex_SSBaseFrame_4.Tag = "4"
        Me.Ex_SSBaseFrame_0.Image = CType(resources.GetObject("Ex_SSBaseFrame_0.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_0.Location = New System.Drawing.Point(13, 83)
        Me.Ex_SSBaseFrame_0.Name = "Ex_SSBaseFrame_0"
        Me.Ex_SSBaseFrame_0.Size = New System.Drawing.Size(36, 37)
        Me.Ex_SSBaseFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_0.TabIndex = 59
        Me.Ex_SSBaseFrame_0.TabStop = False
        Me.Ex_SSBaseFrame_0.Tag = "0"
        Me.Ex_SSBaseFrame_1.Image = CType(resources.GetObject("Ex_SSBaseFrame_1.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_1.Location = New System.Drawing.Point(68, 77)
        Me.Ex_SSBaseFrame_1.Name = "Ex_SSBaseFrame_1"
        Me.Ex_SSBaseFrame_1.Size = New System.Drawing.Size(36, 43)
        Me.Ex_SSBaseFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_1.TabIndex = 58
        Me.Ex_SSBaseFrame_1.TabStop = False
        Me.Ex_SSBaseFrame_1.Tag = "1"
        Me.Ex_SSBaseFrame_2.Image = CType(resources.GetObject("Ex_SSBaseFrame_2.Image"), System.Drawing.Image)
        Me.Ex_SSBaseFrame_2.Location = New System.Drawing.Point(123, 71)
        Me.Ex_SSBaseFrame_2.Name = "Ex_SSBaseFrame_2"
        Me.Ex_SSBaseFrame_2.Size = New System.Drawing.Size(36, 49)
        Me.Ex_SSBaseFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_SSBaseFrame_2.TabIndex = 57
        Me.Ex_SSBaseFrame_2.TabStop = False
        Me.Ex_SSBaseFrame_2.Tag = "2"
        Me._lblComm_20.AutoSize = True
        Me._lblComm_20.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_20.Location = New System.Drawing.Point(233, 127)
        Me._lblComm_20.Name = "_lblComm_20"
        Me._lblComm_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_20.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_20.TabIndex = 46
        Me._lblComm_20.Text = "61""  H"
        Me._lblComm_20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_17.AutoSize = True
        Me._lblComm_17.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_17.Location = New System.Drawing.Point(68, 127)
        Me._lblComm_17.Name = "_lblComm_17"
        Me._lblComm_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_17.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_17.TabIndex = 45
        Me._lblComm_17.Text = "43""  H"
        Me._lblComm_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_18.AutoSize = True
        Me._lblComm_18.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_18.Location = New System.Drawing.Point(123, 127)
        Me._lblComm_18.Name = "_lblComm_18"
        Me._lblComm_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_18.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_18.TabIndex = 44
        Me._lblComm_18.Text = "49""  H"
        Me._lblComm_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_19.AutoSize = True
        Me._lblComm_19.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_19.Location = New System.Drawing.Point(178, 127)
        Me._lblComm_19.Name = "_lblComm_19"
        Me._lblComm_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_19.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_19.TabIndex = 43
        Me._lblComm_19.Text = "55""  H"
        Me._lblComm_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._lblComm_3.AutoSize = True
        Me._lblComm_3.BackColor = System.Drawing.Color.Transparent
        Me._lblComm_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblComm_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblComm_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblComm_3.Location = New System.Drawing.Point(13, 127)
        Me._lblComm_3.Name = "_lblComm_3"
        Me._lblComm_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblComm_3.Size = New System.Drawing.Size(36, 14)
        Me._lblComm_3.TabIndex = 42
        Me._lblComm_3.Text = "37""  H"
        Me._lblComm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage_FillerFrame.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame8)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label16)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label19)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label22)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label23)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label24)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label25)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label26)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label27)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label28)
        Me.TabPage_FillerFrame.Controls.Add(Me.Label29)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame6)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame7)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame5)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame3)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame4)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame0)
        Me.TabPage_FillerFrame.Controls.Add(Me.Ex_FBaseFrame1)
    End Sub

End Class
