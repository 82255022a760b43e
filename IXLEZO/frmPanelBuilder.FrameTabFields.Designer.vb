Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents _lblComm_3 As System.Windows.Forms.Label
    Friend WithEvents TabPage_FillerFrame As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_FullheightFrame As System.Windows.Forms.TabPage
    Public WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Ex_FHFFrame8 As System.Windows.Forms.PictureBox
    Public WithEvents Label153 As System.Windows.Forms.Label
    Public WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents TabG_9 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_10 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_4 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlPartnumber0 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame0PN As System.Windows.Forms.Label
    Friend WithEvents lblFrame0OPT As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPartnumber2 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame2OPT As System.Windows.Forms.PictureBox
    Friend WithEvents lblFrame2PN As System.Windows.Forms.Label
    Friend WithEvents pnlPartnumber1 As System.Windows.Forms.Panel
    Friend WithEvents lblFrame1OPT As System.Windows.Forms.PictureBox
    Friend WithEvents lblFrame1PN As System.Windows.Forms.Label
    Friend WithEvents lblPanelTypeName As System.Windows.Forms.Label
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Friend WithEvents pnlTopCap As System.Windows.Forms.Panel
    Friend WithEvents picTopTrimOption As System.Windows.Forms.PictureBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lblTopCap As System.Windows.Forms.Label
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Friend WithEvents InsideStackOn_0 As System.Windows.Forms.Label
    Friend WithEvents InsideStackOn_1 As System.Windows.Forms.Label
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Friend WithEvents OutsideStackOn_0 As System.Windows.Forms.Label
    Friend WithEvents OutsideStackOn_1 As System.Windows.Forms.Label
    Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents MarkInside_3 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_1 As System.Windows.Forms.Label
    Friend WithEvents MarkInside_2 As System.Windows.Forms.Label
    Friend WithEvents pnlSideLabel As System.Windows.Forms.Panel
    Friend WithEvents lblOutside As System.Windows.Forms.Label
    Friend WithEvents lblInside As System.Windows.Forms.Label
End Class
