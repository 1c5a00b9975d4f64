Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblHangman = New System.Windows.Forms.Label()
        Me.lblCopyRight = New System.Windows.Forms.Label()
        Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.linLeg2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linArm1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linLeg1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linArm2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linTorso = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linGallowsBase = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linGallows3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linGallows2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.linGallows1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.shpHead = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.SuspendLayout()
        '
        'lblHangman
        '
        Me.lblHangman.AutoSize = True
        Me.lblHangman.BackColor = System.Drawing.Color.Transparent
        Me.lblHangman.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHangman.ForeColor = System.Drawing.Color.Cyan
        Me.lblHangman.Location = New System.Drawing.Point(113, 8)
        Me.lblHangman.Name = "lblHangman"
        Me.lblHangman.Size = New System.Drawing.Size(273, 56)
        Me.lblHangman.TabIndex = 3
        Me.lblHangman.Text = "HANGMAN"
        Me.lblHangman.Visible = False
        '
        'lblCopyRight
        '
        Me.lblCopyRight.AutoSize = True
        Me.lblCopyRight.BackColor = System.Drawing.Color.Transparent
        Me.lblCopyRight.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyRight.ForeColor = System.Drawing.Color.Cyan
        Me.lblCopyRight.Location = New System.Drawing.Point(96, 268)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(336, 16)
        Me.lblCopyRight.TabIndex = 4
        Me.lblCopyRight.Text = "Copyright © 1999-2013 Example Games Inc."
        Me.lblCopyRight.Visible = False
        '
        'tmrSplash
        '
        Me.tmrSplash.Interval = 1000
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.linLeg2, Me.linArm1, Me.linLeg1, Me.linArm2, Me.linTorso, Me.linGallowsBase, Me.linGallows3, Me.linGallows2, Me.linGallows1, Me.shpHead})
        Me.ShapeContainer1.Size = New System.Drawing.Size(498, 299)
        Me.ShapeContainer1.TabIndex = 5
        Me.ShapeContainer1.TabStop = False
        '
        'linLeg2
        '
        Me.linLeg2.BorderWidth = 3
        Me.linLeg2.Name = "linLeg2"
        Me.linLeg2.Visible = False
        Me.linLeg2.X1 = 233
        Me.linLeg2.X2 = 274
        Me.linLeg2.Y1 = 187
        Me.linLeg2.Y2 = 231
        '
        'linArm1
        '
        Me.linArm1.BorderWidth = 3
        Me.linArm1.Name = "linArm1"
        Me.linArm1.Visible = False
        Me.linArm1.X1 = 176
        Me.linArm1.X2 = 231
        Me.linArm1.Y1 = 157
        Me.linArm1.Y2 = 158
        '
        'linLeg1
        '
        Me.linLeg1.BorderWidth = 3
        Me.linLeg1.Name = "linLeg1"
        Me.linLeg1.Visible = False
        Me.linLeg1.X1 = 233
        Me.linLeg1.X2 = 198
        Me.linLeg1.Y1 = 189
        Me.linLeg1.Y2 = 230
        '
        'linArm2
        '
        Me.linArm2.BorderWidth = 3
        Me.linArm2.Name = "linArm2"
        Me.linArm2.Visible = False
        Me.linArm2.X1 = 236
        Me.linArm2.X2 = 291
        Me.linArm2.Y1 = 158
        Me.linArm2.Y2 = 158
        '
        'linTorso
        '
        Me.linTorso.BorderWidth = 3
        Me.linTorso.Name = "linTorso"
        Me.linTorso.Visible = False
        Me.linTorso.X1 = 233
        Me.linTorso.X2 = 234
        Me.linTorso.Y1 = 146
        Me.linTorso.Y2 = 190
        '
        'linGallowsBase
        '
        Me.linGallowsBase.BorderWidth = 3
        Me.linGallowsBase.Name = "linGallowsBase"
        Me.linGallowsBase.Visible = False
        Me.linGallowsBase.X1 = 304
        Me.linGallowsBase.X2 = 360
        Me.linGallowsBase.Y1 = 238
        Me.linGallowsBase.Y2 = 238
        '
        'linGallows3
        '
        Me.linGallows3.BorderWidth = 3
        Me.linGallows3.Name = "linGallows3"
        Me.linGallows3.Visible = False
        Me.linGallows3.X1 = 332
        Me.linGallows3.X2 = 334
        Me.linGallows3.Y1 = 81
        Me.linGallows3.Y2 = 236
        '
        'linGallows2
        '
        Me.linGallows2.BorderWidth = 3
        Me.linGallows2.Name = "linGallows2"
        Me.linGallows2.Visible = False
        Me.linGallows2.X1 = 229
        Me.linGallows2.X2 = 333
        Me.linGallows2.Y1 = 82
        Me.linGallows2.Y2 = 81
        '
        'linGallows1
        '
        Me.linGallows1.BorderWidth = 3
        Me.linGallows1.Name = "linGallows1"
        Me.linGallows1.Visible = False
        Me.linGallows1.X1 = 231
        Me.linGallows1.X2 = 232
        Me.linGallows1.Y1 = 81
        Me.linGallows1.Y2 = 104
        '
        'shpHead
        '
        Me.shpHead.BorderWidth = 3
        Me.shpHead.Location = New System.Drawing.Point(207, 104)
        Me.shpHead.Name = "shpHead"
        Me.shpHead.Size = New System.Drawing.Size(49, 40)
        Me.shpHead.Visible = False
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(498, 299)
        Me.Controls.Add(Me.lblCopyRight)
        Me.Controls.Add(Me.lblHangman)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSplash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHangman As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents tmrSplash As System.Windows.Forms.Timer
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents shpHead As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents linLeg2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linArm1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linLeg1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linArm2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linTorso As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallowsBase As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows1 As Microsoft.VisualBasic.PowerPacks.LineShape

End Class
