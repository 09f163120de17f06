<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Favoriten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Favoriten))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.X9 = New System.Windows.Forms.Label()
        Me.X8 = New System.Windows.Forms.Label()
        Me.X7 = New System.Windows.Forms.Label()
        Me.X4 = New System.Windows.Forms.Label()
        Me.X5 = New System.Windows.Forms.Label()
        Me.X6 = New System.Windows.Forms.Label()
        Me.X3 = New System.Windows.Forms.Label()
        Me.X2 = New System.Windows.Forms.Label()
        Me.X1 = New System.Windows.Forms.Label()
        Me.P9 = New System.Windows.Forms.Label()
        Me.P6 = New System.Windows.Forms.Label()
        Me.P3 = New System.Windows.Forms.Label()
        Me.P8 = New System.Windows.Forms.Label()
        Me.P5 = New System.Windows.Forms.Label()
        Me.P2 = New System.Windows.Forms.Label()
        Me.P7 = New System.Windows.Forms.Label()
        Me.P1 = New System.Windows.Forms.Label()
        Me.L8 = New System.Windows.Forms.Label()
        Me.L7 = New System.Windows.Forms.Label()
        Me.L4 = New System.Windows.Forms.Label()
        Me.L5 = New System.Windows.Forms.Label()
        Me.L9 = New System.Windows.Forms.Label()
        Me.L6 = New System.Windows.Forms.Label()
        Me.L3 = New System.Windows.Forms.Label()
        Me.L2 = New System.Windows.Forms.Label()
        Me.L1 = New System.Windows.Forms.Label()
        Me.P4 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-11, -22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 65)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Schnellzugriffe"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 65)
        Me.GroupBox1.TabIndex = 39
        Me.GroupBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(278, 48)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Tipp:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sie können im Browser auch Shortcuts wie z.B." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """STRG + 1"" oder ""S" & _
            "TRG + 2"" verwenden."
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 571)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(708, 78)
        Me.Panel1.TabIndex = 40
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(708, 2)
        Me.Panel20.TabIndex = 95
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(594, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 34)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "Fertig"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.X9)
        Me.Panel2.Controls.Add(Me.X8)
        Me.Panel2.Controls.Add(Me.X7)
        Me.Panel2.Controls.Add(Me.X4)
        Me.Panel2.Controls.Add(Me.X5)
        Me.Panel2.Controls.Add(Me.X6)
        Me.Panel2.Controls.Add(Me.X3)
        Me.Panel2.Controls.Add(Me.X2)
        Me.Panel2.Controls.Add(Me.X1)
        Me.Panel2.Controls.Add(Me.P9)
        Me.Panel2.Controls.Add(Me.P6)
        Me.Panel2.Controls.Add(Me.P3)
        Me.Panel2.Controls.Add(Me.P8)
        Me.Panel2.Controls.Add(Me.P5)
        Me.Panel2.Controls.Add(Me.P2)
        Me.Panel2.Controls.Add(Me.P7)
        Me.Panel2.Controls.Add(Me.P4)
        Me.Panel2.Controls.Add(Me.P1)
        Me.Panel2.Controls.Add(Me.L8)
        Me.Panel2.Controls.Add(Me.L7)
        Me.Panel2.Controls.Add(Me.L4)
        Me.Panel2.Controls.Add(Me.L5)
        Me.Panel2.Controls.Add(Me.L9)
        Me.Panel2.Controls.Add(Me.L6)
        Me.Panel2.Controls.Add(Me.L3)
        Me.Panel2.Controls.Add(Me.L2)
        Me.Panel2.Controls.Add(Me.L1)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox7)
        Me.Panel2.Controls.Add(Me.PictureBox6)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Location = New System.Drawing.Point(60, 44)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(575, 510)
        Me.Panel2.TabIndex = 41
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.Location = New System.Drawing.Point(452, 457)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 23)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "9"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.Location = New System.Drawing.Point(265, 455)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(20, 23)
        Me.Label10.TabIndex = 82
        Me.Label10.Text = "8"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.Location = New System.Drawing.Point(78, 457)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 23)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "7"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.Location = New System.Drawing.Point(452, 295)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 23)
        Me.Label8.TabIndex = 80
        Me.Label8.Text = "6"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.Location = New System.Drawing.Point(265, 295)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 23)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.Location = New System.Drawing.Point(78, 295)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 23)
        Me.Label6.TabIndex = 78
        Me.Label6.Text = "4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(452, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 23)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.Location = New System.Drawing.Point(265, 130)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 23)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(78, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(20, 23)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "1"
        '
        'X9
        '
        Me.X9.AutoSize = True
        Me.X9.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X9.ForeColor = System.Drawing.Color.White
        Me.X9.Image = CType(resources.GetObject("X9.Image"), System.Drawing.Image)
        Me.X9.Location = New System.Drawing.Point(402, 455)
        Me.X9.Name = "X9"
        Me.X9.Size = New System.Drawing.Size(22, 25)
        Me.X9.TabIndex = 74
        Me.X9.Text = "x"
        '
        'X8
        '
        Me.X8.AutoSize = True
        Me.X8.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X8.ForeColor = System.Drawing.Color.White
        Me.X8.Image = CType(resources.GetObject("X8.Image"), System.Drawing.Image)
        Me.X8.Location = New System.Drawing.Point(214, 455)
        Me.X8.Name = "X8"
        Me.X8.Size = New System.Drawing.Size(22, 25)
        Me.X8.TabIndex = 73
        Me.X8.Text = "x"
        '
        'X7
        '
        Me.X7.AutoSize = True
        Me.X7.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X7.ForeColor = System.Drawing.Color.White
        Me.X7.Image = CType(resources.GetObject("X7.Image"), System.Drawing.Image)
        Me.X7.Location = New System.Drawing.Point(28, 455)
        Me.X7.Name = "X7"
        Me.X7.Size = New System.Drawing.Size(22, 25)
        Me.X7.TabIndex = 72
        Me.X7.Text = "x"
        '
        'X4
        '
        Me.X4.AutoSize = True
        Me.X4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X4.ForeColor = System.Drawing.Color.White
        Me.X4.Image = CType(resources.GetObject("X4.Image"), System.Drawing.Image)
        Me.X4.Location = New System.Drawing.Point(28, 293)
        Me.X4.Name = "X4"
        Me.X4.Size = New System.Drawing.Size(22, 25)
        Me.X4.TabIndex = 71
        Me.X4.Text = "x"
        '
        'X5
        '
        Me.X5.AutoSize = True
        Me.X5.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X5.ForeColor = System.Drawing.Color.White
        Me.X5.Image = CType(resources.GetObject("X5.Image"), System.Drawing.Image)
        Me.X5.Location = New System.Drawing.Point(214, 293)
        Me.X5.Name = "X5"
        Me.X5.Size = New System.Drawing.Size(22, 25)
        Me.X5.TabIndex = 70
        Me.X5.Text = "x"
        '
        'X6
        '
        Me.X6.AutoSize = True
        Me.X6.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X6.ForeColor = System.Drawing.Color.White
        Me.X6.Image = CType(resources.GetObject("X6.Image"), System.Drawing.Image)
        Me.X6.Location = New System.Drawing.Point(402, 293)
        Me.X6.Name = "X6"
        Me.X6.Size = New System.Drawing.Size(22, 25)
        Me.X6.TabIndex = 69
        Me.X6.Text = "x"
        '
        'X3
        '
        Me.X3.AutoSize = True
        Me.X3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X3.ForeColor = System.Drawing.Color.White
        Me.X3.Image = CType(resources.GetObject("X3.Image"), System.Drawing.Image)
        Me.X3.Location = New System.Drawing.Point(402, 128)
        Me.X3.Name = "X3"
        Me.X3.Size = New System.Drawing.Size(22, 25)
        Me.X3.TabIndex = 68
        Me.X3.Text = "x"
        '
        'X2
        '
        Me.X2.AutoSize = True
        Me.X2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X2.ForeColor = System.Drawing.Color.White
        Me.X2.Image = CType(resources.GetObject("X2.Image"), System.Drawing.Image)
        Me.X2.Location = New System.Drawing.Point(214, 128)
        Me.X2.Name = "X2"
        Me.X2.Size = New System.Drawing.Size(22, 25)
        Me.X2.TabIndex = 67
        Me.X2.Text = "x"
        '
        'X1
        '
        Me.X1.AutoSize = True
        Me.X1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.X1.ForeColor = System.Drawing.Color.White
        Me.X1.Image = CType(resources.GetObject("X1.Image"), System.Drawing.Image)
        Me.X1.Location = New System.Drawing.Point(28, 128)
        Me.X1.Name = "X1"
        Me.X1.Size = New System.Drawing.Size(22, 25)
        Me.X1.TabIndex = 66
        Me.X1.Text = "x"
        '
        'P9
        '
        Me.P9.AutoSize = True
        Me.P9.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P9.ForeColor = System.Drawing.Color.White
        Me.P9.Image = CType(resources.GetObject("P9.Image"), System.Drawing.Image)
        Me.P9.Location = New System.Drawing.Point(501, 455)
        Me.P9.Name = "P9"
        Me.P9.Size = New System.Drawing.Size(27, 25)
        Me.P9.TabIndex = 65
        Me.P9.Text = "+"
        '
        'P6
        '
        Me.P6.AutoSize = True
        Me.P6.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P6.ForeColor = System.Drawing.Color.White
        Me.P6.Image = CType(resources.GetObject("P6.Image"), System.Drawing.Image)
        Me.P6.Location = New System.Drawing.Point(501, 293)
        Me.P6.Name = "P6"
        Me.P6.Size = New System.Drawing.Size(27, 25)
        Me.P6.TabIndex = 64
        Me.P6.Text = "+"
        '
        'P3
        '
        Me.P3.AutoSize = True
        Me.P3.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P3.ForeColor = System.Drawing.Color.White
        Me.P3.Image = CType(resources.GetObject("P3.Image"), System.Drawing.Image)
        Me.P3.Location = New System.Drawing.Point(501, 128)
        Me.P3.Name = "P3"
        Me.P3.Size = New System.Drawing.Size(27, 25)
        Me.P3.TabIndex = 63
        Me.P3.Text = "+"
        '
        'P8
        '
        Me.P8.AutoSize = True
        Me.P8.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P8.ForeColor = System.Drawing.Color.White
        Me.P8.Image = CType(resources.GetObject("P8.Image"), System.Drawing.Image)
        Me.P8.Location = New System.Drawing.Point(313, 455)
        Me.P8.Name = "P8"
        Me.P8.Size = New System.Drawing.Size(27, 25)
        Me.P8.TabIndex = 62
        Me.P8.Text = "+"
        '
        'P5
        '
        Me.P5.AutoSize = True
        Me.P5.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P5.ForeColor = System.Drawing.Color.White
        Me.P5.Image = CType(resources.GetObject("P5.Image"), System.Drawing.Image)
        Me.P5.Location = New System.Drawing.Point(313, 293)
        Me.P5.Name = "P5"
        Me.P5.Size = New System.Drawing.Size(27, 25)
        Me.P5.TabIndex = 61
        Me.P5.Text = "+"
        '
        'P2
        '
        Me.P2.AutoSize = True
        Me.P2.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P2.ForeColor = System.Drawing.Color.White
        Me.P2.Image = CType(resources.GetObject("P2.Image"), System.Drawing.Image)
        Me.P2.Location = New System.Drawing.Point(313, 128)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(27, 25)
        Me.P2.TabIndex = 60
        Me.P2.Text = "+"
        '
        'P7
        '
        Me.P7.AutoSize = True
        Me.P7.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P7.ForeColor = System.Drawing.Color.White
        Me.P7.Image = CType(resources.GetObject("P7.Image"), System.Drawing.Image)
        Me.P7.Location = New System.Drawing.Point(127, 455)
        Me.P7.Name = "P7"
        Me.P7.Size = New System.Drawing.Size(27, 25)
        Me.P7.TabIndex = 59
        Me.P7.Text = "+"
        '
        'P1
        '
        Me.P1.AutoSize = True
        Me.P1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P1.ForeColor = System.Drawing.Color.White
        Me.P1.Image = CType(resources.GetObject("P1.Image"), System.Drawing.Image)
        Me.P1.Location = New System.Drawing.Point(127, 128)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(27, 25)
        Me.P1.TabIndex = 57
        Me.P1.Text = "+"
        '
        'L8
        '
        Me.L8.AutoEllipsis = True
        Me.L8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L8.ForeColor = System.Drawing.Color.White
        Me.L8.Image = CType(resources.GetObject("L8.Image"), System.Drawing.Image)
        Me.L8.Location = New System.Drawing.Point(216, 359)
        Me.L8.Name = "L8"
        Me.L8.Size = New System.Drawing.Size(124, 78)
        Me.L8.TabIndex = 56
        Me.L8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L7
        '
        Me.L7.AutoEllipsis = True
        Me.L7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L7.ForeColor = System.Drawing.Color.White
        Me.L7.Image = CType(resources.GetObject("L7.Image"), System.Drawing.Image)
        Me.L7.Location = New System.Drawing.Point(30, 359)
        Me.L7.Name = "L7"
        Me.L7.Size = New System.Drawing.Size(124, 78)
        Me.L7.TabIndex = 55
        Me.L7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L4
        '
        Me.L4.AutoEllipsis = True
        Me.L4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L4.ForeColor = System.Drawing.Color.White
        Me.L4.Image = CType(resources.GetObject("L4.Image"), System.Drawing.Image)
        Me.L4.Location = New System.Drawing.Point(30, 215)
        Me.L4.Name = "L4"
        Me.L4.Size = New System.Drawing.Size(124, 78)
        Me.L4.TabIndex = 54
        Me.L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L5
        '
        Me.L5.AutoEllipsis = True
        Me.L5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L5.ForeColor = System.Drawing.Color.White
        Me.L5.Image = CType(resources.GetObject("L5.Image"), System.Drawing.Image)
        Me.L5.Location = New System.Drawing.Point(216, 205)
        Me.L5.Name = "L5"
        Me.L5.Size = New System.Drawing.Size(124, 78)
        Me.L5.TabIndex = 53
        Me.L5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L9
        '
        Me.L9.AutoEllipsis = True
        Me.L9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L9.ForeColor = System.Drawing.Color.White
        Me.L9.Image = CType(resources.GetObject("L9.Image"), System.Drawing.Image)
        Me.L9.Location = New System.Drawing.Point(404, 359)
        Me.L9.Name = "L9"
        Me.L9.Size = New System.Drawing.Size(124, 78)
        Me.L9.TabIndex = 52
        Me.L9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6
        '
        Me.L6.AutoEllipsis = True
        Me.L6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L6.ForeColor = System.Drawing.Color.White
        Me.L6.Image = CType(resources.GetObject("L6.Image"), System.Drawing.Image)
        Me.L6.Location = New System.Drawing.Point(404, 205)
        Me.L6.Name = "L6"
        Me.L6.Size = New System.Drawing.Size(124, 78)
        Me.L6.TabIndex = 51
        Me.L6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L3
        '
        Me.L3.AutoEllipsis = True
        Me.L3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L3.ForeColor = System.Drawing.Color.White
        Me.L3.Image = CType(resources.GetObject("L3.Image"), System.Drawing.Image)
        Me.L3.Location = New System.Drawing.Point(404, 35)
        Me.L3.Name = "L3"
        Me.L3.Size = New System.Drawing.Size(124, 78)
        Me.L3.TabIndex = 50
        Me.L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L2
        '
        Me.L2.AutoEllipsis = True
        Me.L2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L2.ForeColor = System.Drawing.Color.White
        Me.L2.Image = CType(resources.GetObject("L2.Image"), System.Drawing.Image)
        Me.L2.Location = New System.Drawing.Point(216, 35)
        Me.L2.Name = "L2"
        Me.L2.Size = New System.Drawing.Size(124, 78)
        Me.L2.TabIndex = 49
        Me.L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L1
        '
        Me.L1.AutoEllipsis = True
        Me.L1.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.L1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L1.ForeColor = System.Drawing.Color.White
        Me.L1.Image = CType(resources.GetObject("L1.Image"), System.Drawing.Image)
        Me.L1.Location = New System.Drawing.Point(30, 35)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(124, 78)
        Me.L1.TabIndex = 48
        Me.L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P4
        '
        Me.P4.AutoSize = True
        Me.P4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.P4.ForeColor = System.Drawing.Color.White
        Me.P4.Image = CType(resources.GetObject("P4.Image"), System.Drawing.Image)
        Me.P4.Location = New System.Drawing.Point(127, 293)
        Me.P4.Name = "P4"
        Me.P4.Size = New System.Drawing.Size(27, 25)
        Me.P4.TabIndex = 58
        Me.P4.Text = "+"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(376, 329)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 47
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(189, 329)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 46
        Me.PictureBox9.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(2, 329)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 44
        Me.PictureBox7.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(2, 167)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 40
        Me.PictureBox3.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(189, 167)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 43
        Me.PictureBox6.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(376, 167)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 45
        Me.PictureBox8.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(376, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 42
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(189, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 41
        Me.PictureBox4.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(181, 169)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'Favoriten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(708, 649)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Favoriten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schnellzugriffe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents X9 As System.Windows.Forms.Label
    Friend WithEvents X8 As System.Windows.Forms.Label
    Friend WithEvents X7 As System.Windows.Forms.Label
    Friend WithEvents X4 As System.Windows.Forms.Label
    Friend WithEvents X5 As System.Windows.Forms.Label
    Friend WithEvents X6 As System.Windows.Forms.Label
    Friend WithEvents X3 As System.Windows.Forms.Label
    Friend WithEvents X2 As System.Windows.Forms.Label
    Friend WithEvents X1 As System.Windows.Forms.Label
    Friend WithEvents P9 As System.Windows.Forms.Label
    Friend WithEvents P6 As System.Windows.Forms.Label
    Friend WithEvents P3 As System.Windows.Forms.Label
    Friend WithEvents P8 As System.Windows.Forms.Label
    Friend WithEvents P5 As System.Windows.Forms.Label
    Friend WithEvents P2 As System.Windows.Forms.Label
    Friend WithEvents P7 As System.Windows.Forms.Label
    Friend WithEvents P1 As System.Windows.Forms.Label
    Friend WithEvents L8 As System.Windows.Forms.Label
    Friend WithEvents L7 As System.Windows.Forms.Label
    Friend WithEvents L4 As System.Windows.Forms.Label
    Friend WithEvents L5 As System.Windows.Forms.Label
    Friend WithEvents L9 As System.Windows.Forms.Label
    Friend WithEvents L6 As System.Windows.Forms.Label
    Friend WithEvents L3 As System.Windows.Forms.Label
    Friend WithEvents L2 As System.Windows.Forms.Label
    Friend WithEvents L1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents P4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
