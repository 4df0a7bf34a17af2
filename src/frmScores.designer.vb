<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScores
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmScores))
        Me.lblHighTitle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblN1 = New System.Windows.Forms.Label()
        Me.lblN2 = New System.Windows.Forms.Label()
        Me.lblH1 = New System.Windows.Forms.Label()
        Me.lblH2 = New System.Windows.Forms.Label()
        Me.lblH3 = New System.Windows.Forms.Label()
        Me.lblN3 = New System.Windows.Forms.Label()
        Me.lblH4 = New System.Windows.Forms.Label()
        Me.lblN4 = New System.Windows.Forms.Label()
        Me.lblN5 = New System.Windows.Forms.Label()
        Me.lblH5 = New System.Windows.Forms.Label()
        Me.lblN6 = New System.Windows.Forms.Label()
        Me.lblH6 = New System.Windows.Forms.Label()
        Me.lblN7 = New System.Windows.Forms.Label()
        Me.lblH7 = New System.Windows.Forms.Label()
        Me.lblN8 = New System.Windows.Forms.Label()
        Me.lblH8 = New System.Windows.Forms.Label()
        Me.lblN9 = New System.Windows.Forms.Label()
        Me.lblH9 = New System.Windows.Forms.Label()
        Me.lblN10 = New System.Windows.Forms.Label()
        Me.lblH10 = New System.Windows.Forms.Label()
        Me.lblHardTitle = New System.Windows.Forms.Label()
        Me.lblNormalTitle = New System.Windows.Forms.Label()
        Me.lbl1N = New System.Windows.Forms.Label()
        Me.lbl2N = New System.Windows.Forms.Label()
        Me.lbl3N = New System.Windows.Forms.Label()
        Me.lbl4N = New System.Windows.Forms.Label()
        Me.lbl5N = New System.Windows.Forms.Label()
        Me.lbl6N = New System.Windows.Forms.Label()
        Me.lbl7N = New System.Windows.Forms.Label()
        Me.lbl8N = New System.Windows.Forms.Label()
        Me.lbl9N = New System.Windows.Forms.Label()
        Me.lbl10N = New System.Windows.Forms.Label()
        Me.lblN12 = New System.Windows.Forms.Label()
        Me.lblN11 = New System.Windows.Forms.Label()
        Me.lbl11N = New System.Windows.Forms.Label()
        Me.lbl12N = New System.Windows.Forms.Label()
        Me.lblH12 = New System.Windows.Forms.Label()
        Me.lblH11 = New System.Windows.Forms.Label()
        Me.lblNS1 = New System.Windows.Forms.Label()
        Me.lblNS2 = New System.Windows.Forms.Label()
        Me.lblNS3 = New System.Windows.Forms.Label()
        Me.lblNS4 = New System.Windows.Forms.Label()
        Me.lblNS5 = New System.Windows.Forms.Label()
        Me.lblNS6 = New System.Windows.Forms.Label()
        Me.lblNS7 = New System.Windows.Forms.Label()
        Me.lblNS8 = New System.Windows.Forms.Label()
        Me.lblNS9 = New System.Windows.Forms.Label()
        Me.lblNS10 = New System.Windows.Forms.Label()
        Me.lblNS11 = New System.Windows.Forms.Label()
        Me.lblNS12 = New System.Windows.Forms.Label()
        Me.lblHS1 = New System.Windows.Forms.Label()
        Me.lblHS2 = New System.Windows.Forms.Label()
        Me.lblHS3 = New System.Windows.Forms.Label()
        Me.lblHS4 = New System.Windows.Forms.Label()
        Me.lblHS5 = New System.Windows.Forms.Label()
        Me.lblHS6 = New System.Windows.Forms.Label()
        Me.lblHS7 = New System.Windows.Forms.Label()
        Me.lblHS8 = New System.Windows.Forms.Label()
        Me.lblHS9 = New System.Windows.Forms.Label()
        Me.lblHS10 = New System.Windows.Forms.Label()
        Me.lblHS11 = New System.Windows.Forms.Label()
        Me.lblHS12 = New System.Windows.Forms.Label()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnFocus = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblNewGame = New System.Windows.Forms.Label()
        Me.lbl13N = New System.Windows.Forms.Label()
        Me.lbl14N = New System.Windows.Forms.Label()
        Me.lbl15N = New System.Windows.Forms.Label()
        Me.lblN13 = New System.Windows.Forms.Label()
        Me.lblN14 = New System.Windows.Forms.Label()
        Me.lblN15 = New System.Windows.Forms.Label()
        Me.lblNS13 = New System.Windows.Forms.Label()
        Me.lblNS14 = New System.Windows.Forms.Label()
        Me.lblNS15 = New System.Windows.Forms.Label()
        Me.lbl15H = New System.Windows.Forms.Label()
        Me.lbl14H = New System.Windows.Forms.Label()
        Me.lbl13H = New System.Windows.Forms.Label()
        Me.lbl12H = New System.Windows.Forms.Label()
        Me.lbl11H = New System.Windows.Forms.Label()
        Me.lbl10H = New System.Windows.Forms.Label()
        Me.lbl9H = New System.Windows.Forms.Label()
        Me.lbl8H = New System.Windows.Forms.Label()
        Me.lbl7H = New System.Windows.Forms.Label()
        Me.lbl6H = New System.Windows.Forms.Label()
        Me.lbl5H = New System.Windows.Forms.Label()
        Me.lbl4H = New System.Windows.Forms.Label()
        Me.lbl3H = New System.Windows.Forms.Label()
        Me.lbl2H = New System.Windows.Forms.Label()
        Me.lbl1H = New System.Windows.Forms.Label()
        Me.lblH13 = New System.Windows.Forms.Label()
        Me.lblH14 = New System.Windows.Forms.Label()
        Me.lblH15 = New System.Windows.Forms.Label()
        Me.lblHS13 = New System.Windows.Forms.Label()
        Me.lblHS14 = New System.Windows.Forms.Label()
        Me.lblHS15 = New System.Windows.Forms.Label()
        Me.lblPressEnter = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblHighTitle
        '
        Me.lblHighTitle.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighTitle.ForeColor = System.Drawing.Color.Lime
        Me.lblHighTitle.Location = New System.Drawing.Point(2, 39)
        Me.lblHighTitle.Name = "lblHighTitle"
        Me.lblHighTitle.Size = New System.Drawing.Size(630, 64)
        Me.lblHighTitle.TabIndex = 0
        Me.lblHighTitle.Text = "High Scores"
        Me.lblHighTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(35, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Label2"
        '
        'lblN1
        '
        Me.lblN1.AutoEllipsis = True
        Me.lblN1.BackColor = System.Drawing.Color.Black
        Me.lblN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN1.ForeColor = System.Drawing.Color.Lime
        Me.lblN1.Location = New System.Drawing.Point(55, 148)
        Me.lblN1.Name = "lblN1"
        Me.lblN1.Size = New System.Drawing.Size(180, 21)
        Me.lblN1.TabIndex = 2
        Me.lblN1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN2
        '
        Me.lblN2.AutoEllipsis = True
        Me.lblN2.BackColor = System.Drawing.Color.Black
        Me.lblN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN2.ForeColor = System.Drawing.Color.Lime
        Me.lblN2.Location = New System.Drawing.Point(55, 183)
        Me.lblN2.Name = "lblN2"
        Me.lblN2.Size = New System.Drawing.Size(180, 21)
        Me.lblN2.TabIndex = 3
        Me.lblN2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH1
        '
        Me.lblH1.AutoEllipsis = True
        Me.lblH1.BackColor = System.Drawing.Color.Black
        Me.lblH1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH1.ForeColor = System.Drawing.Color.Lime
        Me.lblH1.Location = New System.Drawing.Point(381, 148)
        Me.lblH1.Name = "lblH1"
        Me.lblH1.Size = New System.Drawing.Size(180, 21)
        Me.lblH1.TabIndex = 4
        Me.lblH1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH2
        '
        Me.lblH2.AutoEllipsis = True
        Me.lblH2.BackColor = System.Drawing.Color.Black
        Me.lblH2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH2.ForeColor = System.Drawing.Color.Lime
        Me.lblH2.Location = New System.Drawing.Point(381, 183)
        Me.lblH2.Name = "lblH2"
        Me.lblH2.Size = New System.Drawing.Size(180, 21)
        Me.lblH2.TabIndex = 5
        Me.lblH2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH3
        '
        Me.lblH3.AutoEllipsis = True
        Me.lblH3.BackColor = System.Drawing.Color.Black
        Me.lblH3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH3.ForeColor = System.Drawing.Color.Lime
        Me.lblH3.Location = New System.Drawing.Point(381, 218)
        Me.lblH3.Name = "lblH3"
        Me.lblH3.Size = New System.Drawing.Size(180, 21)
        Me.lblH3.TabIndex = 6
        Me.lblH3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN3
        '
        Me.lblN3.AutoEllipsis = True
        Me.lblN3.BackColor = System.Drawing.Color.Black
        Me.lblN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN3.ForeColor = System.Drawing.Color.Lime
        Me.lblN3.Location = New System.Drawing.Point(55, 218)
        Me.lblN3.Name = "lblN3"
        Me.lblN3.Size = New System.Drawing.Size(180, 21)
        Me.lblN3.TabIndex = 7
        Me.lblN3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH4
        '
        Me.lblH4.AutoEllipsis = True
        Me.lblH4.BackColor = System.Drawing.Color.Black
        Me.lblH4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH4.ForeColor = System.Drawing.Color.Lime
        Me.lblH4.Location = New System.Drawing.Point(381, 253)
        Me.lblH4.Name = "lblH4"
        Me.lblH4.Size = New System.Drawing.Size(180, 21)
        Me.lblH4.TabIndex = 8
        Me.lblH4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN4
        '
        Me.lblN4.AutoEllipsis = True
        Me.lblN4.BackColor = System.Drawing.Color.Black
        Me.lblN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN4.ForeColor = System.Drawing.Color.Lime
        Me.lblN4.Location = New System.Drawing.Point(55, 253)
        Me.lblN4.Name = "lblN4"
        Me.lblN4.Size = New System.Drawing.Size(180, 21)
        Me.lblN4.TabIndex = 9
        Me.lblN4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN5
        '
        Me.lblN5.AutoEllipsis = True
        Me.lblN5.BackColor = System.Drawing.Color.Black
        Me.lblN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN5.ForeColor = System.Drawing.Color.Lime
        Me.lblN5.Location = New System.Drawing.Point(55, 288)
        Me.lblN5.Name = "lblN5"
        Me.lblN5.Size = New System.Drawing.Size(180, 21)
        Me.lblN5.TabIndex = 10
        Me.lblN5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH5
        '
        Me.lblH5.AutoEllipsis = True
        Me.lblH5.BackColor = System.Drawing.Color.Black
        Me.lblH5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH5.ForeColor = System.Drawing.Color.Lime
        Me.lblH5.Location = New System.Drawing.Point(381, 288)
        Me.lblH5.Name = "lblH5"
        Me.lblH5.Size = New System.Drawing.Size(180, 21)
        Me.lblH5.TabIndex = 11
        Me.lblH5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN6
        '
        Me.lblN6.AutoEllipsis = True
        Me.lblN6.BackColor = System.Drawing.Color.Black
        Me.lblN6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN6.ForeColor = System.Drawing.Color.Lime
        Me.lblN6.Location = New System.Drawing.Point(55, 323)
        Me.lblN6.Name = "lblN6"
        Me.lblN6.Size = New System.Drawing.Size(180, 21)
        Me.lblN6.TabIndex = 12
        Me.lblN6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH6
        '
        Me.lblH6.AutoEllipsis = True
        Me.lblH6.BackColor = System.Drawing.Color.Black
        Me.lblH6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH6.ForeColor = System.Drawing.Color.Lime
        Me.lblH6.Location = New System.Drawing.Point(381, 323)
        Me.lblH6.Name = "lblH6"
        Me.lblH6.Size = New System.Drawing.Size(180, 21)
        Me.lblH6.TabIndex = 13
        Me.lblH6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN7
        '
        Me.lblN7.AutoEllipsis = True
        Me.lblN7.BackColor = System.Drawing.Color.Black
        Me.lblN7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN7.ForeColor = System.Drawing.Color.Lime
        Me.lblN7.Location = New System.Drawing.Point(55, 358)
        Me.lblN7.Name = "lblN7"
        Me.lblN7.Size = New System.Drawing.Size(180, 21)
        Me.lblN7.TabIndex = 14
        Me.lblN7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH7
        '
        Me.lblH7.AutoEllipsis = True
        Me.lblH7.BackColor = System.Drawing.Color.Black
        Me.lblH7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH7.ForeColor = System.Drawing.Color.Lime
        Me.lblH7.Location = New System.Drawing.Point(381, 358)
        Me.lblH7.Name = "lblH7"
        Me.lblH7.Size = New System.Drawing.Size(180, 21)
        Me.lblH7.TabIndex = 15
        Me.lblH7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN8
        '
        Me.lblN8.AutoEllipsis = True
        Me.lblN8.BackColor = System.Drawing.Color.Black
        Me.lblN8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN8.ForeColor = System.Drawing.Color.Lime
        Me.lblN8.Location = New System.Drawing.Point(55, 393)
        Me.lblN8.Name = "lblN8"
        Me.lblN8.Size = New System.Drawing.Size(180, 21)
        Me.lblN8.TabIndex = 16
        Me.lblN8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH8
        '
        Me.lblH8.AutoEllipsis = True
        Me.lblH8.BackColor = System.Drawing.Color.Black
        Me.lblH8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH8.ForeColor = System.Drawing.Color.Lime
        Me.lblH8.Location = New System.Drawing.Point(381, 393)
        Me.lblH8.Name = "lblH8"
        Me.lblH8.Size = New System.Drawing.Size(180, 21)
        Me.lblH8.TabIndex = 17
        Me.lblH8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN9
        '
        Me.lblN9.AutoEllipsis = True
        Me.lblN9.BackColor = System.Drawing.Color.Black
        Me.lblN9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN9.ForeColor = System.Drawing.Color.Lime
        Me.lblN9.Location = New System.Drawing.Point(55, 428)
        Me.lblN9.Name = "lblN9"
        Me.lblN9.Size = New System.Drawing.Size(180, 21)
        Me.lblN9.TabIndex = 18
        Me.lblN9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH9
        '
        Me.lblH9.AutoEllipsis = True
        Me.lblH9.BackColor = System.Drawing.Color.Black
        Me.lblH9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH9.ForeColor = System.Drawing.Color.Lime
        Me.lblH9.Location = New System.Drawing.Point(381, 428)
        Me.lblH9.Name = "lblH9"
        Me.lblH9.Size = New System.Drawing.Size(180, 21)
        Me.lblH9.TabIndex = 19
        Me.lblH9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN10
        '
        Me.lblN10.AutoEllipsis = True
        Me.lblN10.BackColor = System.Drawing.Color.Black
        Me.lblN10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN10.ForeColor = System.Drawing.Color.Lime
        Me.lblN10.Location = New System.Drawing.Point(55, 463)
        Me.lblN10.Name = "lblN10"
        Me.lblN10.Size = New System.Drawing.Size(180, 21)
        Me.lblN10.TabIndex = 20
        Me.lblN10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH10
        '
        Me.lblH10.AutoEllipsis = True
        Me.lblH10.BackColor = System.Drawing.Color.Black
        Me.lblH10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH10.ForeColor = System.Drawing.Color.Lime
        Me.lblH10.Location = New System.Drawing.Point(381, 463)
        Me.lblH10.Name = "lblH10"
        Me.lblH10.Size = New System.Drawing.Size(180, 21)
        Me.lblH10.TabIndex = 21
        Me.lblH10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHardTitle
        '
        Me.lblHardTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHardTitle.ForeColor = System.Drawing.Color.White
        Me.lblHardTitle.Location = New System.Drawing.Point(426, 114)
        Me.lblHardTitle.Name = "lblHardTitle"
        Me.lblHardTitle.Size = New System.Drawing.Size(146, 27)
        Me.lblHardTitle.TabIndex = 22
        Me.lblHardTitle.Text = "Hard Mode"
        Me.lblHardTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblNormalTitle
        '
        Me.lblNormalTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNormalTitle.ForeColor = System.Drawing.Color.White
        Me.lblNormalTitle.Location = New System.Drawing.Point(100, 114)
        Me.lblNormalTitle.Name = "lblNormalTitle"
        Me.lblNormalTitle.Size = New System.Drawing.Size(146, 27)
        Me.lblNormalTitle.TabIndex = 23
        Me.lblNormalTitle.Text = "Normal Mode"
        Me.lblNormalTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl1N
        '
        Me.lbl1N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1N.ForeColor = System.Drawing.Color.Lime
        Me.lbl1N.Location = New System.Drawing.Point(10, 144)
        Me.lbl1N.Name = "lbl1N"
        Me.lbl1N.Size = New System.Drawing.Size(40, 29)
        Me.lbl1N.TabIndex = 24
        Me.lbl1N.Text = "1"
        Me.lbl1N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2N
        '
        Me.lbl2N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.lbl2N.Location = New System.Drawing.Point(10, 179)
        Me.lbl2N.Name = "lbl2N"
        Me.lbl2N.Size = New System.Drawing.Size(40, 29)
        Me.lbl2N.TabIndex = 25
        Me.lbl2N.Text = "2"
        Me.lbl2N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3N
        '
        Me.lbl3N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.lbl3N.Location = New System.Drawing.Point(10, 214)
        Me.lbl3N.Name = "lbl3N"
        Me.lbl3N.Size = New System.Drawing.Size(40, 29)
        Me.lbl3N.TabIndex = 26
        Me.lbl3N.Text = "3"
        Me.lbl3N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4N
        '
        Me.lbl4N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lbl4N.Location = New System.Drawing.Point(10, 249)
        Me.lbl4N.Name = "lbl4N"
        Me.lbl4N.Size = New System.Drawing.Size(40, 29)
        Me.lbl4N.TabIndex = 27
        Me.lbl4N.Text = "4"
        Me.lbl4N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5N
        '
        Me.lbl5N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.lbl5N.Location = New System.Drawing.Point(10, 284)
        Me.lbl5N.Name = "lbl5N"
        Me.lbl5N.Size = New System.Drawing.Size(40, 29)
        Me.lbl5N.TabIndex = 28
        Me.lbl5N.Text = "5"
        Me.lbl5N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl6N
        '
        Me.lbl6N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lbl6N.Location = New System.Drawing.Point(10, 319)
        Me.lbl6N.Name = "lbl6N"
        Me.lbl6N.Size = New System.Drawing.Size(40, 29)
        Me.lbl6N.TabIndex = 29
        Me.lbl6N.Text = "6"
        Me.lbl6N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7N
        '
        Me.lbl7N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.lbl7N.Location = New System.Drawing.Point(10, 354)
        Me.lbl7N.Name = "lbl7N"
        Me.lbl7N.Size = New System.Drawing.Size(40, 29)
        Me.lbl7N.TabIndex = 30
        Me.lbl7N.Text = "7"
        Me.lbl7N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl8N
        '
        Me.lbl8N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.lbl8N.Location = New System.Drawing.Point(10, 389)
        Me.lbl8N.Name = "lbl8N"
        Me.lbl8N.Size = New System.Drawing.Size(40, 29)
        Me.lbl8N.TabIndex = 31
        Me.lbl8N.Text = "8"
        Me.lbl8N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9N
        '
        Me.lbl9N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.lbl9N.Location = New System.Drawing.Point(10, 424)
        Me.lbl9N.Name = "lbl9N"
        Me.lbl9N.Size = New System.Drawing.Size(40, 29)
        Me.lbl9N.TabIndex = 32
        Me.lbl9N.Text = "9"
        Me.lbl9N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10N
        '
        Me.lbl10N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lbl10N.Location = New System.Drawing.Point(10, 459)
        Me.lbl10N.Name = "lbl10N"
        Me.lbl10N.Size = New System.Drawing.Size(40, 29)
        Me.lbl10N.TabIndex = 33
        Me.lbl10N.Text = "10"
        Me.lbl10N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblN12
        '
        Me.lblN12.AutoEllipsis = True
        Me.lblN12.BackColor = System.Drawing.Color.Black
        Me.lblN12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN12.ForeColor = System.Drawing.Color.Lime
        Me.lblN12.Location = New System.Drawing.Point(55, 533)
        Me.lblN12.Name = "lblN12"
        Me.lblN12.Size = New System.Drawing.Size(180, 21)
        Me.lblN12.TabIndex = 45
        Me.lblN12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN11
        '
        Me.lblN11.AutoEllipsis = True
        Me.lblN11.BackColor = System.Drawing.Color.Black
        Me.lblN11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN11.ForeColor = System.Drawing.Color.Lime
        Me.lblN11.Location = New System.Drawing.Point(55, 498)
        Me.lblN11.Name = "lblN11"
        Me.lblN11.Size = New System.Drawing.Size(180, 21)
        Me.lblN11.TabIndex = 46
        Me.lblN11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl11N
        '
        Me.lbl11N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl11N.Location = New System.Drawing.Point(10, 494)
        Me.lbl11N.Name = "lbl11N"
        Me.lbl11N.Size = New System.Drawing.Size(40, 29)
        Me.lbl11N.TabIndex = 47
        Me.lbl11N.Text = "11"
        Me.lbl11N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl12N
        '
        Me.lbl12N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.lbl12N.Location = New System.Drawing.Point(10, 529)
        Me.lbl12N.Name = "lbl12N"
        Me.lbl12N.Size = New System.Drawing.Size(40, 29)
        Me.lbl12N.TabIndex = 48
        Me.lbl12N.Text = "12"
        Me.lbl12N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblH12
        '
        Me.lblH12.AutoEllipsis = True
        Me.lblH12.BackColor = System.Drawing.Color.Black
        Me.lblH12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH12.ForeColor = System.Drawing.Color.Lime
        Me.lblH12.Location = New System.Drawing.Point(381, 533)
        Me.lblH12.Name = "lblH12"
        Me.lblH12.Size = New System.Drawing.Size(180, 21)
        Me.lblH12.TabIndex = 61
        Me.lblH12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH11
        '
        Me.lblH11.AutoEllipsis = True
        Me.lblH11.BackColor = System.Drawing.Color.Black
        Me.lblH11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH11.ForeColor = System.Drawing.Color.Lime
        Me.lblH11.Location = New System.Drawing.Point(381, 498)
        Me.lblH11.Name = "lblH11"
        Me.lblH11.Size = New System.Drawing.Size(180, 21)
        Me.lblH11.TabIndex = 62
        Me.lblH11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNS1
        '
        Me.lblNS1.BackColor = System.Drawing.Color.Black
        Me.lblNS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS1.ForeColor = System.Drawing.Color.Lime
        Me.lblNS1.Location = New System.Drawing.Point(234, 148)
        Me.lblNS1.Name = "lblNS1"
        Me.lblNS1.Size = New System.Drawing.Size(56, 21)
        Me.lblNS1.TabIndex = 63
        Me.lblNS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS2
        '
        Me.lblNS2.BackColor = System.Drawing.Color.Black
        Me.lblNS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS2.ForeColor = System.Drawing.Color.Lime
        Me.lblNS2.Location = New System.Drawing.Point(234, 183)
        Me.lblNS2.Name = "lblNS2"
        Me.lblNS2.Size = New System.Drawing.Size(56, 21)
        Me.lblNS2.TabIndex = 64
        Me.lblNS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS3
        '
        Me.lblNS3.BackColor = System.Drawing.Color.Black
        Me.lblNS3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS3.ForeColor = System.Drawing.Color.Lime
        Me.lblNS3.Location = New System.Drawing.Point(234, 218)
        Me.lblNS3.Name = "lblNS3"
        Me.lblNS3.Size = New System.Drawing.Size(56, 21)
        Me.lblNS3.TabIndex = 65
        Me.lblNS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS4
        '
        Me.lblNS4.BackColor = System.Drawing.Color.Black
        Me.lblNS4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS4.ForeColor = System.Drawing.Color.Lime
        Me.lblNS4.Location = New System.Drawing.Point(234, 253)
        Me.lblNS4.Name = "lblNS4"
        Me.lblNS4.Size = New System.Drawing.Size(56, 21)
        Me.lblNS4.TabIndex = 66
        Me.lblNS4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS5
        '
        Me.lblNS5.BackColor = System.Drawing.Color.Black
        Me.lblNS5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS5.ForeColor = System.Drawing.Color.Lime
        Me.lblNS5.Location = New System.Drawing.Point(234, 288)
        Me.lblNS5.Name = "lblNS5"
        Me.lblNS5.Size = New System.Drawing.Size(56, 21)
        Me.lblNS5.TabIndex = 67
        Me.lblNS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS6
        '
        Me.lblNS6.BackColor = System.Drawing.Color.Black
        Me.lblNS6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS6.ForeColor = System.Drawing.Color.Lime
        Me.lblNS6.Location = New System.Drawing.Point(234, 323)
        Me.lblNS6.Name = "lblNS6"
        Me.lblNS6.Size = New System.Drawing.Size(56, 21)
        Me.lblNS6.TabIndex = 68
        Me.lblNS6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS7
        '
        Me.lblNS7.BackColor = System.Drawing.Color.Black
        Me.lblNS7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS7.ForeColor = System.Drawing.Color.Lime
        Me.lblNS7.Location = New System.Drawing.Point(234, 358)
        Me.lblNS7.Name = "lblNS7"
        Me.lblNS7.Size = New System.Drawing.Size(56, 21)
        Me.lblNS7.TabIndex = 69
        Me.lblNS7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS8
        '
        Me.lblNS8.BackColor = System.Drawing.Color.Black
        Me.lblNS8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS8.ForeColor = System.Drawing.Color.Lime
        Me.lblNS8.Location = New System.Drawing.Point(234, 393)
        Me.lblNS8.Name = "lblNS8"
        Me.lblNS8.Size = New System.Drawing.Size(56, 21)
        Me.lblNS8.TabIndex = 70
        Me.lblNS8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS9
        '
        Me.lblNS9.BackColor = System.Drawing.Color.Black
        Me.lblNS9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS9.ForeColor = System.Drawing.Color.Lime
        Me.lblNS9.Location = New System.Drawing.Point(234, 428)
        Me.lblNS9.Name = "lblNS9"
        Me.lblNS9.Size = New System.Drawing.Size(56, 21)
        Me.lblNS9.TabIndex = 71
        Me.lblNS9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS10
        '
        Me.lblNS10.BackColor = System.Drawing.Color.Black
        Me.lblNS10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS10.ForeColor = System.Drawing.Color.Lime
        Me.lblNS10.Location = New System.Drawing.Point(234, 463)
        Me.lblNS10.Name = "lblNS10"
        Me.lblNS10.Size = New System.Drawing.Size(56, 21)
        Me.lblNS10.TabIndex = 72
        Me.lblNS10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS11
        '
        Me.lblNS11.BackColor = System.Drawing.Color.Black
        Me.lblNS11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS11.ForeColor = System.Drawing.Color.Lime
        Me.lblNS11.Location = New System.Drawing.Point(234, 498)
        Me.lblNS11.Name = "lblNS11"
        Me.lblNS11.Size = New System.Drawing.Size(56, 21)
        Me.lblNS11.TabIndex = 73
        Me.lblNS11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS12
        '
        Me.lblNS12.BackColor = System.Drawing.Color.Black
        Me.lblNS12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS12.ForeColor = System.Drawing.Color.Lime
        Me.lblNS12.Location = New System.Drawing.Point(234, 533)
        Me.lblNS12.Name = "lblNS12"
        Me.lblNS12.Size = New System.Drawing.Size(56, 21)
        Me.lblNS12.TabIndex = 74
        Me.lblNS12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS1
        '
        Me.lblHS1.BackColor = System.Drawing.Color.Black
        Me.lblHS1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS1.ForeColor = System.Drawing.Color.Lime
        Me.lblHS1.Location = New System.Drawing.Point(560, 148)
        Me.lblHS1.Name = "lblHS1"
        Me.lblHS1.Size = New System.Drawing.Size(56, 21)
        Me.lblHS1.TabIndex = 75
        Me.lblHS1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS2
        '
        Me.lblHS2.BackColor = System.Drawing.Color.Black
        Me.lblHS2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS2.ForeColor = System.Drawing.Color.Lime
        Me.lblHS2.Location = New System.Drawing.Point(560, 183)
        Me.lblHS2.Name = "lblHS2"
        Me.lblHS2.Size = New System.Drawing.Size(56, 21)
        Me.lblHS2.TabIndex = 76
        Me.lblHS2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS3
        '
        Me.lblHS3.BackColor = System.Drawing.Color.Black
        Me.lblHS3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS3.ForeColor = System.Drawing.Color.Lime
        Me.lblHS3.Location = New System.Drawing.Point(560, 218)
        Me.lblHS3.Name = "lblHS3"
        Me.lblHS3.Size = New System.Drawing.Size(56, 21)
        Me.lblHS3.TabIndex = 77
        Me.lblHS3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS4
        '
        Me.lblHS4.BackColor = System.Drawing.Color.Black
        Me.lblHS4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS4.ForeColor = System.Drawing.Color.Lime
        Me.lblHS4.Location = New System.Drawing.Point(560, 253)
        Me.lblHS4.Name = "lblHS4"
        Me.lblHS4.Size = New System.Drawing.Size(56, 21)
        Me.lblHS4.TabIndex = 78
        Me.lblHS4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS5
        '
        Me.lblHS5.BackColor = System.Drawing.Color.Black
        Me.lblHS5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS5.ForeColor = System.Drawing.Color.Lime
        Me.lblHS5.Location = New System.Drawing.Point(560, 288)
        Me.lblHS5.Name = "lblHS5"
        Me.lblHS5.Size = New System.Drawing.Size(56, 21)
        Me.lblHS5.TabIndex = 79
        Me.lblHS5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS6
        '
        Me.lblHS6.BackColor = System.Drawing.Color.Black
        Me.lblHS6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS6.ForeColor = System.Drawing.Color.Lime
        Me.lblHS6.Location = New System.Drawing.Point(560, 323)
        Me.lblHS6.Name = "lblHS6"
        Me.lblHS6.Size = New System.Drawing.Size(56, 21)
        Me.lblHS6.TabIndex = 80
        Me.lblHS6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS7
        '
        Me.lblHS7.BackColor = System.Drawing.Color.Black
        Me.lblHS7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS7.ForeColor = System.Drawing.Color.Lime
        Me.lblHS7.Location = New System.Drawing.Point(560, 358)
        Me.lblHS7.Name = "lblHS7"
        Me.lblHS7.Size = New System.Drawing.Size(56, 21)
        Me.lblHS7.TabIndex = 81
        Me.lblHS7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS8
        '
        Me.lblHS8.BackColor = System.Drawing.Color.Black
        Me.lblHS8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS8.ForeColor = System.Drawing.Color.Lime
        Me.lblHS8.Location = New System.Drawing.Point(560, 393)
        Me.lblHS8.Name = "lblHS8"
        Me.lblHS8.Size = New System.Drawing.Size(56, 21)
        Me.lblHS8.TabIndex = 82
        Me.lblHS8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS9
        '
        Me.lblHS9.BackColor = System.Drawing.Color.Black
        Me.lblHS9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS9.ForeColor = System.Drawing.Color.Lime
        Me.lblHS9.Location = New System.Drawing.Point(560, 428)
        Me.lblHS9.Name = "lblHS9"
        Me.lblHS9.Size = New System.Drawing.Size(56, 21)
        Me.lblHS9.TabIndex = 83
        Me.lblHS9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS10
        '
        Me.lblHS10.BackColor = System.Drawing.Color.Black
        Me.lblHS10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS10.ForeColor = System.Drawing.Color.Lime
        Me.lblHS10.Location = New System.Drawing.Point(560, 463)
        Me.lblHS10.Name = "lblHS10"
        Me.lblHS10.Size = New System.Drawing.Size(56, 21)
        Me.lblHS10.TabIndex = 84
        Me.lblHS10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS11
        '
        Me.lblHS11.BackColor = System.Drawing.Color.Black
        Me.lblHS11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS11.ForeColor = System.Drawing.Color.Lime
        Me.lblHS11.Location = New System.Drawing.Point(560, 498)
        Me.lblHS11.Name = "lblHS11"
        Me.lblHS11.Size = New System.Drawing.Size(56, 21)
        Me.lblHS11.TabIndex = 85
        Me.lblHS11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS12
        '
        Me.lblHS12.BackColor = System.Drawing.Color.Black
        Me.lblHS12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS12.ForeColor = System.Drawing.Color.Lime
        Me.lblHS12.Location = New System.Drawing.Point(560, 533)
        Me.lblHS12.Name = "lblHS12"
        Me.lblHS12.Size = New System.Drawing.Size(56, 21)
        Me.lblHS12.TabIndex = 86
        Me.lblHS12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.White
        Me.btnBack.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ForeColor = System.Drawing.Color.Black
        Me.btnBack.Location = New System.Drawing.Point(1, 1)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 28)
        Me.btnBack.TabIndex = 1550
        Me.btnBack.TabStop = False
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnFocus
        '
        Me.btnFocus.BackColor = System.Drawing.Color.Black
        Me.btnFocus.Font = New System.Drawing.Font("Consolas", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFocus.ForeColor = System.Drawing.Color.Lime
        Me.btnFocus.Location = New System.Drawing.Point(-100, 33)
        Me.btnFocus.Name = "btnFocus"
        Me.btnFocus.Size = New System.Drawing.Size(66, 26)
        Me.btnFocus.TabIndex = 1551
        Me.btnFocus.Text = "Focus"
        Me.btnFocus.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Black
        Me.btnExit.Location = New System.Drawing.Point(559, 1)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 1552
        Me.btnExit.TabStop = False
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'lblNewGame
        '
        Me.lblNewGame.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewGame.ForeColor = System.Drawing.Color.Red
        Me.lblNewGame.Location = New System.Drawing.Point(116, 1)
        Me.lblNewGame.Name = "lblNewGame"
        Me.lblNewGame.Size = New System.Drawing.Size(401, 28)
        Me.lblNewGame.TabIndex = 1553
        Me.lblNewGame.Text = "ENTER = New Game, Same Mode"
        Me.lblNewGame.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl13N
        '
        Me.lbl13N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lbl13N.Location = New System.Drawing.Point(10, 564)
        Me.lbl13N.Name = "lbl13N"
        Me.lbl13N.Size = New System.Drawing.Size(40, 29)
        Me.lbl13N.TabIndex = 1554
        Me.lbl13N.Text = "13"
        Me.lbl13N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl14N
        '
        Me.lbl14N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.lbl14N.Location = New System.Drawing.Point(10, 599)
        Me.lbl14N.Name = "lbl14N"
        Me.lbl14N.Size = New System.Drawing.Size(40, 29)
        Me.lbl14N.TabIndex = 1555
        Me.lbl14N.Text = "14"
        Me.lbl14N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl15N
        '
        Me.lbl15N.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15N.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl15N.Location = New System.Drawing.Point(10, 634)
        Me.lbl15N.Name = "lbl15N"
        Me.lbl15N.Size = New System.Drawing.Size(40, 29)
        Me.lbl15N.TabIndex = 1556
        Me.lbl15N.Text = "15"
        Me.lbl15N.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblN13
        '
        Me.lblN13.AutoEllipsis = True
        Me.lblN13.BackColor = System.Drawing.Color.Black
        Me.lblN13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN13.ForeColor = System.Drawing.Color.Lime
        Me.lblN13.Location = New System.Drawing.Point(55, 568)
        Me.lblN13.Name = "lblN13"
        Me.lblN13.Size = New System.Drawing.Size(180, 21)
        Me.lblN13.TabIndex = 1557
        Me.lblN13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN14
        '
        Me.lblN14.AutoEllipsis = True
        Me.lblN14.BackColor = System.Drawing.Color.Black
        Me.lblN14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN14.ForeColor = System.Drawing.Color.Lime
        Me.lblN14.Location = New System.Drawing.Point(55, 603)
        Me.lblN14.Name = "lblN14"
        Me.lblN14.Size = New System.Drawing.Size(180, 21)
        Me.lblN14.TabIndex = 1558
        Me.lblN14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblN15
        '
        Me.lblN15.AutoEllipsis = True
        Me.lblN15.BackColor = System.Drawing.Color.Black
        Me.lblN15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblN15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblN15.ForeColor = System.Drawing.Color.Lime
        Me.lblN15.Location = New System.Drawing.Point(55, 638)
        Me.lblN15.Name = "lblN15"
        Me.lblN15.Size = New System.Drawing.Size(180, 21)
        Me.lblN15.TabIndex = 1559
        Me.lblN15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNS13
        '
        Me.lblNS13.BackColor = System.Drawing.Color.Black
        Me.lblNS13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS13.ForeColor = System.Drawing.Color.Lime
        Me.lblNS13.Location = New System.Drawing.Point(234, 568)
        Me.lblNS13.Name = "lblNS13"
        Me.lblNS13.Size = New System.Drawing.Size(56, 21)
        Me.lblNS13.TabIndex = 1560
        Me.lblNS13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS14
        '
        Me.lblNS14.BackColor = System.Drawing.Color.Black
        Me.lblNS14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS14.ForeColor = System.Drawing.Color.Lime
        Me.lblNS14.Location = New System.Drawing.Point(234, 603)
        Me.lblNS14.Name = "lblNS14"
        Me.lblNS14.Size = New System.Drawing.Size(56, 21)
        Me.lblNS14.TabIndex = 1561
        Me.lblNS14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNS15
        '
        Me.lblNS15.BackColor = System.Drawing.Color.Black
        Me.lblNS15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNS15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNS15.ForeColor = System.Drawing.Color.Lime
        Me.lblNS15.Location = New System.Drawing.Point(234, 638)
        Me.lblNS15.Name = "lblNS15"
        Me.lblNS15.Size = New System.Drawing.Size(56, 21)
        Me.lblNS15.TabIndex = 1562
        Me.lblNS15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl15H
        '
        Me.lbl15H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(238, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl15H.Location = New System.Drawing.Point(336, 634)
        Me.lbl15H.Name = "lbl15H"
        Me.lbl15H.Size = New System.Drawing.Size(40, 29)
        Me.lbl15H.TabIndex = 1577
        Me.lbl15H.Text = "15"
        Me.lbl15H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl14H
        '
        Me.lbl14H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.lbl14H.Location = New System.Drawing.Point(336, 599)
        Me.lbl14H.Name = "lbl14H"
        Me.lbl14H.Size = New System.Drawing.Size(40, 29)
        Me.lbl14H.TabIndex = 1576
        Me.lbl14H.Text = "14"
        Me.lbl14H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl13H
        '
        Me.lbl13H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.lbl13H.Location = New System.Drawing.Point(336, 564)
        Me.lbl13H.Name = "lbl13H"
        Me.lbl13H.Size = New System.Drawing.Size(40, 29)
        Me.lbl13H.TabIndex = 1575
        Me.lbl13H.Text = "13"
        Me.lbl13H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl12H
        '
        Me.lbl12H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl12H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.lbl12H.Location = New System.Drawing.Point(336, 529)
        Me.lbl12H.Name = "lbl12H"
        Me.lbl12H.Size = New System.Drawing.Size(40, 29)
        Me.lbl12H.TabIndex = 1574
        Me.lbl12H.Text = "12"
        Me.lbl12H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl11H
        '
        Me.lbl11H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl11H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.lbl11H.Location = New System.Drawing.Point(336, 494)
        Me.lbl11H.Name = "lbl11H"
        Me.lbl11H.Size = New System.Drawing.Size(40, 29)
        Me.lbl11H.TabIndex = 1573
        Me.lbl11H.Text = "11"
        Me.lbl11H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl10H
        '
        Me.lbl10H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.lbl10H.Location = New System.Drawing.Point(336, 459)
        Me.lbl10H.Name = "lbl10H"
        Me.lbl10H.Size = New System.Drawing.Size(40, 29)
        Me.lbl10H.TabIndex = 1572
        Me.lbl10H.Text = "10"
        Me.lbl10H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl9H
        '
        Me.lbl9H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(136, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(136, Byte), Integer))
        Me.lbl9H.Location = New System.Drawing.Point(336, 424)
        Me.lbl9H.Name = "lbl9H"
        Me.lbl9H.Size = New System.Drawing.Size(40, 29)
        Me.lbl9H.TabIndex = 1571
        Me.lbl9H.Text = "9"
        Me.lbl9H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl8H
        '
        Me.lbl8H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.lbl8H.Location = New System.Drawing.Point(336, 389)
        Me.lbl8H.Name = "lbl8H"
        Me.lbl8H.Size = New System.Drawing.Size(40, 29)
        Me.lbl8H.TabIndex = 1570
        Me.lbl8H.Text = "8"
        Me.lbl8H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl7H
        '
        Me.lbl7H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.lbl7H.Location = New System.Drawing.Point(336, 354)
        Me.lbl7H.Name = "lbl7H"
        Me.lbl7H.Size = New System.Drawing.Size(40, 29)
        Me.lbl7H.TabIndex = 1569
        Me.lbl7H.Text = "7"
        Me.lbl7H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl6H
        '
        Me.lbl6H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.lbl6H.Location = New System.Drawing.Point(336, 319)
        Me.lbl6H.Name = "lbl6H"
        Me.lbl6H.Size = New System.Drawing.Size(40, 29)
        Me.lbl6H.TabIndex = 1568
        Me.lbl6H.Text = "6"
        Me.lbl6H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl5H
        '
        Me.lbl5H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.lbl5H.Location = New System.Drawing.Point(336, 284)
        Me.lbl5H.Name = "lbl5H"
        Me.lbl5H.Size = New System.Drawing.Size(40, 29)
        Me.lbl5H.TabIndex = 1567
        Me.lbl5H.Text = "5"
        Me.lbl5H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl4H
        '
        Me.lbl4H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer))
        Me.lbl4H.Location = New System.Drawing.Point(336, 249)
        Me.lbl4H.Name = "lbl4H"
        Me.lbl4H.Size = New System.Drawing.Size(40, 29)
        Me.lbl4H.TabIndex = 1566
        Me.lbl4H.Text = "4"
        Me.lbl4H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl3H
        '
        Me.lbl3H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(34, Byte), Integer))
        Me.lbl3H.Location = New System.Drawing.Point(336, 214)
        Me.lbl3H.Name = "lbl3H"
        Me.lbl3H.Size = New System.Drawing.Size(40, 29)
        Me.lbl3H.TabIndex = 1565
        Me.lbl3H.Text = "3"
        Me.lbl3H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl2H
        '
        Me.lbl2H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2H.ForeColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.lbl2H.Location = New System.Drawing.Point(336, 179)
        Me.lbl2H.Name = "lbl2H"
        Me.lbl2H.Size = New System.Drawing.Size(40, 29)
        Me.lbl2H.TabIndex = 1564
        Me.lbl2H.Text = "2"
        Me.lbl2H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl1H
        '
        Me.lbl1H.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1H.ForeColor = System.Drawing.Color.Lime
        Me.lbl1H.Location = New System.Drawing.Point(336, 144)
        Me.lbl1H.Name = "lbl1H"
        Me.lbl1H.Size = New System.Drawing.Size(40, 29)
        Me.lbl1H.TabIndex = 1563
        Me.lbl1H.Text = "1"
        Me.lbl1H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblH13
        '
        Me.lblH13.AutoEllipsis = True
        Me.lblH13.BackColor = System.Drawing.Color.Black
        Me.lblH13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH13.ForeColor = System.Drawing.Color.Lime
        Me.lblH13.Location = New System.Drawing.Point(381, 568)
        Me.lblH13.Name = "lblH13"
        Me.lblH13.Size = New System.Drawing.Size(180, 21)
        Me.lblH13.TabIndex = 1578
        Me.lblH13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH14
        '
        Me.lblH14.AutoEllipsis = True
        Me.lblH14.BackColor = System.Drawing.Color.Black
        Me.lblH14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH14.ForeColor = System.Drawing.Color.Lime
        Me.lblH14.Location = New System.Drawing.Point(381, 603)
        Me.lblH14.Name = "lblH14"
        Me.lblH14.Size = New System.Drawing.Size(180, 21)
        Me.lblH14.TabIndex = 1579
        Me.lblH14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblH15
        '
        Me.lblH15.AutoEllipsis = True
        Me.lblH15.BackColor = System.Drawing.Color.Black
        Me.lblH15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblH15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblH15.ForeColor = System.Drawing.Color.Lime
        Me.lblH15.Location = New System.Drawing.Point(381, 638)
        Me.lblH15.Name = "lblH15"
        Me.lblH15.Size = New System.Drawing.Size(180, 21)
        Me.lblH15.TabIndex = 1580
        Me.lblH15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHS13
        '
        Me.lblHS13.BackColor = System.Drawing.Color.Black
        Me.lblHS13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS13.ForeColor = System.Drawing.Color.Lime
        Me.lblHS13.Location = New System.Drawing.Point(560, 568)
        Me.lblHS13.Name = "lblHS13"
        Me.lblHS13.Size = New System.Drawing.Size(56, 21)
        Me.lblHS13.TabIndex = 1581
        Me.lblHS13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS14
        '
        Me.lblHS14.BackColor = System.Drawing.Color.Black
        Me.lblHS14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS14.ForeColor = System.Drawing.Color.Lime
        Me.lblHS14.Location = New System.Drawing.Point(560, 603)
        Me.lblHS14.Name = "lblHS14"
        Me.lblHS14.Size = New System.Drawing.Size(56, 21)
        Me.lblHS14.TabIndex = 1582
        Me.lblHS14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHS15
        '
        Me.lblHS15.BackColor = System.Drawing.Color.Black
        Me.lblHS15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHS15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHS15.ForeColor = System.Drawing.Color.Lime
        Me.lblHS15.Location = New System.Drawing.Point(560, 638)
        Me.lblHS15.Name = "lblHS15"
        Me.lblHS15.Size = New System.Drawing.Size(56, 21)
        Me.lblHS15.TabIndex = 1583
        Me.lblHS15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPressEnter
        '
        Me.lblPressEnter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressEnter.ForeColor = System.Drawing.Color.Red
        Me.lblPressEnter.Location = New System.Drawing.Point(116, 1)
        Me.lblPressEnter.Name = "lblPressEnter"
        Me.lblPressEnter.Size = New System.Drawing.Size(401, 28)
        Me.lblPressEnter.TabIndex = 1584
        Me.lblPressEnter.Text = "Press ENTER"
        Me.lblPressEnter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblPressEnter.Visible = False
        '
        'frmScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(634, 677)
        Me.Controls.Add(Me.lblHS15)
        Me.Controls.Add(Me.lblHS14)
        Me.Controls.Add(Me.lblHS13)
        Me.Controls.Add(Me.lblH15)
        Me.Controls.Add(Me.lblH14)
        Me.Controls.Add(Me.lblH13)
        Me.Controls.Add(Me.lbl15H)
        Me.Controls.Add(Me.lbl14H)
        Me.Controls.Add(Me.lbl13H)
        Me.Controls.Add(Me.lbl12H)
        Me.Controls.Add(Me.lbl11H)
        Me.Controls.Add(Me.lbl10H)
        Me.Controls.Add(Me.lbl9H)
        Me.Controls.Add(Me.lbl8H)
        Me.Controls.Add(Me.lbl7H)
        Me.Controls.Add(Me.lbl6H)
        Me.Controls.Add(Me.lbl5H)
        Me.Controls.Add(Me.lbl4H)
        Me.Controls.Add(Me.lbl3H)
        Me.Controls.Add(Me.lbl2H)
        Me.Controls.Add(Me.lbl1H)
        Me.Controls.Add(Me.lblNS15)
        Me.Controls.Add(Me.lblNS14)
        Me.Controls.Add(Me.lblNS13)
        Me.Controls.Add(Me.lblN15)
        Me.Controls.Add(Me.lblN14)
        Me.Controls.Add(Me.lblN13)
        Me.Controls.Add(Me.lbl15N)
        Me.Controls.Add(Me.lbl14N)
        Me.Controls.Add(Me.lbl13N)
        Me.Controls.Add(Me.lblNewGame)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnFocus)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.lblHS12)
        Me.Controls.Add(Me.lblHS11)
        Me.Controls.Add(Me.lblHS10)
        Me.Controls.Add(Me.lblHS9)
        Me.Controls.Add(Me.lblHS8)
        Me.Controls.Add(Me.lblHS7)
        Me.Controls.Add(Me.lblHS6)
        Me.Controls.Add(Me.lblHS5)
        Me.Controls.Add(Me.lblHS4)
        Me.Controls.Add(Me.lblHS3)
        Me.Controls.Add(Me.lblHS2)
        Me.Controls.Add(Me.lblHS1)
        Me.Controls.Add(Me.lblNS12)
        Me.Controls.Add(Me.lblNS11)
        Me.Controls.Add(Me.lblNS10)
        Me.Controls.Add(Me.lblNS9)
        Me.Controls.Add(Me.lblNS8)
        Me.Controls.Add(Me.lblNS7)
        Me.Controls.Add(Me.lblNS6)
        Me.Controls.Add(Me.lblNS5)
        Me.Controls.Add(Me.lblNS4)
        Me.Controls.Add(Me.lblNS3)
        Me.Controls.Add(Me.lblNS2)
        Me.Controls.Add(Me.lblNS1)
        Me.Controls.Add(Me.lblH11)
        Me.Controls.Add(Me.lblH12)
        Me.Controls.Add(Me.lbl12N)
        Me.Controls.Add(Me.lbl11N)
        Me.Controls.Add(Me.lblN11)
        Me.Controls.Add(Me.lblN12)
        Me.Controls.Add(Me.lbl10N)
        Me.Controls.Add(Me.lbl9N)
        Me.Controls.Add(Me.lbl8N)
        Me.Controls.Add(Me.lbl7N)
        Me.Controls.Add(Me.lbl6N)
        Me.Controls.Add(Me.lbl5N)
        Me.Controls.Add(Me.lbl4N)
        Me.Controls.Add(Me.lbl3N)
        Me.Controls.Add(Me.lbl2N)
        Me.Controls.Add(Me.lbl1N)
        Me.Controls.Add(Me.lblNormalTitle)
        Me.Controls.Add(Me.lblHardTitle)
        Me.Controls.Add(Me.lblH10)
        Me.Controls.Add(Me.lblN10)
        Me.Controls.Add(Me.lblH9)
        Me.Controls.Add(Me.lblN9)
        Me.Controls.Add(Me.lblH8)
        Me.Controls.Add(Me.lblN8)
        Me.Controls.Add(Me.lblH7)
        Me.Controls.Add(Me.lblN7)
        Me.Controls.Add(Me.lblH6)
        Me.Controls.Add(Me.lblN6)
        Me.Controls.Add(Me.lblH5)
        Me.Controls.Add(Me.lblN5)
        Me.Controls.Add(Me.lblN4)
        Me.Controls.Add(Me.lblH4)
        Me.Controls.Add(Me.lblN3)
        Me.Controls.Add(Me.lblH3)
        Me.Controls.Add(Me.lblH2)
        Me.Controls.Add(Me.lblH1)
        Me.Controls.Add(Me.lblN2)
        Me.Controls.Add(Me.lblN1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblHighTitle)
        Me.Controls.Add(Me.lblPressEnter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Block Runner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblHighTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblN1 As System.Windows.Forms.Label
    Friend WithEvents lblN2 As System.Windows.Forms.Label
    Friend WithEvents lblH1 As System.Windows.Forms.Label
    Friend WithEvents lblH2 As System.Windows.Forms.Label
    Friend WithEvents lblH3 As System.Windows.Forms.Label
    Friend WithEvents lblN3 As System.Windows.Forms.Label
    Friend WithEvents lblH4 As System.Windows.Forms.Label
    Friend WithEvents lblN4 As System.Windows.Forms.Label
    Friend WithEvents lblN5 As System.Windows.Forms.Label
    Friend WithEvents lblH5 As System.Windows.Forms.Label
    Friend WithEvents lblN6 As System.Windows.Forms.Label
    Friend WithEvents lblH6 As System.Windows.Forms.Label
    Friend WithEvents lblN7 As System.Windows.Forms.Label
    Friend WithEvents lblH7 As System.Windows.Forms.Label
    Friend WithEvents lblN8 As System.Windows.Forms.Label
    Friend WithEvents lblH8 As System.Windows.Forms.Label
    Friend WithEvents lblN9 As System.Windows.Forms.Label
    Friend WithEvents lblH9 As System.Windows.Forms.Label
    Friend WithEvents lblN10 As System.Windows.Forms.Label
    Friend WithEvents lblH10 As System.Windows.Forms.Label
    Friend WithEvents lblHardTitle As System.Windows.Forms.Label
    Friend WithEvents lblNormalTitle As System.Windows.Forms.Label
    Friend WithEvents lbl1N As System.Windows.Forms.Label
    Friend WithEvents lbl2N As System.Windows.Forms.Label
    Friend WithEvents lbl3N As System.Windows.Forms.Label
    Friend WithEvents lbl4N As System.Windows.Forms.Label
    Friend WithEvents lbl5N As System.Windows.Forms.Label
    Friend WithEvents lbl6N As System.Windows.Forms.Label
    Friend WithEvents lbl7N As System.Windows.Forms.Label
    Friend WithEvents lbl8N As System.Windows.Forms.Label
    Friend WithEvents lbl9N As System.Windows.Forms.Label
    Friend WithEvents lbl10N As System.Windows.Forms.Label
    Friend WithEvents lblN12 As System.Windows.Forms.Label
    Friend WithEvents lblN11 As System.Windows.Forms.Label
    Friend WithEvents lbl11N As System.Windows.Forms.Label
    Friend WithEvents lbl12N As System.Windows.Forms.Label
    Friend WithEvents lblH12 As System.Windows.Forms.Label
    Friend WithEvents lblH11 As System.Windows.Forms.Label
    Friend WithEvents lblNS1 As System.Windows.Forms.Label
    Friend WithEvents lblNS2 As System.Windows.Forms.Label
    Friend WithEvents lblNS3 As System.Windows.Forms.Label
    Friend WithEvents lblNS4 As System.Windows.Forms.Label
    Friend WithEvents lblNS5 As System.Windows.Forms.Label
    Friend WithEvents lblNS6 As System.Windows.Forms.Label
    Friend WithEvents lblNS7 As System.Windows.Forms.Label
    Friend WithEvents lblNS8 As System.Windows.Forms.Label
    Friend WithEvents lblNS9 As System.Windows.Forms.Label
    Friend WithEvents lblNS10 As System.Windows.Forms.Label
    Friend WithEvents lblNS11 As System.Windows.Forms.Label
    Friend WithEvents lblNS12 As System.Windows.Forms.Label
    Friend WithEvents lblHS1 As System.Windows.Forms.Label
    Friend WithEvents lblHS2 As System.Windows.Forms.Label
    Friend WithEvents lblHS3 As System.Windows.Forms.Label
    Friend WithEvents lblHS4 As System.Windows.Forms.Label
    Friend WithEvents lblHS5 As System.Windows.Forms.Label
    Friend WithEvents lblHS6 As System.Windows.Forms.Label
    Friend WithEvents lblHS7 As System.Windows.Forms.Label
    Friend WithEvents lblHS8 As System.Windows.Forms.Label
    Friend WithEvents lblHS9 As System.Windows.Forms.Label
    Friend WithEvents lblHS10 As System.Windows.Forms.Label
    Friend WithEvents lblHS11 As System.Windows.Forms.Label
    Friend WithEvents lblHS12 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnFocus As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblNewGame As System.Windows.Forms.Label
    Friend WithEvents lbl13N As System.Windows.Forms.Label
    Friend WithEvents lbl14N As System.Windows.Forms.Label
    Friend WithEvents lbl15N As System.Windows.Forms.Label
    Friend WithEvents lblN13 As System.Windows.Forms.Label
    Friend WithEvents lblN14 As System.Windows.Forms.Label
    Friend WithEvents lblN15 As System.Windows.Forms.Label
    Friend WithEvents lblNS13 As System.Windows.Forms.Label
    Friend WithEvents lblNS14 As System.Windows.Forms.Label
    Friend WithEvents lblNS15 As System.Windows.Forms.Label
    Friend WithEvents lbl15H As System.Windows.Forms.Label
    Friend WithEvents lbl14H As System.Windows.Forms.Label
    Friend WithEvents lbl13H As System.Windows.Forms.Label
    Friend WithEvents lbl12H As System.Windows.Forms.Label
    Friend WithEvents lbl11H As System.Windows.Forms.Label
    Friend WithEvents lbl10H As System.Windows.Forms.Label
    Friend WithEvents lbl9H As System.Windows.Forms.Label
    Friend WithEvents lbl8H As System.Windows.Forms.Label
    Friend WithEvents lbl7H As System.Windows.Forms.Label
    Friend WithEvents lbl6H As System.Windows.Forms.Label
    Friend WithEvents lbl5H As System.Windows.Forms.Label
    Friend WithEvents lbl4H As System.Windows.Forms.Label
    Friend WithEvents lbl3H As System.Windows.Forms.Label
    Friend WithEvents lbl2H As System.Windows.Forms.Label
    Friend WithEvents lbl1H As System.Windows.Forms.Label
    Friend WithEvents lblH13 As System.Windows.Forms.Label
    Friend WithEvents lblH14 As System.Windows.Forms.Label
    Friend WithEvents lblH15 As System.Windows.Forms.Label
    Friend WithEvents lblHS13 As System.Windows.Forms.Label
    Friend WithEvents lblHS14 As System.Windows.Forms.Label
    Friend WithEvents lblHS15 As System.Windows.Forms.Label
    Friend WithEvents lblPressEnter As System.Windows.Forms.Label
End Class
