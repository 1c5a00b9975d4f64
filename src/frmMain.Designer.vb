<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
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
        Me.lblPuzzleLetter1 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter19 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter18 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter17 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter16 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter15 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter14 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter13 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter12 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter11 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter20 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter10 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter9 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter8 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter7 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter6 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter5 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter4 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter3 = New System.Windows.Forms.Label()
        Me.lblPuzzleLetter2 = New System.Windows.Forms.Label()
        Me.lblClue = New System.Windows.Forms.Label()
        Me.lblPick = New System.Windows.Forms.Label()
        Me.btnLetter1 = New System.Windows.Forms.Button()
        Me.btnLetter6 = New System.Windows.Forms.Button()
        Me.btnLetter7 = New System.Windows.Forms.Button()
        Me.btnLetter8 = New System.Windows.Forms.Button()
        Me.btnLetter9 = New System.Windows.Forms.Button()
        Me.btnLetter17 = New System.Windows.Forms.Button()
        Me.btnLetter16 = New System.Windows.Forms.Button()
        Me.btnLetter18 = New System.Windows.Forms.Button()
        Me.btnLetter26 = New System.Windows.Forms.Button()
        Me.btnLetter25 = New System.Windows.Forms.Button()
        Me.btnLetter15 = New System.Windows.Forms.Button()
        Me.btnLetter24 = New System.Windows.Forms.Button()
        Me.btnLetter23 = New System.Windows.Forms.Button()
        Me.btnLetter22 = New System.Windows.Forms.Button()
        Me.btnLetter21 = New System.Windows.Forms.Button()
        Me.btnLetter20 = New System.Windows.Forms.Button()
        Me.btnLetter19 = New System.Windows.Forms.Button()
        Me.btnLetter14 = New System.Windows.Forms.Button()
        Me.btnLetter13 = New System.Windows.Forms.Button()
        Me.btnLetter12 = New System.Windows.Forms.Button()
        Me.btnLetter11 = New System.Windows.Forms.Button()
        Me.btnLetter10 = New System.Windows.Forms.Button()
        Me.btnLetter5 = New System.Windows.Forms.Button()
        Me.btnLetter4 = New System.Windows.Forms.Button()
        Me.btnLetter3 = New System.Windows.Forms.Button()
        Me.btnLetter2 = New System.Windows.Forms.Button()
        Me.btnSolve = New System.Windows.Forms.Button()
        Me.btnNewGame = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblWinLose = New System.Windows.Forms.Label()
        Me.lblGamesPlayed = New System.Windows.Forms.Label()
        Me.lblGamesWon = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tmrWinLose = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.linLeg2.BorderWidth = 3
        Me.linLeg2.Name = "linLeg2"
        Me.linLeg2.Visible = False
        Me.linLeg2.X1 = 471
        Me.linLeg2.X2 = 512
        Me.linLeg2.Y1 = 170
        Me.linLeg2.Y2 = 214
        Me.linArm1.BorderWidth = 3
        Me.linArm1.Name = "linArm1"
        Me.linArm1.Visible = False
        Me.linArm1.X1 = 414
        Me.linArm1.X2 = 469
        Me.linArm1.Y1 = 140
        Me.linArm1.Y2 = 141
        Me.linLeg1.BorderWidth = 3
        Me.linLeg1.Name = "linLeg1"
        Me.linLeg1.Visible = False
        Me.linLeg1.X1 = 471
        Me.linLeg1.X2 = 436
        Me.linLeg1.Y1 = 172
        Me.linLeg1.Y2 = 213
        Me.linArm2.BorderWidth = 3
        Me.linArm2.Name = "linArm2"
        Me.linArm2.Visible = False
        Me.linArm2.X1 = 474
        Me.linArm2.X2 = 529
        Me.linArm2.Y1 = 141
        Me.linArm2.Y2 = 141
        Me.linTorso.BorderWidth = 3
        Me.linTorso.Name = "linTorso"
        Me.linTorso.Visible = False
        Me.linTorso.X1 = 471
        Me.linTorso.X2 = 472
        Me.linTorso.Y1 = 129
        Me.linTorso.Y2 = 173
        Me.linGallowsBase.BorderWidth = 3
        Me.linGallowsBase.Name = "linGallowsBase"
        Me.linGallowsBase.X1 = 532
        Me.linGallowsBase.X2 = 588
        Me.linGallowsBase.Y1 = 222
        Me.linGallowsBase.Y2 = 222
        Me.linGallows3.BorderWidth = 3
        Me.linGallows3.Name = "linGallows3"
        Me.linGallows3.X1 = 570
        Me.linGallows3.X2 = 572
        Me.linGallows3.Y1 = 64
        Me.linGallows3.Y2 = 219
        Me.linGallows2.BorderWidth = 3
        Me.linGallows2.Name = "linGallows2"
        Me.linGallows2.X1 = 467
        Me.linGallows2.X2 = 571
        Me.linGallows2.Y1 = 65
        Me.linGallows2.Y2 = 64
        Me.linGallows1.BorderWidth = 3
        Me.linGallows1.Name = "linGallows1"
        Me.linGallows1.X1 = 469
        Me.linGallows1.X2 = 470
        Me.linGallows1.Y1 = 64
        Me.linGallows1.Y2 = 87
        Me.shpHead.BorderWidth = 3
        Me.shpHead.Location = New System.Drawing.Point(445, 87)
        Me.shpHead.Name = "shpHead"
        Me.shpHead.Size = New System.Drawing.Size(49, 40)
        Me.shpHead.Visible = False
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpHead, Me.linGallows1, Me.linGallows2, Me.linGallows3, Me.linGallowsBase, Me.linTorso, Me.linArm2, Me.linLeg1, Me.linArm1, Me.linLeg2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(602, 377)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'lblPuzzleLetter1
        '
        Me.lblPuzzleLetter1.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter1.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter1.Location = New System.Drawing.Point(14, 32)
        Me.lblPuzzleLetter1.Name = "lblPuzzleLetter1"
        Me.lblPuzzleLetter1.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter1.TabIndex = 1
        Me.lblPuzzleLetter1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter19
        '
        Me.lblPuzzleLetter19.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter19.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter19.Location = New System.Drawing.Point(294, 72)
        Me.lblPuzzleLetter19.Name = "lblPuzzleLetter19"
        Me.lblPuzzleLetter19.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter19.TabIndex = 2
        Me.lblPuzzleLetter19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter18
        '
        Me.lblPuzzleLetter18.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter18.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter18.Location = New System.Drawing.Point(259, 72)
        Me.lblPuzzleLetter18.Name = "lblPuzzleLetter18"
        Me.lblPuzzleLetter18.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter18.TabIndex = 3
        Me.lblPuzzleLetter18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter17
        '
        Me.lblPuzzleLetter17.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter17.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter17.Location = New System.Drawing.Point(224, 72)
        Me.lblPuzzleLetter17.Name = "lblPuzzleLetter17"
        Me.lblPuzzleLetter17.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter17.TabIndex = 4
        Me.lblPuzzleLetter17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter16
        '
        Me.lblPuzzleLetter16.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter16.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter16.Location = New System.Drawing.Point(189, 72)
        Me.lblPuzzleLetter16.Name = "lblPuzzleLetter16"
        Me.lblPuzzleLetter16.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter16.TabIndex = 5
        Me.lblPuzzleLetter16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter15
        '
        Me.lblPuzzleLetter15.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter15.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter15.Location = New System.Drawing.Point(154, 72)
        Me.lblPuzzleLetter15.Name = "lblPuzzleLetter15"
        Me.lblPuzzleLetter15.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter15.TabIndex = 6
        Me.lblPuzzleLetter15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter14
        '
        Me.lblPuzzleLetter14.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter14.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter14.Location = New System.Drawing.Point(119, 72)
        Me.lblPuzzleLetter14.Name = "lblPuzzleLetter14"
        Me.lblPuzzleLetter14.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter14.TabIndex = 7
        Me.lblPuzzleLetter14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter13
        '
        Me.lblPuzzleLetter13.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter13.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter13.Location = New System.Drawing.Point(84, 72)
        Me.lblPuzzleLetter13.Name = "lblPuzzleLetter13"
        Me.lblPuzzleLetter13.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter13.TabIndex = 8
        Me.lblPuzzleLetter13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter12
        '
        Me.lblPuzzleLetter12.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter12.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter12.Location = New System.Drawing.Point(49, 72)
        Me.lblPuzzleLetter12.Name = "lblPuzzleLetter12"
        Me.lblPuzzleLetter12.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter12.TabIndex = 9
        Me.lblPuzzleLetter12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter11
        '
        Me.lblPuzzleLetter11.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter11.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter11.Location = New System.Drawing.Point(14, 72)
        Me.lblPuzzleLetter11.Name = "lblPuzzleLetter11"
        Me.lblPuzzleLetter11.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter11.TabIndex = 10
        Me.lblPuzzleLetter11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter20
        '
        Me.lblPuzzleLetter20.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter20.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter20.Location = New System.Drawing.Point(329, 72)
        Me.lblPuzzleLetter20.Name = "lblPuzzleLetter20"
        Me.lblPuzzleLetter20.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter20.TabIndex = 11
        Me.lblPuzzleLetter20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter10
        '
        Me.lblPuzzleLetter10.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter10.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter10.Location = New System.Drawing.Point(329, 32)
        Me.lblPuzzleLetter10.Name = "lblPuzzleLetter10"
        Me.lblPuzzleLetter10.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter10.TabIndex = 12
        Me.lblPuzzleLetter10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter9
        '
        Me.lblPuzzleLetter9.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter9.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter9.Location = New System.Drawing.Point(294, 32)
        Me.lblPuzzleLetter9.Name = "lblPuzzleLetter9"
        Me.lblPuzzleLetter9.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter9.TabIndex = 13
        Me.lblPuzzleLetter9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter8
        '
        Me.lblPuzzleLetter8.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter8.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter8.Location = New System.Drawing.Point(259, 32)
        Me.lblPuzzleLetter8.Name = "lblPuzzleLetter8"
        Me.lblPuzzleLetter8.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter8.TabIndex = 14
        Me.lblPuzzleLetter8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter7
        '
        Me.lblPuzzleLetter7.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter7.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter7.Location = New System.Drawing.Point(224, 32)
        Me.lblPuzzleLetter7.Name = "lblPuzzleLetter7"
        Me.lblPuzzleLetter7.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter7.TabIndex = 15
        Me.lblPuzzleLetter7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter6
        '
        Me.lblPuzzleLetter6.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter6.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter6.Location = New System.Drawing.Point(189, 32)
        Me.lblPuzzleLetter6.Name = "lblPuzzleLetter6"
        Me.lblPuzzleLetter6.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter6.TabIndex = 16
        Me.lblPuzzleLetter6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter5
        '
        Me.lblPuzzleLetter5.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter5.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter5.Location = New System.Drawing.Point(154, 32)
        Me.lblPuzzleLetter5.Name = "lblPuzzleLetter5"
        Me.lblPuzzleLetter5.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter5.TabIndex = 17
        Me.lblPuzzleLetter5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter4
        '
        Me.lblPuzzleLetter4.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter4.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter4.Location = New System.Drawing.Point(119, 32)
        Me.lblPuzzleLetter4.Name = "lblPuzzleLetter4"
        Me.lblPuzzleLetter4.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter4.TabIndex = 18
        Me.lblPuzzleLetter4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter3
        '
        Me.lblPuzzleLetter3.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter3.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter3.Location = New System.Drawing.Point(84, 32)
        Me.lblPuzzleLetter3.Name = "lblPuzzleLetter3"
        Me.lblPuzzleLetter3.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter3.TabIndex = 19
        Me.lblPuzzleLetter3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPuzzleLetter2
        '
        Me.lblPuzzleLetter2.BackColor = System.Drawing.Color.White
        Me.lblPuzzleLetter2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPuzzleLetter2.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPuzzleLetter2.Location = New System.Drawing.Point(49, 32)
        Me.lblPuzzleLetter2.Name = "lblPuzzleLetter2"
        Me.lblPuzzleLetter2.Size = New System.Drawing.Size(32, 32)
        Me.lblPuzzleLetter2.TabIndex = 20
        Me.lblPuzzleLetter2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClue
        '
        Me.lblClue.AutoSize = True
        Me.lblClue.BackColor = System.Drawing.Color.Transparent
        Me.lblClue.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClue.ForeColor = System.Drawing.Color.Cyan
        Me.lblClue.Location = New System.Drawing.Point(12, 8)
        Me.lblClue.Name = "lblClue"
        Me.lblClue.Size = New System.Drawing.Size(106, 16)
        Me.lblClue.TabIndex = 21
        Me.lblClue.Text = "Clue: PERSON"
        '
        'lblPick
        '
        Me.lblPick.AutoSize = True
        Me.lblPick.BackColor = System.Drawing.Color.Transparent
        Me.lblPick.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPick.ForeColor = System.Drawing.Color.Cyan
        Me.lblPick.Location = New System.Drawing.Point(12, 156)
        Me.lblPick.Name = "lblPick"
        Me.lblPick.Size = New System.Drawing.Size(95, 16)
        Me.lblPick.TabIndex = 22
        Me.lblPick.Text = "Pick a Letter"
        '
        'btnLetter1
        '
        Me.btnLetter1.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter1.Location = New System.Drawing.Point(12, 184)
        Me.btnLetter1.Name = "btnLetter1"
        Me.btnLetter1.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter1.TabIndex = 23
        Me.btnLetter1.Text = "A"
        Me.btnLetter1.UseVisualStyleBackColor = False
        '
        'btnLetter6
        '
        Me.btnLetter6.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter6.Location = New System.Drawing.Point(228, 180)
        Me.btnLetter6.Name = "btnLetter6"
        Me.btnLetter6.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter6.TabIndex = 24
        Me.btnLetter6.Text = "F"
        Me.btnLetter6.UseVisualStyleBackColor = False
        '
        'btnLetter7
        '
        Me.btnLetter7.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter7.Location = New System.Drawing.Point(276, 184)
        Me.btnLetter7.Name = "btnLetter7"
        Me.btnLetter7.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter7.TabIndex = 25
        Me.btnLetter7.Text = "G"
        Me.btnLetter7.UseVisualStyleBackColor = False
        '
        'btnLetter8
        '
        Me.btnLetter8.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter8.Location = New System.Drawing.Point(320, 180)
        Me.btnLetter8.Name = "btnLetter8"
        Me.btnLetter8.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter8.TabIndex = 26
        Me.btnLetter8.Text = "H"
        Me.btnLetter8.UseVisualStyleBackColor = False
        '
        'btnLetter9
        '
        Me.btnLetter9.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter9.Location = New System.Drawing.Point(364, 184)
        Me.btnLetter9.Name = "btnLetter9"
        Me.btnLetter9.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter9.TabIndex = 27
        Me.btnLetter9.Text = "I"
        Me.btnLetter9.UseVisualStyleBackColor = False
        '
        'btnLetter17
        '
        Me.btnLetter17.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter17.Location = New System.Drawing.Point(320, 228)
        Me.btnLetter17.Name = "btnLetter17"
        Me.btnLetter17.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter17.TabIndex = 28
        Me.btnLetter17.Text = "Q"
        Me.btnLetter17.UseVisualStyleBackColor = False
        '
        'btnLetter16
        '
        Me.btnLetter16.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter16.Location = New System.Drawing.Point(276, 224)
        Me.btnLetter16.Name = "btnLetter16"
        Me.btnLetter16.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter16.TabIndex = 29
        Me.btnLetter16.Text = "P"
        Me.btnLetter16.UseVisualStyleBackColor = False
        '
        'btnLetter18
        '
        Me.btnLetter18.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter18.Location = New System.Drawing.Point(364, 224)
        Me.btnLetter18.Name = "btnLetter18"
        Me.btnLetter18.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter18.TabIndex = 30
        Me.btnLetter18.Text = "R"
        Me.btnLetter18.UseVisualStyleBackColor = False
        '
        'btnLetter26
        '
        Me.btnLetter26.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter26.Location = New System.Drawing.Point(344, 272)
        Me.btnLetter26.Name = "btnLetter26"
        Me.btnLetter26.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter26.TabIndex = 31
        Me.btnLetter26.Text = "Z"
        Me.btnLetter26.UseVisualStyleBackColor = False
        '
        'btnLetter25
        '
        Me.btnLetter25.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter25.Location = New System.Drawing.Point(300, 268)
        Me.btnLetter25.Name = "btnLetter25"
        Me.btnLetter25.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter25.TabIndex = 32
        Me.btnLetter25.Text = "Y"
        Me.btnLetter25.UseVisualStyleBackColor = False
        '
        'btnLetter15
        '
        Me.btnLetter15.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter15.Location = New System.Drawing.Point(232, 228)
        Me.btnLetter15.Name = "btnLetter15"
        Me.btnLetter15.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter15.TabIndex = 33
        Me.btnLetter15.Text = "O"
        Me.btnLetter15.UseVisualStyleBackColor = False
        '
        'btnLetter24
        '
        Me.btnLetter24.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter24.Location = New System.Drawing.Point(256, 272)
        Me.btnLetter24.Name = "btnLetter24"
        Me.btnLetter24.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter24.TabIndex = 34
        Me.btnLetter24.Text = "X"
        Me.btnLetter24.UseVisualStyleBackColor = False
        '
        'btnLetter23
        '
        Me.btnLetter23.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter23.Location = New System.Drawing.Point(212, 268)
        Me.btnLetter23.Name = "btnLetter23"
        Me.btnLetter23.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter23.TabIndex = 35
        Me.btnLetter23.Text = "W"
        Me.btnLetter23.UseVisualStyleBackColor = False
        '
        'btnLetter22
        '
        Me.btnLetter22.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter22.Location = New System.Drawing.Point(168, 272)
        Me.btnLetter22.Name = "btnLetter22"
        Me.btnLetter22.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter22.TabIndex = 36
        Me.btnLetter22.Text = "V"
        Me.btnLetter22.UseVisualStyleBackColor = False
        '
        'btnLetter21
        '
        Me.btnLetter21.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter21.Location = New System.Drawing.Point(120, 268)
        Me.btnLetter21.Name = "btnLetter21"
        Me.btnLetter21.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter21.TabIndex = 37
        Me.btnLetter21.Text = "U"
        Me.btnLetter21.UseVisualStyleBackColor = False
        '
        'btnLetter20
        '
        Me.btnLetter20.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter20.Location = New System.Drawing.Point(76, 272)
        Me.btnLetter20.Name = "btnLetter20"
        Me.btnLetter20.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter20.TabIndex = 38
        Me.btnLetter20.Text = "T"
        Me.btnLetter20.UseVisualStyleBackColor = False
        '
        'btnLetter19
        '
        Me.btnLetter19.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter19.Location = New System.Drawing.Point(32, 268)
        Me.btnLetter19.Name = "btnLetter19"
        Me.btnLetter19.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter19.TabIndex = 39
        Me.btnLetter19.Text = "S"
        Me.btnLetter19.UseVisualStyleBackColor = False
        '
        'btnLetter14
        '
        Me.btnLetter14.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter14.Location = New System.Drawing.Point(188, 224)
        Me.btnLetter14.Name = "btnLetter14"
        Me.btnLetter14.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter14.TabIndex = 40
        Me.btnLetter14.Text = "N"
        Me.btnLetter14.UseVisualStyleBackColor = False
        '
        'btnLetter13
        '
        Me.btnLetter13.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter13.Location = New System.Drawing.Point(144, 228)
        Me.btnLetter13.Name = "btnLetter13"
        Me.btnLetter13.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter13.TabIndex = 41
        Me.btnLetter13.Text = "M"
        Me.btnLetter13.UseVisualStyleBackColor = False
        '
        'btnLetter12
        '
        Me.btnLetter12.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter12.Location = New System.Drawing.Point(100, 224)
        Me.btnLetter12.Name = "btnLetter12"
        Me.btnLetter12.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter12.TabIndex = 42
        Me.btnLetter12.Text = "L"
        Me.btnLetter12.UseVisualStyleBackColor = False
        '
        'btnLetter11
        '
        Me.btnLetter11.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter11.Location = New System.Drawing.Point(56, 228)
        Me.btnLetter11.Name = "btnLetter11"
        Me.btnLetter11.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter11.TabIndex = 43
        Me.btnLetter11.Text = "K"
        Me.btnLetter11.UseVisualStyleBackColor = False
        '
        'btnLetter10
        '
        Me.btnLetter10.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter10.Location = New System.Drawing.Point(12, 224)
        Me.btnLetter10.Name = "btnLetter10"
        Me.btnLetter10.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter10.TabIndex = 44
        Me.btnLetter10.Text = "J"
        Me.btnLetter10.UseVisualStyleBackColor = False
        '
        'btnLetter5
        '
        Me.btnLetter5.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter5.Location = New System.Drawing.Point(188, 184)
        Me.btnLetter5.Name = "btnLetter5"
        Me.btnLetter5.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter5.TabIndex = 45
        Me.btnLetter5.Text = "E"
        Me.btnLetter5.UseVisualStyleBackColor = False
        '
        'btnLetter4
        '
        Me.btnLetter4.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter4.Location = New System.Drawing.Point(144, 180)
        Me.btnLetter4.Name = "btnLetter4"
        Me.btnLetter4.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter4.TabIndex = 46
        Me.btnLetter4.Text = "D"
        Me.btnLetter4.UseVisualStyleBackColor = False
        '
        'btnLetter3
        '
        Me.btnLetter3.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter3.Location = New System.Drawing.Point(100, 184)
        Me.btnLetter3.Name = "btnLetter3"
        Me.btnLetter3.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter3.TabIndex = 47
        Me.btnLetter3.Text = "C"
        Me.btnLetter3.UseVisualStyleBackColor = False
        '
        'btnLetter2
        '
        Me.btnLetter2.BackColor = System.Drawing.Color.Khaki
        Me.btnLetter2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLetter2.Location = New System.Drawing.Point(56, 180)
        Me.btnLetter2.Name = "btnLetter2"
        Me.btnLetter2.Size = New System.Drawing.Size(40, 36)
        Me.btnLetter2.TabIndex = 48
        Me.btnLetter2.Text = "B"
        Me.btnLetter2.UseVisualStyleBackColor = False
        '
        'btnSolve
        '
        Me.btnSolve.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSolve.Location = New System.Drawing.Point(12, 332)
        Me.btnSolve.Name = "btnSolve"
        Me.btnSolve.Size = New System.Drawing.Size(108, 36)
        Me.btnSolve.TabIndex = 49
        Me.btnSolve.Text = "&Solve Puzzle"
        Me.btnSolve.UseVisualStyleBackColor = True
        '
        'btnNewGame
        '
        Me.btnNewGame.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGame.Location = New System.Drawing.Point(156, 332)
        Me.btnNewGame.Name = "btnNewGame"
        Me.btnNewGame.Size = New System.Drawing.Size(108, 36)
        Me.btnNewGame.TabIndex = 50
        Me.btnNewGame.Text = "&New Game"
        Me.btnNewGame.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(300, 332)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 36)
        Me.btnExit.TabIndex = 51
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblWinLose
        '
        Me.lblWinLose.AutoSize = True
        Me.lblWinLose.BackColor = System.Drawing.Color.Transparent
        Me.lblWinLose.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinLose.ForeColor = System.Drawing.Color.Cyan
        Me.lblWinLose.Location = New System.Drawing.Point(164, 124)
        Me.lblWinLose.Name = "lblWinLose"
        Me.lblWinLose.Size = New System.Drawing.Size(212, 41)
        Me.lblWinLose.TabIndex = 52
        Me.lblWinLose.Text = "YOU WIN !!!"
        Me.lblWinLose.Visible = False
        '
        'lblGamesPlayed
        '
        Me.lblGamesPlayed.BackColor = System.Drawing.Color.Black
        Me.lblGamesPlayed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGamesPlayed.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamesPlayed.ForeColor = System.Drawing.Color.Cyan
        Me.lblGamesPlayed.Location = New System.Drawing.Point(548, 308)
        Me.lblGamesPlayed.Name = "lblGamesPlayed"
        Me.lblGamesPlayed.Size = New System.Drawing.Size(44, 24)
        Me.lblGamesPlayed.TabIndex = 53
        Me.lblGamesPlayed.Text = "0"
        Me.lblGamesPlayed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGamesWon
        '
        Me.lblGamesWon.BackColor = System.Drawing.Color.Black
        Me.lblGamesWon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGamesWon.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGamesWon.ForeColor = System.Drawing.Color.Cyan
        Me.lblGamesWon.Location = New System.Drawing.Point(548, 340)
        Me.lblGamesWon.Name = "lblGamesWon"
        Me.lblGamesWon.Size = New System.Drawing.Size(44, 24)
        Me.lblGamesWon.TabIndex = 54
        Me.lblGamesWon.Text = "0"
        Me.lblGamesWon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Cyan
        Me.Label23.Location = New System.Drawing.Point(448, 344)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 16)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "Games Won:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Cyan
        Me.Label24.Location = New System.Drawing.Point(432, 312)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 16)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "Games Played:"
        '
        'tmrWinLose
        '
        Me.tmrWinLose.Interval = 250
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Maroon
        Me.ClientSize = New System.Drawing.Size(602, 377)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lblGamesWon)
        Me.Controls.Add(Me.lblGamesPlayed)
        Me.Controls.Add(Me.lblWinLose)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnNewGame)
        Me.Controls.Add(Me.btnSolve)
        Me.Controls.Add(Me.btnLetter2)
        Me.Controls.Add(Me.btnLetter3)
        Me.Controls.Add(Me.btnLetter4)
        Me.Controls.Add(Me.btnLetter5)
        Me.Controls.Add(Me.btnLetter10)
        Me.Controls.Add(Me.btnLetter11)
        Me.Controls.Add(Me.btnLetter12)
        Me.Controls.Add(Me.btnLetter13)
        Me.Controls.Add(Me.btnLetter14)
        Me.Controls.Add(Me.btnLetter19)
        Me.Controls.Add(Me.btnLetter20)
        Me.Controls.Add(Me.btnLetter21)
        Me.Controls.Add(Me.btnLetter22)
        Me.Controls.Add(Me.btnLetter23)
        Me.Controls.Add(Me.btnLetter24)
        Me.Controls.Add(Me.btnLetter15)
        Me.Controls.Add(Me.btnLetter25)
        Me.Controls.Add(Me.btnLetter26)
        Me.Controls.Add(Me.btnLetter18)
        Me.Controls.Add(Me.btnLetter16)
        Me.Controls.Add(Me.btnLetter17)
        Me.Controls.Add(Me.btnLetter9)
        Me.Controls.Add(Me.btnLetter8)
        Me.Controls.Add(Me.btnLetter7)
        Me.Controls.Add(Me.btnLetter6)
        Me.Controls.Add(Me.btnLetter1)
        Me.Controls.Add(Me.lblPick)
        Me.Controls.Add(Me.lblClue)
        Me.Controls.Add(Me.lblPuzzleLetter2)
        Me.Controls.Add(Me.lblPuzzleLetter3)
        Me.Controls.Add(Me.lblPuzzleLetter4)
        Me.Controls.Add(Me.lblPuzzleLetter5)
        Me.Controls.Add(Me.lblPuzzleLetter6)
        Me.Controls.Add(Me.lblPuzzleLetter7)
        Me.Controls.Add(Me.lblPuzzleLetter8)
        Me.Controls.Add(Me.lblPuzzleLetter9)
        Me.Controls.Add(Me.lblPuzzleLetter10)
        Me.Controls.Add(Me.lblPuzzleLetter20)
        Me.Controls.Add(Me.lblPuzzleLetter11)
        Me.Controls.Add(Me.lblPuzzleLetter12)
        Me.Controls.Add(Me.lblPuzzleLetter13)
        Me.Controls.Add(Me.lblPuzzleLetter14)
        Me.Controls.Add(Me.lblPuzzleLetter15)
        Me.Controls.Add(Me.lblPuzzleLetter16)
        Me.Controls.Add(Me.lblPuzzleLetter17)
        Me.Controls.Add(Me.lblPuzzleLetter18)
        Me.Controls.Add(Me.lblPuzzleLetter19)
        Me.Controls.Add(Me.lblPuzzleLetter1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hangman"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents linLeg2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linArm1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linLeg1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linArm2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linTorso As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallowsBase As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents linGallows1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents shpHead As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lblPuzzleLetter1 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter19 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter18 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter17 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter16 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter15 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter14 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter13 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter12 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter11 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter20 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter10 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter9 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter8 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter7 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter6 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter5 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter4 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter3 As System.Windows.Forms.Label
    Friend WithEvents lblPuzzleLetter2 As System.Windows.Forms.Label
    Friend WithEvents lblClue As System.Windows.Forms.Label
    Friend WithEvents lblPick As System.Windows.Forms.Label
    Friend WithEvents btnLetter1 As System.Windows.Forms.Button
    Friend WithEvents btnLetter6 As System.Windows.Forms.Button
    Friend WithEvents btnLetter7 As System.Windows.Forms.Button
    Friend WithEvents btnLetter8 As System.Windows.Forms.Button
    Friend WithEvents btnLetter9 As System.Windows.Forms.Button
    Friend WithEvents btnLetter17 As System.Windows.Forms.Button
    Friend WithEvents btnLetter16 As System.Windows.Forms.Button
    Friend WithEvents btnLetter18 As System.Windows.Forms.Button
    Friend WithEvents btnLetter26 As System.Windows.Forms.Button
    Friend WithEvents btnLetter25 As System.Windows.Forms.Button
    Friend WithEvents btnLetter15 As System.Windows.Forms.Button
    Friend WithEvents btnLetter24 As System.Windows.Forms.Button
    Friend WithEvents btnLetter23 As System.Windows.Forms.Button
    Friend WithEvents btnLetter22 As System.Windows.Forms.Button
    Friend WithEvents btnLetter21 As System.Windows.Forms.Button
    Friend WithEvents btnLetter20 As System.Windows.Forms.Button
    Friend WithEvents btnLetter19 As System.Windows.Forms.Button
    Friend WithEvents btnLetter14 As System.Windows.Forms.Button
    Friend WithEvents btnLetter13 As System.Windows.Forms.Button
    Friend WithEvents btnLetter12 As System.Windows.Forms.Button
    Friend WithEvents btnLetter11 As System.Windows.Forms.Button
    Friend WithEvents btnLetter10 As System.Windows.Forms.Button
    Friend WithEvents btnLetter5 As System.Windows.Forms.Button
    Friend WithEvents btnLetter4 As System.Windows.Forms.Button
    Friend WithEvents btnLetter3 As System.Windows.Forms.Button
    Friend WithEvents btnLetter2 As System.Windows.Forms.Button
    Friend WithEvents btnSolve As System.Windows.Forms.Button
    Friend WithEvents btnNewGame As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblWinLose As System.Windows.Forms.Label
    Friend WithEvents lblGamesPlayed As System.Windows.Forms.Label
    Friend WithEvents lblGamesWon As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tmrWinLose As System.Windows.Forms.Timer

End Class
