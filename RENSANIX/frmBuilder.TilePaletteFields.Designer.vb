Partial Class frmBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Wood_1 As CAPPAD
    Friend WithEvents Ex_Wood_2 As CAPPAD
    Friend WithEvents Ex_Wood_3 As CAPPAD
    Friend WithEvents Ex_Wood_4 As CAPPAD
    Friend WithEvents Ex_Slat_0 As CAPPAD
    Friend WithEvents Ex_Power0 As CAPPAD
    Friend WithEvents Ex_Fabric_8 As CAPPAD
    Friend WithEvents Ex_Fabric_7 As CAPPAD
    Friend WithEvents Ex_Fabric_6 As CAPPAD
    Friend WithEvents Ex_Fabric_5 As CAPPAD
    Friend WithEvents Ex_Fabric_4 As CAPPAD
    Friend WithEvents Ex_Fabric_3 As CAPPAD
    Friend WithEvents Ex_Fabric_2 As CAPPAD
    Friend WithEvents Ex_Fabric_1 As CAPPAD
    Friend WithEvents Ex_Fabric_0 As CAPPAD
    Friend WithEvents Ex_Steel4 As CAPPAD
    Friend WithEvents Ex_Steel3 As CAPPAD
    Friend WithEvents Ex_Steel2 As CAPPAD
    Friend WithEvents Ex_Steel1 As CAPPAD
    Friend WithEvents Ex_Steel0 As CAPPAD
    Friend WithEvents BaseOutsideCutouts As System.Windows.Forms.Panel
    Friend WithEvents BaseInsideCutouts As System.Windows.Forms.Panel
    Friend WithEvents BeltwayInsideCutouts As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
