<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form8
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents _Image1_25 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_24 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_23 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_22 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_21 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_20 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_19 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_18 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_17 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_16 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_15 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_14 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_13 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_12 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_11 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_10 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_9 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_8 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_7 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_6 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_5 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_4 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_3 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_2 As System.Windows.Forms.PictureBox
	Public WithEvents _Image1_1 As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Command2 = New System.Windows.Forms.Button
        Me.Command1 = New System.Windows.Forms.Button
        Me._Image1_25 = New System.Windows.Forms.PictureBox
        Me._Image1_24 = New System.Windows.Forms.PictureBox
        Me._Image1_23 = New System.Windows.Forms.PictureBox
        Me._Image1_22 = New System.Windows.Forms.PictureBox
        Me._Image1_21 = New System.Windows.Forms.PictureBox
        Me._Image1_20 = New System.Windows.Forms.PictureBox
        Me._Image1_19 = New System.Windows.Forms.PictureBox
        Me._Image1_18 = New System.Windows.Forms.PictureBox
        Me._Image1_17 = New System.Windows.Forms.PictureBox
        Me._Image1_16 = New System.Windows.Forms.PictureBox
        Me._Image1_15 = New System.Windows.Forms.PictureBox
        Me._Image1_14 = New System.Windows.Forms.PictureBox
        Me._Image1_13 = New System.Windows.Forms.PictureBox
        Me._Image1_12 = New System.Windows.Forms.PictureBox
        Me._Image1_11 = New System.Windows.Forms.PictureBox
        Me._Image1_10 = New System.Windows.Forms.PictureBox
        Me._Image1_9 = New System.Windows.Forms.PictureBox
        Me._Image1_8 = New System.Windows.Forms.PictureBox
        Me._Image1_7 = New System.Windows.Forms.PictureBox
        Me._Image1_6 = New System.Windows.Forms.PictureBox
        Me._Image1_5 = New System.Windows.Forms.PictureBox
        Me._Image1_4 = New System.Windows.Forms.PictureBox
        Me._Image1_3 = New System.Windows.Forms.PictureBox
        Me._Image1_2 = New System.Windows.Forms.PictureBox
        Me._Image1_1 = New System.Windows.Forms.PictureBox
        Me._Image1_26 = New System.Windows.Forms.PictureBox
        Me._Image1_27 = New System.Windows.Forms.PictureBox
        Me._Image1_28 = New System.Windows.Forms.PictureBox
        Me._Image1_29 = New System.Windows.Forms.PictureBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        CType(Me._Image1_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(158, 319)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(81, 25)
        Me.Command2.TabIndex = 1
        Me.Command2.Text = "Çık"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(73, 319)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(81, 25)
        Me.Command1.TabIndex = 0
        Me.Command1.Text = "Değiştir"
        Me.Command1.UseVisualStyleBackColor = False
        '
        '_Image1_25
        '
        Me._Image1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_25.Image = CType(resources.GetObject("_Image1_25.Image"), System.Drawing.Image)
        Me._Image1_25.Location = New System.Drawing.Point(200, 200)
        Me._Image1_25.Name = "_Image1_25"
        Me._Image1_25.Size = New System.Drawing.Size(32, 32)
        Me._Image1_25.TabIndex = 2
        Me._Image1_25.TabStop = False
        '
        '_Image1_24
        '
        Me._Image1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_24.Image = CType(resources.GetObject("_Image1_24.Image"), System.Drawing.Image)
        Me._Image1_24.Location = New System.Drawing.Point(152, 200)
        Me._Image1_24.Name = "_Image1_24"
        Me._Image1_24.Size = New System.Drawing.Size(32, 32)
        Me._Image1_24.TabIndex = 3
        Me._Image1_24.TabStop = False
        '
        '_Image1_23
        '
        Me._Image1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_23.Image = CType(resources.GetObject("_Image1_23.Image"), System.Drawing.Image)
        Me._Image1_23.Location = New System.Drawing.Point(104, 200)
        Me._Image1_23.Name = "_Image1_23"
        Me._Image1_23.Size = New System.Drawing.Size(32, 32)
        Me._Image1_23.TabIndex = 4
        Me._Image1_23.TabStop = False
        '
        '_Image1_22
        '
        Me._Image1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_22.Image = CType(resources.GetObject("_Image1_22.Image"), System.Drawing.Image)
        Me._Image1_22.Location = New System.Drawing.Point(56, 200)
        Me._Image1_22.Name = "_Image1_22"
        Me._Image1_22.Size = New System.Drawing.Size(32, 32)
        Me._Image1_22.TabIndex = 5
        Me._Image1_22.TabStop = False
        '
        '_Image1_21
        '
        Me._Image1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_21.Image = CType(resources.GetObject("_Image1_21.Image"), System.Drawing.Image)
        Me._Image1_21.Location = New System.Drawing.Point(8, 200)
        Me._Image1_21.Name = "_Image1_21"
        Me._Image1_21.Size = New System.Drawing.Size(32, 32)
        Me._Image1_21.TabIndex = 6
        Me._Image1_21.TabStop = False
        '
        '_Image1_20
        '
        Me._Image1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_20.Image = CType(resources.GetObject("_Image1_20.Image"), System.Drawing.Image)
        Me._Image1_20.Location = New System.Drawing.Point(200, 152)
        Me._Image1_20.Name = "_Image1_20"
        Me._Image1_20.Size = New System.Drawing.Size(32, 32)
        Me._Image1_20.TabIndex = 7
        Me._Image1_20.TabStop = False
        '
        '_Image1_19
        '
        Me._Image1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_19.Image = CType(resources.GetObject("_Image1_19.Image"), System.Drawing.Image)
        Me._Image1_19.Location = New System.Drawing.Point(152, 152)
        Me._Image1_19.Name = "_Image1_19"
        Me._Image1_19.Size = New System.Drawing.Size(32, 32)
        Me._Image1_19.TabIndex = 8
        Me._Image1_19.TabStop = False
        '
        '_Image1_18
        '
        Me._Image1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_18.Image = CType(resources.GetObject("_Image1_18.Image"), System.Drawing.Image)
        Me._Image1_18.Location = New System.Drawing.Point(104, 152)
        Me._Image1_18.Name = "_Image1_18"
        Me._Image1_18.Size = New System.Drawing.Size(32, 32)
        Me._Image1_18.TabIndex = 9
        Me._Image1_18.TabStop = False
        '
        '_Image1_17
        '
        Me._Image1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_17.Image = CType(resources.GetObject("_Image1_17.Image"), System.Drawing.Image)
        Me._Image1_17.Location = New System.Drawing.Point(56, 152)
        Me._Image1_17.Name = "_Image1_17"
        Me._Image1_17.Size = New System.Drawing.Size(32, 32)
        Me._Image1_17.TabIndex = 10
        Me._Image1_17.TabStop = False
        '
        '_Image1_16
        '
        Me._Image1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_16.Image = CType(resources.GetObject("_Image1_16.Image"), System.Drawing.Image)
        Me._Image1_16.Location = New System.Drawing.Point(8, 152)
        Me._Image1_16.Name = "_Image1_16"
        Me._Image1_16.Size = New System.Drawing.Size(32, 32)
        Me._Image1_16.TabIndex = 11
        Me._Image1_16.TabStop = False
        '
        '_Image1_15
        '
        Me._Image1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_15.Image = CType(resources.GetObject("_Image1_15.Image"), System.Drawing.Image)
        Me._Image1_15.Location = New System.Drawing.Point(200, 104)
        Me._Image1_15.Name = "_Image1_15"
        Me._Image1_15.Size = New System.Drawing.Size(32, 32)
        Me._Image1_15.TabIndex = 12
        Me._Image1_15.TabStop = False
        '
        '_Image1_14
        '
        Me._Image1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_14.Image = CType(resources.GetObject("_Image1_14.Image"), System.Drawing.Image)
        Me._Image1_14.Location = New System.Drawing.Point(152, 104)
        Me._Image1_14.Name = "_Image1_14"
        Me._Image1_14.Size = New System.Drawing.Size(32, 32)
        Me._Image1_14.TabIndex = 13
        Me._Image1_14.TabStop = False
        '
        '_Image1_13
        '
        Me._Image1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_13.Image = CType(resources.GetObject("_Image1_13.Image"), System.Drawing.Image)
        Me._Image1_13.Location = New System.Drawing.Point(104, 104)
        Me._Image1_13.Name = "_Image1_13"
        Me._Image1_13.Size = New System.Drawing.Size(32, 32)
        Me._Image1_13.TabIndex = 14
        Me._Image1_13.TabStop = False
        '
        '_Image1_12
        '
        Me._Image1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_12.Image = CType(resources.GetObject("_Image1_12.Image"), System.Drawing.Image)
        Me._Image1_12.Location = New System.Drawing.Point(56, 104)
        Me._Image1_12.Name = "_Image1_12"
        Me._Image1_12.Size = New System.Drawing.Size(32, 32)
        Me._Image1_12.TabIndex = 15
        Me._Image1_12.TabStop = False
        '
        '_Image1_11
        '
        Me._Image1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_11.Image = CType(resources.GetObject("_Image1_11.Image"), System.Drawing.Image)
        Me._Image1_11.Location = New System.Drawing.Point(8, 104)
        Me._Image1_11.Name = "_Image1_11"
        Me._Image1_11.Size = New System.Drawing.Size(32, 32)
        Me._Image1_11.TabIndex = 16
        Me._Image1_11.TabStop = False
        '
        '_Image1_10
        '
        Me._Image1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_10.Image = CType(resources.GetObject("_Image1_10.Image"), System.Drawing.Image)
        Me._Image1_10.Location = New System.Drawing.Point(200, 56)
        Me._Image1_10.Name = "_Image1_10"
        Me._Image1_10.Size = New System.Drawing.Size(32, 32)
        Me._Image1_10.TabIndex = 17
        Me._Image1_10.TabStop = False
        '
        '_Image1_9
        '
        Me._Image1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_9.Image = CType(resources.GetObject("_Image1_9.Image"), System.Drawing.Image)
        Me._Image1_9.Location = New System.Drawing.Point(152, 56)
        Me._Image1_9.Name = "_Image1_9"
        Me._Image1_9.Size = New System.Drawing.Size(32, 32)
        Me._Image1_9.TabIndex = 18
        Me._Image1_9.TabStop = False
        '
        '_Image1_8
        '
        Me._Image1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_8.Image = CType(resources.GetObject("_Image1_8.Image"), System.Drawing.Image)
        Me._Image1_8.Location = New System.Drawing.Point(104, 56)
        Me._Image1_8.Name = "_Image1_8"
        Me._Image1_8.Size = New System.Drawing.Size(32, 32)
        Me._Image1_8.TabIndex = 19
        Me._Image1_8.TabStop = False
        '
        '_Image1_7
        '
        Me._Image1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_7.Image = CType(resources.GetObject("_Image1_7.Image"), System.Drawing.Image)
        Me._Image1_7.Location = New System.Drawing.Point(56, 56)
        Me._Image1_7.Name = "_Image1_7"
        Me._Image1_7.Size = New System.Drawing.Size(32, 32)
        Me._Image1_7.TabIndex = 20
        Me._Image1_7.TabStop = False
        '
        '_Image1_6
        '
        Me._Image1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_6.Image = CType(resources.GetObject("_Image1_6.Image"), System.Drawing.Image)
        Me._Image1_6.Location = New System.Drawing.Point(8, 56)
        Me._Image1_6.Name = "_Image1_6"
        Me._Image1_6.Size = New System.Drawing.Size(32, 32)
        Me._Image1_6.TabIndex = 21
        Me._Image1_6.TabStop = False
        '
        '_Image1_5
        '
        Me._Image1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_5.Image = CType(resources.GetObject("_Image1_5.Image"), System.Drawing.Image)
        Me._Image1_5.Location = New System.Drawing.Point(200, 8)
        Me._Image1_5.Name = "_Image1_5"
        Me._Image1_5.Size = New System.Drawing.Size(32, 32)
        Me._Image1_5.TabIndex = 22
        Me._Image1_5.TabStop = False
        '
        '_Image1_4
        '
        Me._Image1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_4.Image = CType(resources.GetObject("_Image1_4.Image"), System.Drawing.Image)
        Me._Image1_4.Location = New System.Drawing.Point(152, 8)
        Me._Image1_4.Name = "_Image1_4"
        Me._Image1_4.Size = New System.Drawing.Size(32, 32)
        Me._Image1_4.TabIndex = 23
        Me._Image1_4.TabStop = False
        '
        '_Image1_3
        '
        Me._Image1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_3.Image = CType(resources.GetObject("_Image1_3.Image"), System.Drawing.Image)
        Me._Image1_3.Location = New System.Drawing.Point(104, 8)
        Me._Image1_3.Name = "_Image1_3"
        Me._Image1_3.Size = New System.Drawing.Size(32, 32)
        Me._Image1_3.TabIndex = 24
        Me._Image1_3.TabStop = False
        '
        '_Image1_2
        '
        Me._Image1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_2.Image = CType(resources.GetObject("_Image1_2.Image"), System.Drawing.Image)
        Me._Image1_2.Location = New System.Drawing.Point(56, 8)
        Me._Image1_2.Name = "_Image1_2"
        Me._Image1_2.Size = New System.Drawing.Size(32, 32)
        Me._Image1_2.TabIndex = 25
        Me._Image1_2.TabStop = False
        '
        '_Image1_1
        '
        Me._Image1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_1.Image = CType(resources.GetObject("_Image1_1.Image"), System.Drawing.Image)
        Me._Image1_1.Location = New System.Drawing.Point(8, 8)
        Me._Image1_1.Name = "_Image1_1"
        Me._Image1_1.Size = New System.Drawing.Size(32, 32)
        Me._Image1_1.TabIndex = 26
        Me._Image1_1.TabStop = False
        '
        '_Image1_26
        '
        Me._Image1_26.Image = CType(resources.GetObject("_Image1_26.Image"), System.Drawing.Image)
        Me._Image1_26.Location = New System.Drawing.Point(12, 249)
        Me._Image1_26.Name = "_Image1_26"
        Me._Image1_26.Size = New System.Drawing.Size(32, 32)
        Me._Image1_26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_26.TabIndex = 28
        Me._Image1_26.TabStop = False
        '
        '_Image1_27
        '
        Me._Image1_27.Image = CType(resources.GetObject("_Image1_27.Image"), System.Drawing.Image)
        Me._Image1_27.Location = New System.Drawing.Point(73, 249)
        Me._Image1_27.Name = "_Image1_27"
        Me._Image1_27.Size = New System.Drawing.Size(32, 32)
        Me._Image1_27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_27.TabIndex = 29
        Me._Image1_27.TabStop = False
        '
        '_Image1_28
        '
        Me._Image1_28.Image = CType(resources.GetObject("_Image1_28.Image"), System.Drawing.Image)
        Me._Image1_28.Location = New System.Drawing.Point(132, 249)
        Me._Image1_28.Name = "_Image1_28"
        Me._Image1_28.Size = New System.Drawing.Size(32, 32)
        Me._Image1_28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_28.TabIndex = 30
        Me._Image1_28.TabStop = False
        '
        '_Image1_29
        '
        Me._Image1_29.Image = CType(resources.GetObject("_Image1_29.Image"), System.Drawing.Image)
        Me._Image1_29.Location = New System.Drawing.Point(192, 249)
        Me._Image1_29.Name = "_Image1_29"
        Me._Image1_29.Size = New System.Drawing.Size(32, 32)
        Me._Image1_29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_29.TabIndex = 31
        Me._Image1_29.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 288)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(42, 13)
        Me.LinkLabel1.TabIndex = 32
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Değiştir"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(69, 288)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(42, 13)
        Me.LinkLabel2.TabIndex = 33
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Değiştir"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(128, 288)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(42, 13)
        Me.LinkLabel3.TabIndex = 34
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Değiştir"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(189, 288)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(42, 13)
        Me.LinkLabel4.TabIndex = 35
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Değiştir"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(240, 348)
        Me.ShapeContainer1.TabIndex = 36
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = -3
        Me.LineShape1.X2 = 240
        Me.LineShape1.Y1 = 48
        Me.LineShape1.Y2 = 48
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = -1
        Me.LineShape2.X2 = 242
        Me.LineShape2.Y1 = 95
        Me.LineShape2.Y2 = 95
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = -1
        Me.LineShape3.X2 = 242
        Me.LineShape3.Y1 = 144
        Me.LineShape3.Y2 = 144
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = -1
        Me.LineShape4.X2 = 242
        Me.LineShape4.Y1 = 191
        Me.LineShape4.Y2 = 191
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = -1
        Me.LineShape5.X2 = 242
        Me.LineShape5.Y1 = 240
        Me.LineShape5.Y2 = 240
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = -1
        Me.LineShape6.X2 = 242
        Me.LineShape6.Y1 = 308
        Me.LineShape6.Y2 = 308
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 47
        Me.LineShape7.X2 = 47
        Me.LineShape7.Y1 = 240
        Me.LineShape7.Y2 = -3
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 96
        Me.LineShape8.X2 = 96
        Me.LineShape8.Y1 = 240
        Me.LineShape8.Y2 = -3
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 144
        Me.LineShape9.X2 = 144
        Me.LineShape9.Y1 = 240
        Me.LineShape9.Y2 = -3
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 191
        Me.LineShape10.X2 = 191
        Me.LineShape10.Y1 = 240
        Me.LineShape10.Y2 = -3
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 57
        Me.LineShape11.X2 = 57
        Me.LineShape11.Y1 = 308
        Me.LineShape11.Y2 = 240
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 118
        Me.LineShape12.X2 = 118
        Me.LineShape12.Y1 = 308
        Me.LineShape12.Y2 = 240
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 178
        Me.LineShape13.X2 = 178
        Me.LineShape13.Y1 = 308
        Me.LineShape13.Y2 = 240
        '
        'Form8
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(240, 348)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me._Image1_29)
        Me.Controls.Add(Me._Image1_28)
        Me.Controls.Add(Me._Image1_27)
        Me.Controls.Add(Me._Image1_26)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me._Image1_25)
        Me.Controls.Add(Me._Image1_24)
        Me.Controls.Add(Me._Image1_23)
        Me.Controls.Add(Me._Image1_22)
        Me.Controls.Add(Me._Image1_21)
        Me.Controls.Add(Me._Image1_20)
        Me.Controls.Add(Me._Image1_19)
        Me.Controls.Add(Me._Image1_18)
        Me.Controls.Add(Me._Image1_17)
        Me.Controls.Add(Me._Image1_16)
        Me.Controls.Add(Me._Image1_15)
        Me.Controls.Add(Me._Image1_14)
        Me.Controls.Add(Me._Image1_13)
        Me.Controls.Add(Me._Image1_12)
        Me.Controls.Add(Me._Image1_11)
        Me.Controls.Add(Me._Image1_10)
        Me.Controls.Add(Me._Image1_9)
        Me.Controls.Add(Me._Image1_8)
        Me.Controls.Add(Me._Image1_7)
        Me.Controls.Add(Me._Image1_6)
        Me.Controls.Add(Me._Image1_5)
        Me.Controls.Add(Me._Image1_4)
        Me.Controls.Add(Me._Image1_3)
        Me.Controls.Add(Me._Image1_2)
        Me.Controls.Add(Me._Image1_1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(440, 242)
        Me.Name = "Form8"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Karakterler"
        Me.TopMost = True
        CType(Me._Image1_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents _Image1_26 As System.Windows.Forms.PictureBox
    Friend WithEvents _Image1_27 As System.Windows.Forms.PictureBox
    Friend WithEvents _Image1_28 As System.Windows.Forms.PictureBox
    Friend WithEvents _Image1_29 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
#End Region 
End Class
