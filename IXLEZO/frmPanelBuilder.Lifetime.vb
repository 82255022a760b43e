' Holds the panel builder form's shared state (fixed-size arrays of controls, drag and wait flags,
' and helper objects) with its construction and disposal. The constructor runs the designer's
' InitializeComponent, and Dispose releases the components container before the base form.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Variables"

    'Required by the Windows Form Designer

    Private Pages(15) As RadioButton
    ''' <summary>
    ''' In Visual Basic the number is the upper bound, so (15) gives 16 slots, indexed 0 through 15,
    ''' each starting as Nothing.
    ''' </summary>
    Private Tab_Page(15) As TabControl
    Private lblFramePN(2) As Label
    Private lblFrameOPT(2) As PictureBox

    Private pnlPartnumber(2) As Panel

    Private Dragging As Boolean = False
    Private Wait As Boolean = False
    Private Text_Note(2) As String

    Private boolFoundInside(17) As Boolean
    Private boolFoundOutside(17) As Boolean
    Private intTileInside(17) As Short
    Private intTileOutside(17) As Short
    Private cCursors As New PBComm.cCursor
    Private cCopy As New PBComm.cCaptureScreen
    Private cmm As New PBComm.cComm

    Private cPrint As New PBPrint.cPanelTypePreview
#End Region

#Region "Declaration"

    Private InsideFiler(3) As Panel
    Private OutsideFiler(3) As Panel

    Private MarkInside(13) As Label
    Private MarkOutside(13) As Label

    Private lblStackNumber(13) As Label
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose, and only when a components
            ' container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form still disposes even if releasing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
