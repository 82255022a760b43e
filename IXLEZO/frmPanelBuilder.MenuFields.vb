' Declares the form's context menus, toolbar and main menu as WithEvents fields, so methods in any
' part of this class can attach handlers with Handles clauses.
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Protected WithEvents mnuPopupPanel As System.Windows.Forms.ContextMenuStrip
    Protected WithEvents mnuPopupTile As System.Windows.Forms.ContextMenuStrip
    Protected WithEvents MnuToolBar As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Public, unlike the menus and toolbar, so code outside the form can reach this button
    ''' directly.
    ''' </summary>
    Public WithEvents btHelp As System.Windows.Forms.ToolStripButton
    Protected WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem

End Class
