<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPanelOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelOptions))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CB_OutsideCutInsideBlank = New System.Windows.Forms.RadioButton()
        Me.CB_InsideCutOutsideBlank = New System.Windows.Forms.RadioButton()
        Me.CC_twoCover = New System.Windows.Forms.RadioButton()
        Me.BB_twoBlank = New System.Windows.Forms.RadioButton()
        Me.bntOK = New System.Windows.Forms.Button()
        Me.bntCancel = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.BB = New System.Windows.Forms.Label()
        Me.CC = New System.Windows.Forms.Label()
        Me.CB = New System.Windows.Forms.Label()
        Me.CB_OneCutOneBlank = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CB_OneCutOneBlank)
        Me.GroupBox1.Controls.Add(Me.CB)
        Me.GroupBox1.Controls.Add(Me.bntCancel)
        Me.GroupBox1.Controls.Add(Me.CC_twoCover)
        Me.GroupBox1.Controls.Add(Me.bntOK)
        Me.GroupBox1.Controls.Add(Me.CC)
        Me.GroupBox1.Controls.Add(Me.BB_twoBlank)
        Me.GroupBox1.Controls.Add(Me.BB)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 165)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Base Cover Option"
        '
        'CB_OutsideCutInsideBlank
        '
        Me.CB_OutsideCutInsideBlank.AutoSize = True
        Me.CB_OutsideCutInsideBlank.Location = New System.Drawing.Point(533, 160)
        Me.CB_OutsideCutInsideBlank.Name = "CB_OutsideCutInsideBlank"
        Me.CB_OutsideCutInsideBlank.Size = New System.Drawing.Size(275, 17)
        Me.CB_OutsideCutInsideBlank.TabIndex = 3
        Me.CB_OutsideCutInsideBlank.Text = "Outside  Cover with Cutouts, Inside Cover no Cutouts"
        Me.CB_OutsideCutInsideBlank.UseVisualStyleBackColor = True
        '
        'CB_InsideCutOutsideBlank
        '
        Me.CB_InsideCutOutsideBlank.AutoSize = True
        Me.CB_InsideCutOutsideBlank.Location = New System.Drawing.Point(533, 137)
        Me.CB_InsideCutOutsideBlank.Name = "CB_InsideCutOutsideBlank"
        Me.CB_InsideCutOutsideBlank.Size = New System.Drawing.Size(275, 17)
        Me.CB_InsideCutOutsideBlank.TabIndex = 2
        Me.CB_InsideCutOutsideBlank.Text = "Inside  Cover with Cutouts, Outside Cover no Cutouts"
        Me.CB_InsideCutOutsideBlank.UseVisualStyleBackColor = True
        '
        'CC_twoCover
        '
        Me.CC_twoCover.AutoSize = True
        Me.CC_twoCover.Checked = True
        Me.CC_twoCover.Location = New System.Drawing.Point(52, 58)
        Me.CC_twoCover.Name = "CC_twoCover"
        Me.CC_twoCover.Size = New System.Drawing.Size(146, 17)
        Me.CC_twoCover.TabIndex = 1
        Me.CC_twoCover.TabStop = True
        Me.CC_twoCover.Text = "Two Covers With Cutouts"
        Me.CC_twoCover.UseVisualStyleBackColor = True
        '
        'BB_twoBlank
        '
        Me.BB_twoBlank.AutoSize = True
        Me.BB_twoBlank.Location = New System.Drawing.Point(52, 27)
        Me.BB_twoBlank.Name = "BB_twoBlank"
        Me.BB_twoBlank.Size = New System.Drawing.Size(171, 17)
        Me.BB_twoBlank.TabIndex = 0
        Me.BB_twoBlank.Text = "Two Blank Covers No Cutouts "
        Me.BB_twoBlank.UseVisualStyleBackColor = True
        '
        'bntOK
        '
        Me.bntOK.Location = New System.Drawing.Point(163, 125)
        Me.bntOK.Name = "bntOK"
        Me.bntOK.Size = New System.Drawing.Size(60, 26)
        Me.bntOK.TabIndex = 1
        Me.bntOK.Text = "OK"
        Me.bntOK.UseVisualStyleBackColor = True
        '
        'bntCancel
        '
        Me.bntCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bntCancel.Location = New System.Drawing.Point(244, 125)
        Me.bntCancel.Name = "bntCancel"
        Me.bntCancel.Size = New System.Drawing.Size(60, 26)
        Me.bntCancel.TabIndex = 2
        Me.bntCancel.Text = "Cancel"
        Me.bntCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton5)
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Location = New System.Drawing.Point(533, 37)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(419, 79)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Beltway Option"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(18, 55)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(107, 17)
        Me.RadioButton5.TabIndex = 1
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Powered Beltway"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(18, 25)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(108, 17)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Standard Beltway"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'BB
        '
        Me.BB.AutoSize = True
        Me.BB.ForeColor = System.Drawing.Color.Blue
        Me.BB.Location = New System.Drawing.Point(6, 29)
        Me.BB.Name = "BB"
        Me.BB.Size = New System.Drawing.Size(31, 13)
        Me.BB.TabIndex = 4
        Me.BB.Text = "S.BB"
        '
        'CC
        '
        Me.CC.AutoSize = True
        Me.CC.ForeColor = System.Drawing.Color.Blue
        Me.CC.Location = New System.Drawing.Point(6, 60)
        Me.CC.Name = "CC"
        Me.CC.Size = New System.Drawing.Size(31, 13)
        Me.CC.TabIndex = 5
        Me.CC.Text = "S.CC"
        '
        'CB
        '
        Me.CB.AutoSize = True
        Me.CB.ForeColor = System.Drawing.Color.Blue
        Me.CB.Location = New System.Drawing.Point(6, 91)
        Me.CB.Name = "CB"
        Me.CB.Size = New System.Drawing.Size(31, 13)
        Me.CB.TabIndex = 6
        Me.CB.Text = "S.CB"
        '
        'CB_OneCutOneBlank
        '
        Me.CB_OneCutOneBlank.AutoSize = True
        Me.CB_OneCutOneBlank.Location = New System.Drawing.Point(52, 89)
        Me.CB_OneCutOneBlank.Name = "CB_OneCutOneBlank"
        Me.CB_OneCutOneBlank.Size = New System.Drawing.Size(252, 17)
        Me.CB_OneCutOneBlank.TabIndex = 7
        Me.CB_OneCutOneBlank.Text = "One Cover With Cutouts, One Blank No Cutouts"
        Me.CB_OneCutOneBlank.UseVisualStyleBackColor = True
        '
        'frmPanelOptions
        '
        Me.AcceptButton = Me.bntOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bntCancel
        Me.ClientSize = New System.Drawing.Size(340, 181)
        Me.Controls.Add(Me.CB_OutsideCutInsideBlank)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CB_InsideCutOutsideBlank)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPanelOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Base Frame Options"
        Me.TopMost = True
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB_InsideCutOutsideBlank As System.Windows.Forms.RadioButton
    Friend WithEvents CC_twoCover As System.Windows.Forms.RadioButton
    Friend WithEvents BB_twoBlank As System.Windows.Forms.RadioButton
    Friend WithEvents bntOK As System.Windows.Forms.Button
    Friend WithEvents bntCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents CB_OutsideCutInsideBlank As System.Windows.Forms.RadioButton
    Friend WithEvents CB_OneCutOneBlank As System.Windows.Forms.RadioButton
    Friend WithEvents CB As System.Windows.Forms.Label
    Friend WithEvents CC As System.Windows.Forms.Label
    Friend WithEvents BB As System.Windows.Forms.Label
End Class
