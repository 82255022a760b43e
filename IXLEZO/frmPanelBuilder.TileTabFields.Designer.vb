Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Tackable18 As BRASADEX
    Friend WithEvents Ex_Tackable12 As BRASADEX
    Friend WithEvents Ex_Tackable6 As BRASADEX
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents ex_Metal6 As BRASADEX
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ex_PowerAccess_PPB As BRASADEX
    Friend WithEvents Ex_PowerAccess_NPPB As BRASADEX
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ex_BlankPowerData As BRASADEX
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Ex_PowerData_PPB As BRASADEX
    Friend WithEvents Ex_PowerData_NPPB As BRASADEX
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents TabG_12 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_5 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_11 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_2 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_1 As System.Windows.Forms.RadioButton
    Friend WithEvents Insidepanel_raceway As System.Windows.Forms.PictureBox
    Friend WithEvents OutsidePanel_Raceway As System.Windows.Forms.PictureBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_0 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_12 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_11 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_10 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_9 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_8 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_7 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_6 As System.Windows.Forms.Label

End Class
