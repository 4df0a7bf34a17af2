Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGame))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.shpSlow2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpShield2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpLaser2 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpSlow = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpCube2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpBig1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpBig2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpLaserIcon = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpShieldIcon = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpLaserCube = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpLaser = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpShield = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.shpCube5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube7 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube9 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube8 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.shpCube1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.tmrMove = New System.Windows.Forms.Timer(Me.components)
        Me.tmrInsane = New System.Windows.Forms.Timer(Me.components)
        Me.btnNew = New System.Windows.Forms.Button()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.btnResume = New System.Windows.Forms.Button()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblOvertime2 = New System.Windows.Forms.Label()
        Me.lblHyper2 = New System.Windows.Forms.Label()
        Me.lblHyper = New System.Windows.Forms.Label()
        Me.lblOvertime = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.tmrScore = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFlash = New System.Windows.Forms.Timer(Me.components)
        Me.tmrShield = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLaserFired = New System.Windows.Forms.Timer(Me.components)
        Me.tmrLaser = New System.Windows.Forms.Timer(Me.components)
        Me.lblItemShield = New System.Windows.Forms.Label()
        Me.lblR = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.lblI = New System.Windows.Forms.Label()
        Me.lblN = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblO = New System.Windows.Forms.Label()
        Me.lblW = New System.Windows.Forms.Label()
        Me.lblItemLaser = New System.Windows.Forms.Label()
        Me.btnMute = New System.Windows.Forms.Button()
        Me.lblPaused = New System.Windows.Forms.Label()
        Me.btnFocus = New System.Windows.Forms.Button()
        Me.tmrBlockSpeed = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.tmrSlowdown = New System.Windows.Forms.Timer(Me.components)
        Me.btnNormal = New System.Windows.Forms.Button()
        Me.btnHard = New System.Windows.Forms.Button()
        Me.lblNormal = New System.Windows.Forms.Label()
        Me.lblHard = New System.Windows.Forms.Label()
        Me.btnScores = New System.Windows.Forms.Button()
        Me.lblLoading = New System.Windows.Forms.Label()
        Me.lblPower = New System.Windows.Forms.Label()
        Me.tmrSplitSecond = New System.Windows.Forms.Timer(Me.components)
        Me.btnInstructions = New System.Windows.Forms.Button()
        Me.lblCover = New System.Windows.Forms.Label()
        Me.lblAuthors = New System.Windows.Forms.Label()
        Me.picShip = New System.Windows.Forms.PictureBox()
        Me.lblCountdown = New System.Windows.Forms.Label()
        Me.lblWraparound = New System.Windows.Forms.Label()
        CType(Me.picShip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shpSlow2, Me.shpShield2, Me.shpLaser2, Me.shpSlow, Me.shpCube2, Me.shpBig1, Me.shpBig2, Me.shpLaserIcon, Me.shpShieldIcon, Me.shpLaserCube, Me.shpLaser, Me.shpShield, Me.shpCube5, Me.shpCube6, Me.shpCube7, Me.shpCube9, Me.shpCube8, Me.shpCube3, Me.shpCube4, Me.shpCube1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(494, 728)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'shpSlow2
        '
        Me.shpSlow2.BackColor = System.Drawing.Color.Red
        Me.shpSlow2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpSlow2.BorderColor = System.Drawing.Color.DarkRed
        Me.shpSlow2.BorderWidth = 3
        Me.shpSlow2.Enabled = False
        Me.shpSlow2.FillColor = System.Drawing.Color.Red
        Me.shpSlow2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpSlow2.Location = New System.Drawing.Point(227, 190)
        Me.shpSlow2.Name = "shpSlow2"
        Me.shpSlow2.Size = New System.Drawing.Size(38, 38)
        Me.shpSlow2.Visible = False
        '
        'shpShield2
        '
        Me.shpShield2.BackColor = System.Drawing.Color.Cyan
        Me.shpShield2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpShield2.BorderColor = System.Drawing.Color.DarkCyan
        Me.shpShield2.BorderWidth = 3
        Me.shpShield2.Enabled = False
        Me.shpShield2.FillColor = System.Drawing.Color.Cyan
        Me.shpShield2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpShield2.Location = New System.Drawing.Point(91, 227)
        Me.shpShield2.Name = "shpShield2"
        Me.shpShield2.Size = New System.Drawing.Size(38, 38)
        Me.shpShield2.Visible = False
        '
        'shpLaser2
        '
        Me.shpLaser2.BackColor = System.Drawing.Color.Yellow
        Me.shpLaser2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpLaser2.BorderColor = System.Drawing.Color.Goldenrod
        Me.shpLaser2.BorderWidth = 3
        Me.shpLaser2.Enabled = False
        Me.shpLaser2.FillColor = System.Drawing.Color.Yellow
        Me.shpLaser2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpLaser2.Location = New System.Drawing.Point(364, 227)
        Me.shpLaser2.Name = "shpLaser2"
        Me.shpLaser2.Size = New System.Drawing.Size(38, 38)
        Me.shpLaser2.Visible = False
        '
        'shpSlow
        '
        Me.shpSlow.BackColor = System.Drawing.Color.Red
        Me.shpSlow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpSlow.BorderColor = System.Drawing.Color.DarkRed
        Me.shpSlow.BorderWidth = 3
        Me.shpSlow.Enabled = False
        Me.shpSlow.FillColor = System.Drawing.Color.Red
        Me.shpSlow.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpSlow.Location = New System.Drawing.Point(227, 190)
        Me.shpSlow.Name = "shpSlow"
        Me.shpSlow.Size = New System.Drawing.Size(38, 38)
        Me.shpSlow.Visible = False
        '
        'shpCube2
        '
        Me.shpCube2.AccessibleDescription = ""
        Me.shpCube2.BackColor = System.Drawing.Color.Lime
        Me.shpCube2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube2.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube2.BorderWidth = 3
        Me.shpCube2.Enabled = False
        Me.shpCube2.FillColor = System.Drawing.Color.Lime
        Me.shpCube2.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube2.Location = New System.Drawing.Point(2, 376)
        Me.shpCube2.Name = "shpCube2"
        Me.shpCube2.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube2.Size = New System.Drawing.Size(38, 38)
        Me.shpCube2.Visible = False
        '
        'shpBig1
        '
        Me.shpBig1.BackColor = System.Drawing.Color.Lime
        Me.shpBig1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpBig1.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpBig1.BorderWidth = 5
        Me.shpBig1.Enabled = False
        Me.shpBig1.FillColor = System.Drawing.Color.Lime
        Me.shpBig1.FillGradientColor = System.Drawing.Color.Lime
        Me.shpBig1.Location = New System.Drawing.Point(2, 200)
        Me.shpBig1.Name = "shpBig1"
        Me.shpBig1.SelectionColor = System.Drawing.Color.Lime
        Me.shpBig1.Size = New System.Drawing.Size(60, 150)
        Me.shpBig1.Visible = False
        '
        'shpBig2
        '
        Me.shpBig2.BackColor = System.Drawing.Color.Lime
        Me.shpBig2.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpBig2.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpBig2.BorderWidth = 5
        Me.shpBig2.Enabled = False
        Me.shpBig2.FillColor = System.Drawing.Color.Lime
        Me.shpBig2.FillGradientColor = System.Drawing.Color.Lime
        Me.shpBig2.Location = New System.Drawing.Point(431, 200)
        Me.shpBig2.Name = "shpBig2"
        Me.shpBig2.SelectionColor = System.Drawing.Color.Lime
        Me.shpBig2.Size = New System.Drawing.Size(60, 150)
        Me.shpBig2.Visible = False
        '
        'shpLaserIcon
        '
        Me.shpLaserIcon.BackColor = System.Drawing.Color.Yellow
        Me.shpLaserIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpLaserIcon.BorderColor = System.Drawing.Color.Goldenrod
        Me.shpLaserIcon.BorderWidth = 3
        Me.shpLaserIcon.Enabled = False
        Me.shpLaserIcon.FillColor = System.Drawing.Color.Yellow
        Me.shpLaserIcon.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpLaserIcon.Location = New System.Drawing.Point(226, 66)
        Me.shpLaserIcon.Name = "shpLaserIcon"
        Me.shpLaserIcon.SelectionColor = System.Drawing.Color.Lime
        Me.shpLaserIcon.Size = New System.Drawing.Size(40, 23)
        Me.shpLaserIcon.Visible = False
        '
        'shpShieldIcon
        '
        Me.shpShieldIcon.BackColor = System.Drawing.Color.Cyan
        Me.shpShieldIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpShieldIcon.BorderColor = System.Drawing.Color.DarkCyan
        Me.shpShieldIcon.BorderWidth = 3
        Me.shpShieldIcon.Enabled = False
        Me.shpShieldIcon.FillColor = System.Drawing.Color.Cyan
        Me.shpShieldIcon.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpShieldIcon.Location = New System.Drawing.Point(227, 58)
        Me.shpShieldIcon.Name = "shpShieldIcon"
        Me.shpShieldIcon.Size = New System.Drawing.Size(38, 38)
        Me.shpShieldIcon.Visible = False
        '
        'shpLaserCube
        '
        Me.shpLaserCube.BackColor = System.Drawing.Color.Yellow
        Me.shpLaserCube.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpLaserCube.BorderColor = System.Drawing.Color.Goldenrod
        Me.shpLaserCube.BorderWidth = 3
        Me.shpLaserCube.Enabled = False
        Me.shpLaserCube.FillColor = System.Drawing.Color.Yellow
        Me.shpLaserCube.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpLaserCube.Location = New System.Drawing.Point(220, 586)
        Me.shpLaserCube.Name = "shpLaserCube"
        Me.shpLaserCube.SelectionColor = System.Drawing.Color.Lime
        Me.shpLaserCube.Size = New System.Drawing.Size(52, 38)
        Me.shpLaserCube.Visible = False
        '
        'shpLaser
        '
        Me.shpLaser.BackColor = System.Drawing.Color.Yellow
        Me.shpLaser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpLaser.BorderColor = System.Drawing.Color.Goldenrod
        Me.shpLaser.BorderWidth = 3
        Me.shpLaser.Enabled = False
        Me.shpLaser.FillColor = System.Drawing.Color.Yellow
        Me.shpLaser.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpLaser.Location = New System.Drawing.Point(364, 227)
        Me.shpLaser.Name = "shpLaser"
        Me.shpLaser.Size = New System.Drawing.Size(38, 38)
        Me.shpLaser.Visible = False
        '
        'shpShield
        '
        Me.shpShield.BackColor = System.Drawing.Color.Cyan
        Me.shpShield.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.shpShield.BorderColor = System.Drawing.Color.DarkCyan
        Me.shpShield.BorderWidth = 3
        Me.shpShield.Enabled = False
        Me.shpShield.FillColor = System.Drawing.Color.Cyan
        Me.shpShield.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shpShield.Location = New System.Drawing.Point(91, 227)
        Me.shpShield.Name = "shpShield"
        Me.shpShield.Size = New System.Drawing.Size(38, 38)
        Me.shpShield.Visible = False
        '
        'shpCube5
        '
        Me.shpCube5.BackColor = System.Drawing.Color.Lime
        Me.shpCube5.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube5.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube5.BorderWidth = 3
        Me.shpCube5.Enabled = False
        Me.shpCube5.FillColor = System.Drawing.Color.Lime
        Me.shpCube5.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube5.Location = New System.Drawing.Point(364, 64)
        Me.shpCube5.Name = "shpCube5"
        Me.shpCube5.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube5.Size = New System.Drawing.Size(38, 38)
        Me.shpCube5.Visible = False
        '
        'shpCube6
        '
        Me.shpCube6.BackColor = System.Drawing.Color.Lime
        Me.shpCube6.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube6.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube6.BorderWidth = 3
        Me.shpCube6.Enabled = False
        Me.shpCube6.FillColor = System.Drawing.Color.Lime
        Me.shpCube6.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube6.Location = New System.Drawing.Point(91, 64)
        Me.shpCube6.Name = "shpCube6"
        Me.shpCube6.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube6.Size = New System.Drawing.Size(38, 38)
        Me.shpCube6.Visible = False
        '
        'shpCube7
        '
        Me.shpCube7.BackColor = System.Drawing.Color.Lime
        Me.shpCube7.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube7.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube7.BorderWidth = 3
        Me.shpCube7.Enabled = False
        Me.shpCube7.FillColor = System.Drawing.Color.Lime
        Me.shpCube7.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube7.Location = New System.Drawing.Point(453, 376)
        Me.shpCube7.Name = "shpCube7"
        Me.shpCube7.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube7.Size = New System.Drawing.Size(38, 38)
        Me.shpCube7.Visible = False
        '
        'shpCube9
        '
        Me.shpCube9.BackColor = System.Drawing.Color.Lime
        Me.shpCube9.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube9.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube9.BorderWidth = 3
        Me.shpCube9.Enabled = False
        Me.shpCube9.FillColor = System.Drawing.Color.Lime
        Me.shpCube9.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube9.Location = New System.Drawing.Point(227, 376)
        Me.shpCube9.Name = "shpCube9"
        Me.shpCube9.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube9.Size = New System.Drawing.Size(38, 38)
        Me.shpCube9.Visible = False
        '
        'shpCube8
        '
        Me.shpCube8.BackColor = System.Drawing.Color.Lime
        Me.shpCube8.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube8.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube8.BorderWidth = 3
        Me.shpCube8.Enabled = False
        Me.shpCube8.FillColor = System.Drawing.Color.Lime
        Me.shpCube8.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube8.Location = New System.Drawing.Point(128, 500)
        Me.shpCube8.Name = "shpCube8"
        Me.shpCube8.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube8.Size = New System.Drawing.Size(38, 38)
        Me.shpCube8.Visible = False
        '
        'shpCube3
        '
        Me.shpCube3.BackColor = System.Drawing.Color.Lime
        Me.shpCube3.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube3.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube3.BorderWidth = 3
        Me.shpCube3.Enabled = False
        Me.shpCube3.FillColor = System.Drawing.Color.Lime
        Me.shpCube3.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube3.Location = New System.Drawing.Point(327, 500)
        Me.shpCube3.Name = "shpCube3"
        Me.shpCube3.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube3.Size = New System.Drawing.Size(38, 38)
        Me.shpCube3.Visible = False
        '
        'shpCube4
        '
        Me.shpCube4.BackColor = System.Drawing.Color.Lime
        Me.shpCube4.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube4.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube4.BorderWidth = 3
        Me.shpCube4.Enabled = False
        Me.shpCube4.FillColor = System.Drawing.Color.Lime
        Me.shpCube4.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube4.Location = New System.Drawing.Point(48, 637)
        Me.shpCube4.Name = "shpCube4"
        Me.shpCube4.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube4.Size = New System.Drawing.Size(38, 38)
        Me.shpCube4.Visible = False
        '
        'shpCube1
        '
        Me.shpCube1.BackColor = System.Drawing.Color.Lime
        Me.shpCube1.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shpCube1.BorderColor = System.Drawing.Color.DarkGreen
        Me.shpCube1.BorderWidth = 3
        Me.shpCube1.Enabled = False
        Me.shpCube1.FillColor = System.Drawing.Color.Lime
        Me.shpCube1.FillGradientColor = System.Drawing.Color.Lime
        Me.shpCube1.Location = New System.Drawing.Point(407, 637)
        Me.shpCube1.Name = "shpCube1"
        Me.shpCube1.SelectionColor = System.Drawing.Color.Lime
        Me.shpCube1.Size = New System.Drawing.Size(38, 38)
        Me.shpCube1.Visible = False
        '
        'tmrMove
        '
        Me.tmrMove.Enabled = True
        Me.tmrMove.Interval = 10
        '
        'tmrInsane
        '
        Me.tmrInsane.Interval = 1
        '
        'btnNew
        '
        Me.btnNew.BackColor = System.Drawing.Color.White
        Me.btnNew.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.Black
        Me.btnNew.Location = New System.Drawing.Point(1, 1)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(75, 28)
        Me.btnNew.TabIndex = 0
        Me.btnNew.TabStop = False
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = False
        Me.btnNew.Visible = False
        '
        'btnPause
        '
        Me.btnPause.BackColor = System.Drawing.Color.Yellow
        Me.btnPause.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPause.ForeColor = System.Drawing.Color.Black
        Me.btnPause.Location = New System.Drawing.Point(81, 1)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(75, 28)
        Me.btnPause.TabIndex = 0
        Me.btnPause.TabStop = False
        Me.btnPause.Text = "Pause"
        Me.btnPause.UseVisualStyleBackColor = False
        Me.btnPause.Visible = False
        '
        'btnResume
        '
        Me.btnResume.BackColor = System.Drawing.Color.Yellow
        Me.btnResume.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResume.ForeColor = System.Drawing.Color.Black
        Me.btnResume.Location = New System.Drawing.Point(81, 1)
        Me.btnResume.Name = "btnResume"
        Me.btnResume.Size = New System.Drawing.Size(75, 28)
        Me.btnResume.TabIndex = 5
        Me.btnResume.TabStop = False
        Me.btnResume.Text = "Resume"
        Me.btnResume.UseVisualStyleBackColor = False
        Me.btnResume.Visible = False
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.Color.Yellow
        Me.btnAbout.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbout.ForeColor = System.Drawing.Color.Black
        Me.btnAbout.Location = New System.Drawing.Point(81, 1)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(75, 28)
        Me.btnAbout.TabIndex = 0
        Me.btnAbout.TabStop = False
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = False
        Me.btnAbout.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Location = New System.Drawing.Point(419, 1)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 0
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        Me.btnExit.Visible = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 32.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(-10, 130)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(514, 52)
        Me.lblTitle.TabIndex = 1519
        Me.lblTitle.Text = "Block Runner"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOvertime2
        '
        Me.lblOvertime2.BackColor = System.Drawing.Color.Transparent
        Me.lblOvertime2.ForeColor = System.Drawing.Color.MediumOrchid
        Me.lblOvertime2.Location = New System.Drawing.Point(253, 30)
        Me.lblOvertime2.Name = "lblOvertime2"
        Me.lblOvertime2.Size = New System.Drawing.Size(85, 20)
        Me.lblOvertime2.TabIndex = 1524
        Me.lblOvertime2.Text = "Overtime"
        Me.lblOvertime2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblOvertime2.Visible = False
        '
        'lblHyper2
        '
        Me.lblHyper2.BackColor = System.Drawing.Color.Transparent
        Me.lblHyper2.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHyper2.ForeColor = System.Drawing.Color.MediumOrchid
        Me.lblHyper2.Location = New System.Drawing.Point(157, 30)
        Me.lblHyper2.Name = "lblHyper2"
        Me.lblHyper2.Size = New System.Drawing.Size(56, 20)
        Me.lblHyper2.TabIndex = 1523
        Me.lblHyper2.Text = "Hyper"
        Me.lblHyper2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblHyper2.Visible = False
        '
        'lblHyper
        '
        Me.lblHyper.BackColor = System.Drawing.Color.Transparent
        Me.lblHyper.ForeColor = System.Drawing.Color.Lime
        Me.lblHyper.Location = New System.Drawing.Point(157, 30)
        Me.lblHyper.Name = "lblHyper"
        Me.lblHyper.Size = New System.Drawing.Size(56, 20)
        Me.lblHyper.TabIndex = 1522
        Me.lblHyper.Text = "Hyper"
        Me.lblHyper.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblHyper.Visible = False
        '
        'lblOvertime
        '
        Me.lblOvertime.BackColor = System.Drawing.Color.Transparent
        Me.lblOvertime.ForeColor = System.Drawing.Color.Red
        Me.lblOvertime.Location = New System.Drawing.Point(253, 30)
        Me.lblOvertime.Name = "lblOvertime"
        Me.lblOvertime.Size = New System.Drawing.Size(85, 20)
        Me.lblOvertime.TabIndex = 1521
        Me.lblOvertime.Text = "Overtime"
        Me.lblOvertime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblOvertime.Visible = False
        '
        'lblTime
        '
        Me.lblTime.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.ForeColor = System.Drawing.Color.Red
        Me.lblTime.Location = New System.Drawing.Point(162, 1)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(171, 28)
        Me.lblTime.TabIndex = 1520
        Me.lblTime.Text = "Click  ""New"""
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTime.Visible = False
        '
        'tmrScore
        '
        Me.tmrScore.Interval = 1000
        '
        'tmrShield
        '
        Me.tmrShield.Interval = 1000
        '
        'tmrLaserFired
        '
        Me.tmrLaserFired.Interval = 1
        '
        'tmrLaser
        '
        Me.tmrLaser.Interval = 1000
        '
        'lblItemShield
        '
        Me.lblItemShield.BackColor = System.Drawing.Color.Transparent
        Me.lblItemShield.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemShield.ForeColor = System.Drawing.Color.Cyan
        Me.lblItemShield.Location = New System.Drawing.Point(164, 71)
        Me.lblItemShield.Name = "lblItemShield"
        Me.lblItemShield.Size = New System.Drawing.Size(56, 20)
        Me.lblItemShield.TabIndex = 1527
        Me.lblItemShield.Text = "Shield"
        Me.lblItemShield.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblItemShield.Visible = False
        '
        'lblR
        '
        Me.lblR.BackColor = System.Drawing.Color.Transparent
        Me.lblR.ForeColor = System.Drawing.Color.Red
        Me.lblR.Location = New System.Drawing.Point(179, 30)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(14, 18)
        Me.lblR.TabIndex = 1528
        Me.lblR.Text = "R"
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblR.Visible = False
        '
        'lblA
        '
        Me.lblA.BackColor = System.Drawing.Color.Transparent
        Me.lblA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblA.Location = New System.Drawing.Point(199, 30)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(14, 18)
        Me.lblA.TabIndex = 1529
        Me.lblA.Text = "a"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblA.Visible = False
        '
        'lblI
        '
        Me.lblI.BackColor = System.Drawing.Color.Transparent
        Me.lblI.ForeColor = System.Drawing.Color.Yellow
        Me.lblI.Location = New System.Drawing.Point(219, 30)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(14, 18)
        Me.lblI.TabIndex = 1530
        Me.lblI.Text = "i"
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblI.Visible = False
        '
        'lblN
        '
        Me.lblN.BackColor = System.Drawing.Color.Transparent
        Me.lblN.ForeColor = System.Drawing.Color.Green
        Me.lblN.Location = New System.Drawing.Point(239, 30)
        Me.lblN.Name = "lblN"
        Me.lblN.Size = New System.Drawing.Size(14, 18)
        Me.lblN.TabIndex = 1531
        Me.lblN.Text = "n"
        Me.lblN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblN.Visible = False
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.Color.Transparent
        Me.lblB.ForeColor = System.Drawing.Color.Blue
        Me.lblB.Location = New System.Drawing.Point(259, 30)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(14, 18)
        Me.lblB.TabIndex = 1532
        Me.lblB.Text = "b"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblB.Visible = False
        '
        'lblO
        '
        Me.lblO.BackColor = System.Drawing.Color.Transparent
        Me.lblO.ForeColor = System.Drawing.Color.DarkViolet
        Me.lblO.Location = New System.Drawing.Point(279, 30)
        Me.lblO.Name = "lblO"
        Me.lblO.Size = New System.Drawing.Size(14, 18)
        Me.lblO.TabIndex = 1533
        Me.lblO.Text = "o"
        Me.lblO.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblO.Visible = False
        '
        'lblW
        '
        Me.lblW.BackColor = System.Drawing.Color.Transparent
        Me.lblW.ForeColor = System.Drawing.Color.Magenta
        Me.lblW.Location = New System.Drawing.Point(299, 30)
        Me.lblW.Name = "lblW"
        Me.lblW.Size = New System.Drawing.Size(14, 18)
        Me.lblW.TabIndex = 1534
        Me.lblW.Text = "w"
        Me.lblW.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblW.Visible = False
        '
        'lblItemLaser
        '
        Me.lblItemLaser.BackColor = System.Drawing.Color.Transparent
        Me.lblItemLaser.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItemLaser.ForeColor = System.Drawing.Color.Yellow
        Me.lblItemLaser.Location = New System.Drawing.Point(271, 71)
        Me.lblItemLaser.Name = "lblItemLaser"
        Me.lblItemLaser.Size = New System.Drawing.Size(56, 20)
        Me.lblItemLaser.TabIndex = 1536
        Me.lblItemLaser.Text = "Laser"
        Me.lblItemLaser.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblItemLaser.Visible = False
        '
        'btnMute
        '
        Me.btnMute.BackColor = System.Drawing.Color.Yellow
        Me.btnMute.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMute.ForeColor = System.Drawing.Color.Black
        Me.btnMute.Location = New System.Drawing.Point(339, 1)
        Me.btnMute.Name = "btnMute"
        Me.btnMute.Size = New System.Drawing.Size(75, 28)
        Me.btnMute.TabIndex = 0
        Me.btnMute.TabStop = False
        Me.btnMute.Text = "Mute"
        Me.btnMute.UseVisualStyleBackColor = False
        Me.btnMute.Visible = False
        '
        'lblPaused
        '
        Me.lblPaused.BackColor = System.Drawing.Color.Black
        Me.lblPaused.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaused.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblPaused.Location = New System.Drawing.Point(188, 280)
        Me.lblPaused.Name = "lblPaused"
        Me.lblPaused.Size = New System.Drawing.Size(120, 33)
        Me.lblPaused.TabIndex = 1539
        Me.lblPaused.Text = "Paused"
        Me.lblPaused.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPaused.Visible = False
        '
        'btnFocus
        '
        Me.btnFocus.BackColor = System.Drawing.Color.Black
        Me.btnFocus.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFocus.Location = New System.Drawing.Point(550, 63)
        Me.btnFocus.Name = "btnFocus"
        Me.btnFocus.Size = New System.Drawing.Size(66, 26)
        Me.btnFocus.TabIndex = 0
        Me.btnFocus.Text = "Focus"
        Me.btnFocus.UseVisualStyleBackColor = False
        '
        'tmrBlockSpeed
        '
        Me.tmrBlockSpeed.Interval = 1
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(10, 346)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(474, 24)
        Me.lblMessage.TabIndex = 1543
        Me.lblMessage.Text = "This is where power-up messages will be displayed."
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMessage.Visible = False
        '
        'tmrSlowdown
        '
        Me.tmrSlowdown.Interval = 1000
        '
        'btnNormal
        '
        Me.btnNormal.BackColor = System.Drawing.Color.OrangeRed
        Me.btnNormal.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNormal.ForeColor = System.Drawing.Color.Black
        Me.btnNormal.Location = New System.Drawing.Point(1, 34)
        Me.btnNormal.Name = "btnNormal"
        Me.btnNormal.Size = New System.Drawing.Size(75, 28)
        Me.btnNormal.TabIndex = 1544
        Me.btnNormal.TabStop = False
        Me.btnNormal.Text = "Normal"
        Me.btnNormal.UseVisualStyleBackColor = False
        Me.btnNormal.Visible = False
        '
        'btnHard
        '
        Me.btnHard.BackColor = System.Drawing.Color.OrangeRed
        Me.btnHard.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHard.ForeColor = System.Drawing.Color.Black
        Me.btnHard.Location = New System.Drawing.Point(81, 34)
        Me.btnHard.Name = "btnHard"
        Me.btnHard.Size = New System.Drawing.Size(75, 28)
        Me.btnHard.TabIndex = 1545
        Me.btnHard.TabStop = False
        Me.btnHard.Text = "Hard"
        Me.btnHard.UseVisualStyleBackColor = False
        Me.btnHard.Visible = False
        '
        'lblNormal
        '
        Me.lblNormal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormal.Location = New System.Drawing.Point(157, 5)
        Me.lblNormal.Name = "lblNormal"
        Me.lblNormal.Size = New System.Drawing.Size(64, 20)
        Me.lblNormal.TabIndex = 1546
        Me.lblNormal.Text = "Normal"
        Me.lblNormal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNormal.Visible = False
        '
        'lblHard
        '
        Me.lblHard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHard.Location = New System.Drawing.Point(292, 5)
        Me.lblHard.Name = "lblHard"
        Me.lblHard.Size = New System.Drawing.Size(46, 20)
        Me.lblHard.TabIndex = 1547
        Me.lblHard.Text = "Hard"
        Me.lblHard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblHard.Visible = False
        '
        'btnScores
        '
        Me.btnScores.BackColor = System.Drawing.Color.Cyan
        Me.btnScores.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnScores.ForeColor = System.Drawing.Color.Black
        Me.btnScores.Location = New System.Drawing.Point(339, 34)
        Me.btnScores.Name = "btnScores"
        Me.btnScores.Size = New System.Drawing.Size(155, 28)
        Me.btnScores.TabIndex = 1548
        Me.btnScores.TabStop = False
        Me.btnScores.Text = "High Scores"
        Me.btnScores.UseVisualStyleBackColor = False
        Me.btnScores.Visible = False
        '
        'lblLoading
        '
        Me.lblLoading.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoading.ForeColor = System.Drawing.Color.Lime
        Me.lblLoading.Location = New System.Drawing.Point(129, 231)
        Me.lblLoading.Name = "lblLoading"
        Me.lblLoading.Size = New System.Drawing.Size(235, 33)
        Me.lblLoading.TabIndex = 1550
        Me.lblLoading.Text = "Loading Music..."
        Me.lblLoading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblLoading.UseWaitCursor = True
        Me.lblLoading.Visible = False
        '
        'lblPower
        '
        Me.lblPower.BackColor = System.Drawing.Color.Transparent
        Me.lblPower.Location = New System.Drawing.Point(136, 236)
        Me.lblPower.Name = "lblPower"
        Me.lblPower.Size = New System.Drawing.Size(226, 24)
        Me.lblPower.TabIndex = 1551
        Me.lblPower.Text = "These are the power-ups."
        Me.lblPower.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblPower.Visible = False
        '
        'tmrSplitSecond
        '
        Me.tmrSplitSecond.Interval = 20
        '
        'btnInstructions
        '
        Me.btnInstructions.BackColor = System.Drawing.Color.Cyan
        Me.btnInstructions.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInstructions.ForeColor = System.Drawing.Color.Black
        Me.btnInstructions.Location = New System.Drawing.Point(1, 34)
        Me.btnInstructions.Name = "btnInstructions"
        Me.btnInstructions.Size = New System.Drawing.Size(155, 28)
        Me.btnInstructions.TabIndex = 1552
        Me.btnInstructions.TabStop = False
        Me.btnInstructions.Text = "Instructions"
        Me.btnInstructions.UseVisualStyleBackColor = False
        Me.btnInstructions.Visible = False
        '
        'lblCover
        '
        Me.lblCover.BackColor = System.Drawing.Color.Black
        Me.lblCover.ForeColor = System.Drawing.Color.Black
        Me.lblCover.Location = New System.Drawing.Point(0, 0)
        Me.lblCover.Name = "lblCover"
        Me.lblCover.Size = New System.Drawing.Size(494, 53)
        Me.lblCover.TabIndex = 1553
        '
        'lblAuthors
        '
        Me.lblAuthors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAuthors.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuthors.ForeColor = System.Drawing.Color.White
        Me.lblAuthors.Location = New System.Drawing.Point(-10, 457)
        Me.lblAuthors.Name = "lblAuthors"
        Me.lblAuthors.Size = New System.Drawing.Size(514, 29)
        Me.lblAuthors.TabIndex = 1554
        Me.lblAuthors.Text = "by Sam Carter && Lee Morgan"
        Me.lblAuthors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picShip
        '
        Me.picShip.BackColor = System.Drawing.Color.Transparent
        Me.picShip.Image = Global.BlockRunner.My.Resources.Resources.Ship_Green
        Me.picShip.InitialImage = CType(resources.GetObject("picShip.InitialImage"), System.Drawing.Image)
        Me.picShip.Location = New System.Drawing.Point(220, 690)
        Me.picShip.Name = "picShip"
        Me.picShip.Size = New System.Drawing.Size(52, 31)
        Me.picShip.TabIndex = 0
        Me.picShip.TabStop = False
        Me.picShip.Visible = False
        '
        'lblCountdown
        '
        Me.lblCountdown.Font = New System.Drawing.Font("Arial", 80.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountdown.ForeColor = System.Drawing.Color.Lime
        Me.lblCountdown.Location = New System.Drawing.Point(187, 292)
        Me.lblCountdown.Name = "lblCountdown"
        Me.lblCountdown.Size = New System.Drawing.Size(130, 124)
        Me.lblCountdown.TabIndex = 1555
        Me.lblCountdown.Text = "3"
        Me.lblCountdown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCountdown.UseWaitCursor = True
        Me.lblCountdown.Visible = False
        '
        'lblWraparound
        '
        Me.lblWraparound.BackColor = System.Drawing.Color.Transparent
        Me.lblWraparound.ForeColor = System.Drawing.Color.White
        Me.lblWraparound.Location = New System.Drawing.Point(136, 333)
        Me.lblWraparound.Name = "lblWraparound"
        Me.lblWraparound.Size = New System.Drawing.Size(227, 24)
        Me.lblWraparound.TabIndex = 1556
        Me.lblWraparound.Text = "Wraparound is always on."
        Me.lblWraparound.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblWraparound.Visible = False
        '
        'frmGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(494, 728)
        Me.Controls.Add(Me.lblWraparound)
        Me.Controls.Add(Me.lblCountdown)
        Me.Controls.Add(Me.lblLoading)
        Me.Controls.Add(Me.lblHard)
        Me.Controls.Add(Me.lblNormal)
        Me.Controls.Add(Me.lblPaused)
        Me.Controls.Add(Me.lblAuthors)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblPower)
        Me.Controls.Add(Me.lblItemLaser)
        Me.Controls.Add(Me.lblItemShield)
        Me.Controls.Add(Me.btnInstructions)
        Me.Controls.Add(Me.btnScores)
        Me.Controls.Add(Me.btnHard)
        Me.Controls.Add(Me.btnNormal)
        Me.Controls.Add(Me.btnMute)
        Me.Controls.Add(Me.lblW)
        Me.Controls.Add(Me.lblO)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblN)
        Me.Controls.Add(Me.lblI)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblR)
        Me.Controls.Add(Me.lblOvertime2)
        Me.Controls.Add(Me.lblHyper2)
        Me.Controls.Add(Me.lblHyper)
        Me.Controls.Add(Me.lblOvertime)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.btnResume)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnFocus)
        Me.Controls.Add(Me.lblCover)
        Me.Controls.Add(Me.picShip)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Lime
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "frmGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Runner"
        CType(Me.picShip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
