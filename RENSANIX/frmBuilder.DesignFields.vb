' Declares the panels, height labels and tab control held by this part of the form as WithEvents
' fields, so handlers elsewhere in the class can bind to their events through Handles clauses.
Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form
#Region " Form Designer Generated Code "

    Public WithEvents InsidePanel_2 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents picHeightBox As System.Windows.Forms.Panel
    Public WithEvents lblStackHeight As System.Windows.Forms.Label
    Public WithEvents lblBaseHeight As System.Windows.Forms.Label
    Public WithEvents LabelStackHeight As System.Windows.Forms.Label
    Public WithEvents LabelBaseHeight As System.Windows.Forms.Label
    Public WithEvents lblTotalHeight As System.Windows.Forms.Label
    Public WithEvents LabelTotalHeight As System.Windows.Forms.Label
    ''' <summary>
    ''' Typed as a whole TabControl, not a single TabPage.
    ''' </summary>
    Public WithEvents Tab_Page8 As System.Windows.Forms.TabControl

#End Region
End Class
