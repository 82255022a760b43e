' Holds the builder form's control arrays, flags and library helper objects; the constructor
' builds designer controls and Dispose frees them before base cleanup.
Imports PBComm
Imports DragButton
Imports PBPrint
Imports System.Math



Partial Public Class frmBuilder
    Inherits System.Windows.Forms.Form

#Region "Component Declarations"

    ''' <summary>
    ''' VB bounds are inclusive, so each of these arrays has ten slots, indexes 0 to 9.
    ''' </summary>
    Dim Pages(9) As RadioButton
    Dim Tab_Page(9) As TabControl
    Dim lblFramePN(2) As Label
    Dim lblFrameOPT(2) As PictureBox
    Dim pnlPartnumber(2) As Panel
    Private Dragging As Boolean = False
    Private Wait As Boolean = False
    Private Text_Note(2) As String
    Dim boolFoundInside(11), boolFoundOutside(11) As Boolean
    Dim intTileInside(11), intTileOutside(11) As Short

    Dim cCursors As New PBComm.cCursor
    Dim cCopy As New PBComm.cCaptureScreen
    Dim CommComponent As New PBComm.cComm

    Dim cPrint As New PBPrint.cPanelTypePreview

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's disposal run even if releasing components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then components.Dispose()
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
