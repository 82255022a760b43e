' Stand-in for ComponentOne's C1.Win.C1Command.C1DockingTab, which no package registry serves:
' a plain Windows Forms TabControl that takes the properties the builders' designer code sets.
' Only Alignment, Padding and SelectedTab act (they are TabControl's own); the look settings are kept.
Imports System.ComponentModel

Public Enum TabSizeModeEnum
    [Default] = 0
    Fit = 1
    FillToEnd = 2
End Enum

Public Enum TabStyleEnum
    [Default] = 0
    Rounded = 1
    Sloping = 2
    Office2003 = 3
    Word2007 = 4
    Office2007 = 5
    Classic = 6
End Enum

Public Enum VisualStyle
    Custom = 0
    System = 1
    Office2007Blue = 2
    Office2007Black = 3
    Office2007Silver = 4
    Classic = 5
End Enum

Public Class C1DockingTab
    Inherits TabControl
    Implements ISupportInitialize

    Public Property BorderStyle As BorderStyle
    Public Property Indent As Integer
    Public Property SelectedTabBold As Boolean
    Public Property TabSizeMode As TabSizeModeEnum
    Public Property TabsSpacing As Integer
    Public Property TabStyle As TabStyleEnum
    Public Property VisualStyle As VisualStyle
    Public Property VisualStyleBase As VisualStyle

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
