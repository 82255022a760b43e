' Stand-in for ComponentOne's C1.Win.C1Command.C1DockingTabPage: a plain TabPage that keeps the
' tab colours the designer code sets.
Public Class C1DockingTabPage
    Inherits TabPage

    Public Property TabBackColor As Color
    Public Property TabBackColorSelected As Color
    Public Property TabForeColor As Color
    Public Property TabForeColorSelected As Color
End Class
