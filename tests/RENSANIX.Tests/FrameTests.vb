Public Class FrameTests
    ''' <summary>Presses the left button on a palette box, as a click does.</summary>
    Private Shared Sub Press(f As Form, box As Control)
        f.BeginInvoke(New Action(Sub() Invoke(box, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))))
    End Sub

    <Fact>
    Public Sub BaseFrameFromPaletteGoesThroughPanelOptions()
        WriteHostKeys("RENSANIX", NewProject(), "CAP")
        Dim f As RENSANIX.frmBuilder = Nothing
        Dim partNumber As String = Nothing, frameHeight As Integer, afterCancel As RENSANIX.cCAPPanel.PanelHeights
        Answer(Function()
                   f = OpenForm(Of RENSANIX.frmBuilder)()
                   If f Is Nothing OrElse RENSANIX.mDeclare.cPanel(0) Is Nothing Then Return False
                   Press(f, Field(Of PictureBox)(f, "Ex_SSBaseFrame_1"))
                   Return True
               End Function,
               Function()
                   ' The cover chosen here goes into the frame's part number.
                   Dim o = OpenForm(Of RENSANIX.frmPanelOptions)()
                   If o Is Nothing Then Return False
                   Field(Of RadioButton)(o, "CC_twoCover").Checked = True
                   Field(Of Button)(o, "bntOK").PerformClick()
                   Return True
               End Function,
               Function()
                   If OpenForm(Of RENSANIX.frmPanelOptions)() IsNot Nothing OrElse Not RENSANIX.mDeclare.Outsidepanel(0).Visible Then Return False
                   partNumber = Field(Of Label)(f, "lblFrame0PN").Text
                   frameHeight = RENSANIX.mDeclare.Outsidepanel(0).Height
                   Press(f, Field(Of PictureBox)(f, "Ex_HBaseFrame_3"))
                   Return True
               End Function,
               Function()
                   Dim o = OpenForm(Of RENSANIX.frmPanelOptions)()
                   If o Is Nothing Then Return False
                   Field(Of Button)(o, "bntCancel").PerformClick()
                   Return True
               End Function,
               Function()
                   If OpenForm(Of RENSANIX.frmPanelOptions)() IsNot Nothing Then Return False
                   afterCancel = RENSANIX.mDeclare.cPanel(0).pHeight
                   RENSANIX.mDeclare.typeChanged = False
                   f.Close()
                   Return True
               End Function)
        Call New RENSANIX.cPBCAP().LaunchPanelBuilder(False)
        Assert.Equal("C8FRxx42.S.CC", partNumber)
        ' A 42'' base frame is drawn 3 pixels to the inch above its 6'' beltway: 36'' of tiles.
        Assert.Equal(36 * 3, frameHeight)
        ' Cancel in the options keeps the frame that was there.
        Assert.Equal(RENSANIX.cCAPPanel.PanelHeights.PH_42, afterCancel)
        Assert.False(RENSANIX.mDeclare.Cancel)
    End Sub
End Class
