Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_5 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_0 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabG_7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblStackNumber_3 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_3 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkInside_3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_6 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblStackNumber_7 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_7 As System.Windows.Forms.PictureBox
    Friend WithEvents MarkInside_0 As System.Windows.Forms.Label
    Friend WithEvents MarkOutside_0 As System.Windows.Forms.Label
    Friend WithEvents Ex_WoodSet_6 As RENSANIX.CAPPAD
    Friend WithEvents Ex_WoodSet_8 As RENSANIX.CAPPAD
    Friend WithEvents Ex_WoodSet_7 As RENSANIX.CAPPAD
    Friend WithEvents Ex_WoodSet_5 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Markboard_0 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Markboard_1 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Markboard_2 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Markboard_3 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Markboard_4 As RENSANIX.CAPPAD
    Friend WithEvents Ex_Wood_0 As RENSANIX.CAPPAD
End Class
