Imports C1.Win.C1Command
Imports DragButton
Imports System.Windows.Forms

Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuilder))
        '
        'Ex_Markboard_1
        '
        Me.Ex_Markboard_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Markboard_1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_1.Caption = "16'' H"
        Me.Ex_Markboard_1.Complete = False
        Me.Ex_Markboard_1.Index = CType(0, Short)
        Me.Ex_Markboard_1.Level = CType(0, Short)
        Me.Ex_Markboard_1.Location = New System.Drawing.Point(10, 62)
        Me.Ex_Markboard_1.Name = "Ex_Markboard_1"
        Me.Ex_Markboard_1.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_1.PartNumber = Nothing
        Me.Ex_Markboard_1.Picture = CType(resources.GetObject("Ex_Markboard_1.Picture"), System.Drawing.Image)
        Me.Ex_Markboard_1.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Markboard_1.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Markboard_1.Placed = False
        Me.Ex_Markboard_1.PlacedLeft = 0
        Me.Ex_Markboard_1.PlacedLevel = CType(0, Short)
        Me.Ex_Markboard_1.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_1.PlacedTop = 0
        Me.Ex_Markboard_1.Size = New System.Drawing.Size(115, 48)
        Me.Ex_Markboard_1.StackOnLevel = CType(0, Short)
        Me.Ex_Markboard_1.TabIndex = 67
        Me.Ex_Markboard_1.Tag = "1"
        Me.Ex_Markboard_1.TileBottom = 0
        Me.Ex_Markboard_1.TileHeight = CAPPAD.TileHeights.TH_16
        Me.Ex_Markboard_1.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Markboard_0
        '
        Me.Ex_Markboard_0.ACADColor = "999"
        Me.Ex_Markboard_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_0.BackgroundImage = CType(resources.GetObject("Ex_Markboard_0.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Markboard_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Markboard_0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_0.Caption = "8'' H"
        Me.Ex_Markboard_0.Complete = False
        Me.Ex_Markboard_0.Index = CType(0, Short)
        Me.Ex_Markboard_0.Level = CType(0, Short)
        Me.Ex_Markboard_0.Location = New System.Drawing.Point(10, 10)
        Me.Ex_Markboard_0.Name = "Ex_Markboard_0"
        Me.Ex_Markboard_0.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_0.PartNumber = Nothing
        Me.Ex_Markboard_0.Picture = CType(resources.GetObject("Ex_Markboard_0.Picture"), System.Drawing.Image)
        Me.Ex_Markboard_0.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Markboard_0.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Markboard_0.Placed = False
        Me.Ex_Markboard_0.PlacedLeft = 0
        Me.Ex_Markboard_0.PlacedLevel = CType(0, Short)
        Me.Ex_Markboard_0.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_0.PlacedTop = 0
        Me.Ex_Markboard_0.Size = New System.Drawing.Size(115, 24)
        Me.Ex_Markboard_0.StackOnLevel = CType(0, Short)
        Me.Ex_Markboard_0.TabIndex = 66
        Me.Ex_Markboard_0.Tag = "0"
        Me.Ex_Markboard_0.TileBottom = 0
        Me.Ex_Markboard_0.TileHeight = CAPPAD.TileHeights.TH_8
        Me.Ex_Markboard_0.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Markboard_4
        '
        Me.Ex_Markboard_4.ACADColor = "999"
        Me.Ex_Markboard_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_4.BackgroundImage = CType(resources.GetObject("Ex_Markboard_4.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Markboard_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Markboard_4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_4.Caption = "32'' H"
        Me.Ex_Markboard_4.Complete = False
        Me.Ex_Markboard_4.Index = CType(0, Short)
        Me.Ex_Markboard_4.Level = CType(0, Short)
        Me.Ex_Markboard_4.Location = New System.Drawing.Point(140, 10)
        Me.Ex_Markboard_4.Name = "Ex_Markboard_4"
        Me.Ex_Markboard_4.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_4.PartNumber = Nothing
        Me.Ex_Markboard_4.Picture = CType(resources.GetObject("Ex_Markboard_4.Picture"), System.Drawing.Image)
        Me.Ex_Markboard_4.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Markboard_4.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Markboard_4.Placed = False
        Me.Ex_Markboard_4.PlacedLeft = 0
        Me.Ex_Markboard_4.PlacedLevel = CType(0, Short)
        Me.Ex_Markboard_4.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_4.PlacedTop = 0
        Me.Ex_Markboard_4.Size = New System.Drawing.Size(115, 96)
        Me.Ex_Markboard_4.StackOnLevel = CType(0, Short)
        Me.Ex_Markboard_4.TabIndex = 70
        Me.Ex_Markboard_4.Tag = "4"
        Me.Ex_Markboard_4.TileBottom = 0
        Me.Ex_Markboard_4.TileHeight = CAPPAD.TileHeights.TH_32
        Me.Ex_Markboard_4.Type = CAPPAD.TileTypes.None_PT
        '
        'Ex_Markboard_3
        '
        Me.Ex_Markboard_3.ACADColor = "999"
        Me.Ex_Markboard_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_3.BackgroundImage = CType(resources.GetObject("Ex_Markboard_3.BackgroundImage"), System.Drawing.Image)
        Me.Ex_Markboard_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Markboard_3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Markboard_3.Caption = "28'' H"
        Me.Ex_Markboard_3.Complete = False
        Me.Ex_Markboard_3.Index = CType(0, Short)
        Me.Ex_Markboard_3.Level = CType(0, Short)
        Me.Ex_Markboard_3.Location = New System.Drawing.Point(10, 240)
        Me.Ex_Markboard_3.Name = "Ex_Markboard_3"
        Me.Ex_Markboard_3.PanelLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_3.PartNumber = Nothing
        Me.Ex_Markboard_3.Picture = CType(resources.GetObject("Ex_Markboard_3.Picture"), System.Drawing.Image)
        Me.Ex_Markboard_3.Place_Type = CAPPAD.TileTypes.None_PT
        Me.Ex_Markboard_3.Placeable = CType(0, DragButton.PBDragButton.PlacementConstants)
        Me.Ex_Markboard_3.Placed = False
        Me.Ex_Markboard_3.PlacedLeft = 0
        Me.Ex_Markboard_3.PlacedLevel = CType(0, Short)
        Me.Ex_Markboard_3.PlacedLocation = CType(0, DragButton.PBDragButton.PanelLocations)
        Me.Ex_Markboard_3.PlacedTop = 0
        Me.Ex_Markboard_3.Size = New System.Drawing.Size(115, 84)
        Me.Ex_Markboard_3.StackOnLevel = CType(0, Short)
        Me.Ex_Markboard_3.TabIndex = 69
        Me.Ex_Markboard_3.Tag = "3"
        Me.Ex_Markboard_3.TileBottom = 0
        Me.Ex_Markboard_3.TileHeight = CAPPAD.TileHeights.TH_28
        Me.Ex_Markboard_3.Type = CAPPAD.TileTypes.None_PT
        '
        'frmBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 532)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPanelBuilder, belrovo  capture"
        Me.PanelTypeTooBar.ResumeLayout(False)
        Me.PanelTypeTooBar.PerformLayout()
        Me.pnlProperty.ResumeLayout(False)
        Me.pnlProperty.PerformLayout()
        CType(Me.C1DockingTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab.ResumeLayout(False)
        Me.c1dtpPanelTypes.ResumeLayout(False)
        Me.c1dtpProperties.ResumeLayout(False)
        Me.pnlGroup.ResumeLayout(False)
        Me.pnlDesign.ResumeLayout(False)
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.pnlPartnumber0.ResumeLayout(False)
        Me.pnlPartnumber0.PerformLayout()
        CType(Me.lblFrame0OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPartnumber2.ResumeLayout(False)
        Me.pnlPartnumber2.PerformLayout()
        CType(Me.lblFrame2OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPartnumber1.ResumeLayout(False)
        Me.pnlPartnumber1.PerformLayout()
        CType(Me.lblFrame1OPT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlType.ResumeLayout(False)
        Me.pnlTopCap.ResumeLayout(False)
        Me.pnlTopCap.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel_1.ResumeLayout(False)
        Me.OutsidePanel_1.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        Me.BeltwayInsideCutouts.ResumeLayout(False)
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.OutsidePanelTwo.ResumeLayout(False)
        Me.OutsidePanel_raceway.ResumeLayout(False)
        Me.BaseOutsideCutouts.ResumeLayout(False)
        Me.InsidePanel_2.ResumeLayout(False)
        Me.InsidePanel_raceway.ResumeLayout(False)
        Me.BaseInsideCutouts.ResumeLayout(False)
        Me.InsidePanelRaceway.ResumeLayout(False)
        Me.BeltwayOutsideCutouts.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page5.ResumeLayout(False)
        Me.StandardBase.ResumeLayout(False)
        Me.StandardBase.PerformLayout()
        CType(Me.Ex_SPBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SPBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SPBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SPBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SSBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PoweredBase.ResumeLayout(False)
        Me.PoweredBase.PerformLayout()
        CType(Me.Ex_PPBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PPBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PPBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PPBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PSBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PSBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PSBaseFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PSBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_PSBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HardwireBase.ResumeLayout(False)
        Me.HardwireBase.PerformLayout()
        CType(Me.Ex_HBaseFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_HBaseFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_HBaseFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_HBaseFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_HBaseFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.Ex_AddFrame_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Tab_Page1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.mnuPopupTile.ResumeLayout(False)
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
