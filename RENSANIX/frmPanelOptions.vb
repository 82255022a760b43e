' Lets the user choose the cover arrangement for the first entry of the shared cPanel array. On
' load it checks the option button that matches cPanel(0).Cover, sets the group labels from the
' panel type and beltway, and allows the two-blank option only for a standard panel on a standard
' beltway. OK writes the chosen cover back, sets the shared typeChanged flag and marks the dialog
' as accepted. However the form closes, the FormClosed handler then sets the shared Cancel flag
' from that mark, so callers read Cancel after the dialog ends.
Imports System.Windows.Forms
Public Class frmPanelOptions
    ''' <summary>
    ''' Only the OK handler sets this, so the Cancel button, the close box or any other way of
    ''' closing leaves it False and counts as cancelled.
    ''' </summary>
    Dim ok As Boolean
    Private Sub frmPanelOptions_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ok = True Then
            Cancel = False
        Else
            Cancel = True
        End If
    End Sub

    Private Sub frmPanelOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A cover value that matches none of the three cases falls back to two-cover.
        Select Case cPanel(0).Cover
            Case cCAPPanel.CoverType.BB
                BB_twoBlank.Checked = True
            Case cCAPPanel.CoverType.CB
                CB_OneCutOneBlank.Checked = True
            Case cCAPPanel.CoverType.CC
                CC_twoCover.Checked = True
            Case Else
                CC_twoCover.Checked = True
        End Select
        ' Hardwire panels ignore the beltway. If Type matches none of the three branches, the
        ' labels keep their designer text.
        If cPanel(0).Type = cCAPPanel.PanelTypes.Standard Then
            If cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard Then
                BB.Text = "S.BB"
                CC.Text = "S.CC"
                CB.Text = "S.CB"
            Else
                BB.Text = ""
                CC.Text = "P2.CC"
                CB.Text = "P2.CB"
            End If

        ElseIf cPanel(0).Type = cCAPPanel.PanelTypes.Powered Then
            If cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard Then
                BB.Text = ""
                CC.Text = "P1.CC"
                CB.Text = "P1.CB"
            Else
                BB.Text = ""
                CC.Text = "PP.CC"
                CB.Text = "PP.CB"
            End If
        ElseIf cPanel(0).Type = cCAPPanel.PanelTypes.Hardwire Then
            BB.Text = ""
            CC.Text = "H.CC"
            CB.Text = "H.CB"
        End If
        ' If the two-blank option was checked, turning Enabled off raises the EnabledChanged
        ' handler below, which moves the selection to two-cover before it is cleared here.
        If cPanel(0).Type = cCAPPanel.PanelTypes.Standard And cPanel(0).Beltway = cCAPPanel.BeltwayType.Standard Then
            BB_twoBlank.Enabled = True
        Else
            BB_twoBlank.Enabled = False
            BB_twoBlank.Checked = False
        End If

    End Sub

    Private Sub bntOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOK.Click
        ' If no option is checked, Cover stays as it was, but typeChanged is still set.
        If BB_twoBlank.Checked = True Then
            cPanel(0).Cover = cCAPPanel.CoverType.BB
        ElseIf CB_OneCutOneBlank.Checked = True Then
            cPanel(0).Cover = cCAPPanel.CoverType.CB
        ElseIf CC_twoCover.Checked = True Then
            cPanel(0).Cover = cCAPPanel.CoverType.CC
        End If
        typeChanged = True
        ok = True
        Me.Close()
    End Sub

    Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps a valid cover selected whenever two-blank becomes unavailable.
    ''' </summary>
    Private Sub BB_twoBlank_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BB_twoBlank.EnabledChanged
        If BB_twoBlank.Enabled = False Then
            If BB_twoBlank.Checked = True Then
                BB_twoBlank.Checked = False
                CC_twoCover.Checked = True
            End If
        End If
    End Sub

End Class
