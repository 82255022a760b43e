''' <summary>
''' Asks which full-height tiles go on a full-height stacker: fabric or veneer on the left face and
''' on the right face. OK sets mTileInfo.FH_Type and FH_Height (the height the top stacker frame
''' takes: 10'' tiles on a 6'' stacker, 14'' tiles on a 12'' one); Cancel sets FH_Canceled.
''' </summary>
Public Class frmFullHeightOptions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four options share one container, so checking one clears the others; Fabric/Fabric
    ''' starts checked, and the Else branch below is what picks it.
    ''' </summary>
    Friend WithEvents optFabricFabric, optVeneerVeneer, optFabricVeneer, optVeneerFabric As RadioButton
    Friend WithEvents btOK, btCancel As Button

    Public Sub New()
        Text = "Full Height Tiles"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        MaximizeBox = False : MinimizeBox = False : ShowInTaskbar = False
        ClientSize = New Size(250, 160)
        optFabricFabric = New RadioButton With {.Name = "optFabricFabric", .Text = "Fabric left, Fabric right", .Location = New Point(12, 10), .AutoSize = True, .Checked = True}
        optVeneerVeneer = New RadioButton With {.Name = "optVeneerVeneer", .Text = "Veneer left, Veneer right", .Location = New Point(12, 35), .AutoSize = True}
        optFabricVeneer = New RadioButton With {.Name = "optFabricVeneer", .Text = "Fabric left, Veneer right", .Location = New Point(12, 60), .AutoSize = True}
        optVeneerFabric = New RadioButton With {.Name = "optVeneerFabric", .Text = "Veneer left, Fabric right", .Location = New Point(12, 85), .AutoSize = True}
        ' Each button's DialogResult closes the modal form and sets its result with no click
        ' handler; FormClosed then reads that result.
        btOK = New Button With {.Name = "btOK", .Text = "OK", .Location = New Point(80, 122), .DialogResult = DialogResult.OK}
        btCancel = New Button With {.Name = "btCancel", .Text = "Cancel", .Location = New Point(163, 122), .DialogResult = DialogResult.Cancel}
        Controls.AddRange(New Control() {optFabricFabric, optVeneerVeneer, optFabricVeneer, optVeneerFabric, btOK, btCancel})
        AcceptButton = btOK
        CancelButton = btCancel
    End Sub

    Private Sub frmFullHeightOptions_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing by the title bar or Esc also counts as a cancel, since DialogResult is then not
        ' OK; FH_Height keeps its old value on cancel.
        If DialogResult <> DialogResult.OK Then
            FH_Type = FullHeightType.FH_Canceled
            Exit Sub
        End If
        If optVeneerVeneer.Checked Then
            FH_Type = FullHeightType.FH_Veneer_Veneer
        ElseIf optFabricVeneer.Checked Then
            FH_Type = FullHeightType.FH_Fbrc_Veneer
        ElseIf optVeneerFabric.Checked Then
            FH_Type = FullHeightType.FH_Veneer_Fbrc
        Else
            FH_Type = FullHeightType.FH_Fbrc_Fbrc
        End If
        ' cPanel(0).StackOnCount indexes the topmost stacked frame, and only its height matters.
        ' Example: a top frame of PH_6 gives TH_10, while any other height gives TH_14.
        If cPanel(cPanel(0).StackOnCount).pHeight = cOBMEVEXPanel.PanelHeights.PH_6 Then
            FH_Height = BRASADEX.TileHeights.TH_10
        Else
            FH_Height = BRASADEX.TileHeights.TH_14
        End If
    End Sub
End Class
