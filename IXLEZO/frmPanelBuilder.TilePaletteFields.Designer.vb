Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ex_Acoustic36 As BRASADEX
    Friend WithEvents ex_Acoustic30 As BRASADEX
    Friend WithEvents ex_Acoustic24 As BRASADEX
    Friend WithEvents ex_Acoustic18 As BRASADEX
    Friend WithEvents ex_Acoustic12 As BRASADEX
    Friend WithEvents ex_Acoustic6 As BRASADEX
    Friend WithEvents Ex_PerforatedSteel36 As BRASADEX
    Friend WithEvents Ex_PerforatedSteel30 As BRASADEX
    Friend WithEvents Ex_PerforatedSteel24 As BRASADEX
    Friend WithEvents Ex_Window36 As BRASADEX
    Friend WithEvents Ex_Window30 As BRASADEX
    Friend WithEvents Ex_Window24 As BRASADEX
    Friend WithEvents Ex_Window18 As BRASADEX
    Friend WithEvents Ex_Window12 As BRASADEX
    Friend WithEvents pnlProperty As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents cboTypes As System.Windows.Forms.ComboBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents txtPanelTypeDescription As System.Windows.Forms.TextBox
    Friend WithEvents PanelTypeTooBar As System.Windows.Forms.ToolStrip
    Friend WithEvents btnOpenPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSavePanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPreviewPanelType As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuDeleteType As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuRefreshType As System.Windows.Forms.ToolStripButton
    Friend WithEvents C1DockingTab As C1.Win.C1Command.C1DockingTab
    Friend WithEvents c1dtpPanelTypes As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents lstTypesList As System.Windows.Forms.ListBox
    Friend WithEvents c1dtpProperties As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents lblProperties As System.Windows.Forms.Label

End Class
