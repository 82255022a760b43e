<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BRASADEX
    Inherits DragButton.PBDragButton

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Required by the Windows Form Designer
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOption
        '
        Me.picOption.Image = Global.IXLEZO.My.Resources.Resources.Incomplete
        Me.picOption.Location = New System.Drawing.Point(95, 2)
        Me.picOption.Size = New System.Drawing.Size(13, 13)
        '
        'lnLeft
        '
        Me.lnLeft.Size = New System.Drawing.Size(1, 17)
        '
        'lnTop
        '
        Me.lnTop.Size = New System.Drawing.Size(113, 1)
        '
        'lnRight
        '
        Me.lnRight.Location = New System.Drawing.Point(114, 0)
        Me.lnRight.Size = New System.Drawing.Size(1, 18)
        '
        'lnBottom
        '
        Me.lnBottom.Location = New System.Drawing.Point(0, 17)
        Me.lnBottom.Size = New System.Drawing.Size(114, 1)
        '
        'BRASADEX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Name = "BRASADEX"
        Me.Size = New System.Drawing.Size(115, 18)
        CType(Me.picOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

End Class
