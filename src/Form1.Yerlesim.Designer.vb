Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.moyun = New System.Windows.Forms.ToolStripMenuItem()
        Me.moyeni = New System.Windows.Forms.ToolStripMenuItem()
        Me.mocizgi = New System.Windows.Forms.ToolStripSeparator()
        Me.mocikis = New System.Windows.Forms.ToolStripMenuItem()
        Me.mayarlar = New System.Windows.Forms.ToolStripMenuItem()
        Me.maoyun = New System.Windows.Forms.ToolStripMenuItem()
        Me.makart = New System.Windows.Forms.ToolStripMenuItem()
        Me.mazemin = New System.Windows.Forms.ToolStripMenuItem()
        Me.myardım = New System.Windows.Forms.ToolStripMenuItem()
        Me.mynasil = New System.Windows.Forms.ToolStripMenuItem()
        Me.mycizgi = New System.Windows.Forms.ToolStripSeparator()
        Me.mybattak = New System.Windows.Forms.ToolStripMenuItem()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me._Image5_4 = New System.Windows.Forms.PictureBox()
        Me._Image6_4 = New System.Windows.Forms.PictureBox()
        Me._Image6_3 = New System.Windows.Forms.PictureBox()
        Me._Image6_2 = New System.Windows.Forms.PictureBox()
        Me._Image6_1 = New System.Windows.Forms.PictureBox()
        Me._Image5_3 = New System.Windows.Forms.PictureBox()
        Me._Image5_2 = New System.Windows.Forms.PictureBox()
        Me._Image5_1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Slider1 = New Axmscomctl.AxSlider()
        Me._Image11_4 = New System.Windows.Forms.PictureBox()
        Me._Image11_3 = New System.Windows.Forms.PictureBox()
        Me._Image11_2 = New System.Windows.Forms.PictureBox()
        Me._Image11_1 = New System.Windows.Forms.PictureBox()
        Me.ShockwaveFlash1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.Image10 = New System.Windows.Forms.PictureBox()
        Me.Image9 = New System.Windows.Forms.PictureBox()
        Me.Image8 = New System.Windows.Forms.PictureBox()
        Me.Image7 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label3_2 = New System.Windows.Forms.Label()
        Me._Label4_2 = New System.Windows.Forms.Label()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label3_1 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me._Image3_14 = New System.Windows.Forms.PictureBox()
        Me._Image4_26 = New System.Windows.Forms.PictureBox()
        Me._Image4_25 = New System.Windows.Forms.PictureBox()
        Me._Image4_24 = New System.Windows.Forms.PictureBox()
        Me._Image4_23 = New System.Windows.Forms.PictureBox()
        Me._Image4_22 = New System.Windows.Forms.PictureBox()
        Me._Image4_21 = New System.Windows.Forms.PictureBox()
        Me._Image4_20 = New System.Windows.Forms.PictureBox()
        Me._Image4_19 = New System.Windows.Forms.PictureBox()
        Me._Image4_18 = New System.Windows.Forms.PictureBox()
        Me._Image4_17 = New System.Windows.Forms.PictureBox()
        Me._Image4_16 = New System.Windows.Forms.PictureBox()
        Me._Image4_15 = New System.Windows.Forms.PictureBox()
        Me._Image4_14 = New System.Windows.Forms.PictureBox()
        Me._Image4_13 = New System.Windows.Forms.PictureBox()
        Me._Image4_12 = New System.Windows.Forms.PictureBox()
        Me._Image4_11 = New System.Windows.Forms.PictureBox()
        Me._Image4_10 = New System.Windows.Forms.PictureBox()
        Me._Image4_9 = New System.Windows.Forms.PictureBox()
        Me._Image4_8 = New System.Windows.Forms.PictureBox()
        Me._Image4_7 = New System.Windows.Forms.PictureBox()
        Me._Image4_6 = New System.Windows.Forms.PictureBox()
        Me._Image4_5 = New System.Windows.Forms.PictureBox()
        Me._Image4_4 = New System.Windows.Forms.PictureBox()
        Me._Image4_3 = New System.Windows.Forms.PictureBox()
        Me._Image4_2 = New System.Windows.Forms.PictureBox()
        Me._Image4_1 = New System.Windows.Forms.PictureBox()
        Me._Image3_13 = New System.Windows.Forms.PictureBox()
        Me._Image3_12 = New System.Windows.Forms.PictureBox()
        Me._Image3_11 = New System.Windows.Forms.PictureBox()
        Me._Image3_10 = New System.Windows.Forms.PictureBox()
        Me._Image3_9 = New System.Windows.Forms.PictureBox()
        Me._Image3_8 = New System.Windows.Forms.PictureBox()
        Me._Image3_7 = New System.Windows.Forms.PictureBox()
        Me._Image3_6 = New System.Windows.Forms.PictureBox()
        Me._Image3_5 = New System.Windows.Forms.PictureBox()
        Me._Image3_4 = New System.Windows.Forms.PictureBox()
        Me._Image3_3 = New System.Windows.Forms.PictureBox()
        Me._Image3_2 = New System.Windows.Forms.PictureBox()
        Me._Image2_53 = New System.Windows.Forms.PictureBox()
        Me._Image2_52 = New System.Windows.Forms.PictureBox()
        Me._Image2_51 = New System.Windows.Forms.PictureBox()
        Me._Image2_50 = New System.Windows.Forms.PictureBox()
        Me._Image2_49 = New System.Windows.Forms.PictureBox()
        Me._Image2_48 = New System.Windows.Forms.PictureBox()
        Me._Image2_47 = New System.Windows.Forms.PictureBox()
        Me._Image2_46 = New System.Windows.Forms.PictureBox()
        Me._Image2_45 = New System.Windows.Forms.PictureBox()
        Me._Image2_44 = New System.Windows.Forms.PictureBox()
        Me._Image2_43 = New System.Windows.Forms.PictureBox()
        Me._Image2_42 = New System.Windows.Forms.PictureBox()
        Me._Image2_41 = New System.Windows.Forms.PictureBox()
        Me._Image2_40 = New System.Windows.Forms.PictureBox()
        Me._Image2_39 = New System.Windows.Forms.PictureBox()
        Me._Image2_38 = New System.Windows.Forms.PictureBox()
        Me._Image2_37 = New System.Windows.Forms.PictureBox()
        Me._Image2_36 = New System.Windows.Forms.PictureBox()
        Me._Image2_35 = New System.Windows.Forms.PictureBox()
        Me._Image2_34 = New System.Windows.Forms.PictureBox()
        Me._Image2_33 = New System.Windows.Forms.PictureBox()
        Me._Image2_32 = New System.Windows.Forms.PictureBox()
        Me._Image2_31 = New System.Windows.Forms.PictureBox()
        Me._Image2_30 = New System.Windows.Forms.PictureBox()
        Me._Image2_29 = New System.Windows.Forms.PictureBox()
        Me._Image2_28 = New System.Windows.Forms.PictureBox()
        Me._Image2_27 = New System.Windows.Forms.PictureBox()
        Me._Image2_26 = New System.Windows.Forms.PictureBox()
        Me._Image2_25 = New System.Windows.Forms.PictureBox()
        Me._Image2_24 = New System.Windows.Forms.PictureBox()
        Me._Image2_23 = New System.Windows.Forms.PictureBox()
        Me._Image2_22 = New System.Windows.Forms.PictureBox()
        Me._Image2_21 = New System.Windows.Forms.PictureBox()
        Me._Image2_20 = New System.Windows.Forms.PictureBox()
        Me._Image2_19 = New System.Windows.Forms.PictureBox()
        Me._Image2_18 = New System.Windows.Forms.PictureBox()
        Me._Image2_17 = New System.Windows.Forms.PictureBox()
        Me._Image2_16 = New System.Windows.Forms.PictureBox()
        Me._Image2_15 = New System.Windows.Forms.PictureBox()
        Me._Image2_14 = New System.Windows.Forms.PictureBox()
        Me._Image2_13 = New System.Windows.Forms.PictureBox()
        Me._Image2_12 = New System.Windows.Forms.PictureBox()
        Me._Image2_11 = New System.Windows.Forms.PictureBox()
        Me._Image2_10 = New System.Windows.Forms.PictureBox()
        Me._Image2_9 = New System.Windows.Forms.PictureBox()
        Me._Image2_8 = New System.Windows.Forms.PictureBox()
        Me._Image2_7 = New System.Windows.Forms.PictureBox()
        Me._Image2_6 = New System.Windows.Forms.PictureBox()
        Me._Image2_5 = New System.Windows.Forms.PictureBox()
        Me._Image2_4 = New System.Windows.Forms.PictureBox()
        Me._Image2_3 = New System.Windows.Forms.PictureBox()
        Me._Image2_2 = New System.Windows.Forms.PictureBox()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me._Image1_53 = New System.Windows.Forms.PictureBox()
        Me._Image1_52 = New System.Windows.Forms.PictureBox()
        Me._Image1_51 = New System.Windows.Forms.PictureBox()
        Me._Image1_50 = New System.Windows.Forms.PictureBox()
        Me._Image1_49 = New System.Windows.Forms.PictureBox()
        Me._Image1_48 = New System.Windows.Forms.PictureBox()
        Me._Image1_47 = New System.Windows.Forms.PictureBox()
        Me._Image1_46 = New System.Windows.Forms.PictureBox()
        Me._Image1_45 = New System.Windows.Forms.PictureBox()
        Me._Image1_44 = New System.Windows.Forms.PictureBox()
        Me._Image1_43 = New System.Windows.Forms.PictureBox()
        Me._Image1_42 = New System.Windows.Forms.PictureBox()
        Me._Image1_41 = New System.Windows.Forms.PictureBox()
        Me._Image1_40 = New System.Windows.Forms.PictureBox()
        Me._Image1_39 = New System.Windows.Forms.PictureBox()
        Me._Image1_38 = New System.Windows.Forms.PictureBox()
        Me._Image1_37 = New System.Windows.Forms.PictureBox()
        Me._Image1_36 = New System.Windows.Forms.PictureBox()
        Me._Image1_35 = New System.Windows.Forms.PictureBox()
        Me._Image1_34 = New System.Windows.Forms.PictureBox()
        Me._Image1_33 = New System.Windows.Forms.PictureBox()
        Me._Image1_32 = New System.Windows.Forms.PictureBox()
        Me._Image1_31 = New System.Windows.Forms.PictureBox()
        Me._Image1_30 = New System.Windows.Forms.PictureBox()
        Me._Image1_29 = New System.Windows.Forms.PictureBox()
        Me._Image1_28 = New System.Windows.Forms.PictureBox()
        Me._Image1_27 = New System.Windows.Forms.PictureBox()
        Me._Image1_26 = New System.Windows.Forms.PictureBox()
        Me._Image1_25 = New System.Windows.Forms.PictureBox()
        Me._Image1_24 = New System.Windows.Forms.PictureBox()
        Me._Image1_23 = New System.Windows.Forms.PictureBox()
        Me._Image1_22 = New System.Windows.Forms.PictureBox()
        Me._Image1_21 = New System.Windows.Forms.PictureBox()
        Me._Image1_20 = New System.Windows.Forms.PictureBox()
        Me._Image1_19 = New System.Windows.Forms.PictureBox()
        Me._Image1_18 = New System.Windows.Forms.PictureBox()
        Me._Image1_17 = New System.Windows.Forms.PictureBox()
        Me._Image1_16 = New System.Windows.Forms.PictureBox()
        Me._Image1_15 = New System.Windows.Forms.PictureBox()
        Me._Image1_14 = New System.Windows.Forms.PictureBox()
        Me._Image1_13 = New System.Windows.Forms.PictureBox()
        Me._Image1_12 = New System.Windows.Forms.PictureBox()
        Me._Image1_11 = New System.Windows.Forms.PictureBox()
        Me._Image1_10 = New System.Windows.Forms.PictureBox()
        Me._Image1_9 = New System.Windows.Forms.PictureBox()
        Me._Image1_8 = New System.Windows.Forms.PictureBox()
        Me._Image1_7 = New System.Windows.Forms.PictureBox()
        Me._Image1_6 = New System.Windows.Forms.PictureBox()
        Me._Image1_5 = New System.Windows.Forms.PictureBox()
        Me._Image1_4 = New System.Windows.Forms.PictureBox()
        Me._Image1_3 = New System.Windows.Forms.PictureBox()
        Me._Image1_2 = New System.Windows.Forms.PictureBox()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Image3_1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.reklamresmi = New System.Windows.Forms.PictureBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.imageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AxSlider1 = New Axmscomctl.AxSlider()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.resimbagis = New System.Windows.Forms.PictureBox()
        Me.resimface = New System.Windows.Forms.PictureBox()
        Me.resimlink = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.MainMenu1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me._Image5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image6_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image11_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image11_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image11_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image11_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShockwaveFlash1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_26, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.reklamresmi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resimbagis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resimface, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.resimlink, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.moyun, Me.mayarlar, Me.myardım})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(984, 24)
        Me.MainMenu1.TabIndex = 173
        '
        'moyun
        '
        Me.moyun.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.moyeni, Me.mocizgi, Me.mocikis})
        Me.moyun.Name = "moyun"
        Me.moyun.Size = New System.Drawing.Size(48, 20)
        Me.moyun.Text = "&Oyun"
        '
        'moyeni
        '
        Me.moyeni.Name = "moyeni"
        Me.moyeni.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.moyeni.Size = New System.Drawing.Size(148, 22)
        Me.moyeni.Text = "&Yeni Oyun"
        '
        'mocizgi
        '
        Me.mocizgi.Name = "mocizgi"
        Me.mocizgi.Size = New System.Drawing.Size(145, 6)
        '
        'mocikis
        '
        Me.mocikis.Name = "mocikis"
        Me.mocikis.Size = New System.Drawing.Size(148, 22)
        Me.mocikis.Text = "&Çıkış"
        '
        'mayarlar
        '
        Me.mayarlar.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.maoyun, Me.makart, Me.mazemin})
        Me.mayarlar.Name = "mayarlar"
        Me.mayarlar.Size = New System.Drawing.Size(56, 20)
        Me.mayarlar.Text = "&Ayarlar"
        '
        'maoyun
        '
        Me.maoyun.Name = "maoyun"
        Me.maoyun.Size = New System.Drawing.Size(178, 22)
        Me.maoyun.Text = "&Oyun Ayarları"
        '
        'makart
        '
        Me.makart.Name = "makart"
        Me.makart.Size = New System.Drawing.Size(178, 22)
        Me.makart.Text = "&Oyuncu İsimleri"
        '
        'mazemin
        '
        Me.mazemin.Name = "mazemin"
        Me.mazemin.Size = New System.Drawing.Size(178, 22)
        Me.mazemin.Text = "&Kart Deseni - Zemin"
        '
        'myardım
        '
        Me.myardım.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mynasil, Me.mycizgi, Me.mybattak})
        Me.myardım.Name = "myardım"
        Me.myardım.Size = New System.Drawing.Size(57, 20)
        Me.myardım.Text = "&Yardım"
        '
        'mynasil
        '
        Me.mynasil.Name = "mynasil"
        Me.mynasil.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mynasil.Size = New System.Drawing.Size(169, 22)
        Me.mynasil.Text = "&Nasıl Oynanır?"
        '
        'mycizgi
        '
        Me.mycizgi.Name = "mycizgi"
        Me.mycizgi.Size = New System.Drawing.Size(166, 6)
        '
        'mybattak
        '
        Me.mybattak.Name = "mybattak"
        Me.mybattak.Size = New System.Drawing.Size(169, 22)
        Me.mybattak.Text = "&BaTTaK"
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Enabled = False
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Command1.Location = New System.Drawing.Point(315, 262)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(134, 33)
        Me.Command1.TabIndex = 19
        Me.Command1.Text = "Tamam"
        Me.Command1.UseVisualStyleBackColor = False
        Me.Command1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.DarkCyan
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me._Image5_4)
        Me.Frame1.Controls.Add(Me._Image6_4)
        Me.Frame1.Controls.Add(Me._Image6_3)
        Me.Frame1.Controls.Add(Me._Image6_2)
        Me.Frame1.Controls.Add(Me._Image6_1)
        Me.Frame1.Controls.Add(Me._Image5_3)
        Me.Frame1.Controls.Add(Me._Image5_2)
        Me.Frame1.Controls.Add(Me._Image5_1)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.ForeColor = System.Drawing.Color.Black
        Me.Frame1.Location = New System.Drawing.Point(184, 335)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(433, 89)
        Me.Frame1.TabIndex = 2
        Me.Frame1.TabStop = False
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(8, 8)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.ReadOnly = True
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(257, 78)
        Me.Text1.TabIndex = 3
        '
        '_Image5_4
        '
        Me._Image5_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image5_4.Image = CType(resources.GetObject("_Image5_4.Image"), System.Drawing.Image)
        Me._Image5_4.Location = New System.Drawing.Point(296, 40)
        Me._Image5_4.Name = "_Image5_4"
        Me._Image5_4.Size = New System.Drawing.Size(24, 23)
        Me._Image5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image5_4.TabIndex = 4
        Me._Image5_4.TabStop = False
        Me._Image5_4.Visible = False
        '
        '_Image6_4
        '
        Me._Image6_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image6_4.Image = CType(resources.GetObject("_Image6_4.Image"), System.Drawing.Image)
        Me._Image6_4.Location = New System.Drawing.Point(376, 40)
        Me._Image6_4.Name = "_Image6_4"
        Me._Image6_4.Size = New System.Drawing.Size(24, 23)
        Me._Image6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image6_4.TabIndex = 5
        Me._Image6_4.TabStop = False
        Me._Image6_4.Visible = False
        '
        '_Image6_3
        '
        Me._Image6_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image6_3.Image = CType(resources.GetObject("_Image6_3.Image"), System.Drawing.Image)
        Me._Image6_3.Location = New System.Drawing.Point(376, 40)
        Me._Image6_3.Name = "_Image6_3"
        Me._Image6_3.Size = New System.Drawing.Size(23, 23)
        Me._Image6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image6_3.TabIndex = 6
        Me._Image6_3.TabStop = False
        Me._Image6_3.Visible = False
        '
        '_Image6_2
        '
        Me._Image6_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image6_2.Image = CType(resources.GetObject("_Image6_2.Image"), System.Drawing.Image)
        Me._Image6_2.Location = New System.Drawing.Point(376, 40)
        Me._Image6_2.Name = "_Image6_2"
        Me._Image6_2.Size = New System.Drawing.Size(23, 23)
        Me._Image6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image6_2.TabIndex = 7
        Me._Image6_2.TabStop = False
        Me._Image6_2.Visible = False
        '
        '_Image6_1
        '
        Me._Image6_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image6_1.Image = CType(resources.GetObject("_Image6_1.Image"), System.Drawing.Image)
        Me._Image6_1.Location = New System.Drawing.Point(376, 40)
        Me._Image6_1.Name = "_Image6_1"
        Me._Image6_1.Size = New System.Drawing.Size(23, 23)
        Me._Image6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image6_1.TabIndex = 8
        Me._Image6_1.TabStop = False
        Me._Image6_1.Visible = False
        '
        '_Image5_3
        '
        Me._Image5_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image5_3.Image = CType(resources.GetObject("_Image5_3.Image"), System.Drawing.Image)
        Me._Image5_3.Location = New System.Drawing.Point(296, 40)
        Me._Image5_3.Name = "_Image5_3"
        Me._Image5_3.Size = New System.Drawing.Size(23, 23)
        Me._Image5_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image5_3.TabIndex = 9
        Me._Image5_3.TabStop = False
        Me._Image5_3.Visible = False
        '
        '_Image5_2
        '
        Me._Image5_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image5_2.Image = CType(resources.GetObject("_Image5_2.Image"), System.Drawing.Image)
        Me._Image5_2.Location = New System.Drawing.Point(296, 40)
        Me._Image5_2.Name = "_Image5_2"
        Me._Image5_2.Size = New System.Drawing.Size(23, 23)
        Me._Image5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image5_2.TabIndex = 10
        Me._Image5_2.TabStop = False
        Me._Image5_2.Visible = False
        '
        '_Image5_1
        '
        Me._Image5_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image5_1.Image = CType(resources.GetObject("_Image5_1.Image"), System.Drawing.Image)
        Me._Image5_1.Location = New System.Drawing.Point(296, 40)
        Me._Image5_1.Name = "_Image5_1"
        Me._Image5_1.Size = New System.Drawing.Size(23, 23)
        Me._Image5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image5_1.TabIndex = 11
        Me._Image5_1.TabStop = False
        Me._Image5_1.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkCyan
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(369, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(41, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Oyun"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DarkCyan
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(293, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(33, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Koz"
        '
        'Slider1
        '
        Me.Slider1.Location = New System.Drawing.Point(5, 19)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.OcxState = CType(resources.GetObject("Slider1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Slider1.Maximum = 2000
        Me.Slider1.LargeChange = 500
        Me.Slider1.SmallChange = 100
        Me.Slider1.Value = 600
        Me.Slider1.Size = New System.Drawing.Size(165, 29)
        Me.Slider1.TabIndex = 17
        '
        '_Image11_4
        '
        Me._Image11_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image11_4.Image = CType(resources.GetObject("_Image11_4.Image"), System.Drawing.Image)
        Me._Image11_4.Location = New System.Drawing.Point(456, 192)
        Me._Image11_4.Name = "_Image11_4"
        Me._Image11_4.Size = New System.Drawing.Size(67, 67)
        Me._Image11_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image11_4.TabIndex = 21
        Me._Image11_4.TabStop = False
        Me._Image11_4.Visible = False
        '
        '_Image11_3
        '
        Me._Image11_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image11_3.Image = CType(resources.GetObject("_Image11_3.Image"), System.Drawing.Image)
        Me._Image11_3.Location = New System.Drawing.Point(384, 192)
        Me._Image11_3.Name = "_Image11_3"
        Me._Image11_3.Size = New System.Drawing.Size(67, 67)
        Me._Image11_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image11_3.TabIndex = 22
        Me._Image11_3.TabStop = False
        Me._Image11_3.Visible = False
        '
        '_Image11_2
        '
        Me._Image11_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image11_2.Image = CType(resources.GetObject("_Image11_2.Image"), System.Drawing.Image)
        Me._Image11_2.Location = New System.Drawing.Point(312, 192)
        Me._Image11_2.Name = "_Image11_2"
        Me._Image11_2.Size = New System.Drawing.Size(67, 67)
        Me._Image11_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image11_2.TabIndex = 23
        Me._Image11_2.TabStop = False
        Me._Image11_2.Visible = False
        '
        '_Image11_1
        '
        Me._Image11_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image11_1.Image = CType(resources.GetObject("_Image11_1.Image"), System.Drawing.Image)
        Me._Image11_1.Location = New System.Drawing.Point(240, 192)
        Me._Image11_1.Name = "_Image11_1"
        Me._Image11_1.Size = New System.Drawing.Size(67, 67)
        Me._Image11_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image11_1.TabIndex = 24
        Me._Image11_1.TabStop = False
        Me._Image11_1.Visible = False
        '
        'ShockwaveFlash1
        '
        Me.ShockwaveFlash1.Enabled = True
        Me.ShockwaveFlash1.Location = New System.Drawing.Point(11, 560)
        Me.ShockwaveFlash1.Name = "ShockwaveFlash1"
        Me.ShockwaveFlash1.OcxState = CType(resources.GetObject("ShockwaveFlash1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ShockwaveFlash1.Size = New System.Drawing.Size(777, 145)
        Me.ShockwaveFlash1.TabIndex = 18
        '
        'Image10
        '
        Me.Image10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image10.Image = CType(resources.GetObject("Image10.Image"), System.Drawing.Image)
        Me.Image10.Location = New System.Drawing.Point(280, 521)
        Me.Image10.Name = "Image10"
        Me.Image10.Size = New System.Drawing.Size(32, 32)
        Me.Image10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image10.TabIndex = 25
        Me.Image10.TabStop = False
        '
        'Image9
        '
        Me.Image9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image9.Image = CType(resources.GetObject("Image9.Image"), System.Drawing.Image)
        Me.Image9.Location = New System.Drawing.Point(280, 24)
        Me.Image9.Name = "Image9"
        Me.Image9.Size = New System.Drawing.Size(32, 32)
        Me.Image9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image9.TabIndex = 26
        Me.Image9.TabStop = False
        '
        'Image8
        '
        Me.Image8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image8.Image = CType(resources.GetObject("Image8.Image"), System.Drawing.Image)
        Me.Image8.Location = New System.Drawing.Point(624, 200)
        Me.Image8.Name = "Image8"
        Me.Image8.Size = New System.Drawing.Size(32, 32)
        Me.Image8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image8.TabIndex = 27
        Me.Image8.TabStop = False
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Image7.Image = CType(resources.GetObject("Image7.Image"), System.Drawing.Image)
        Me.Image7.Location = New System.Drawing.Point(136, 200)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image7.TabIndex = 28
        Me.Image7.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkCyan
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(192, 311)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(49, 25)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = ".El"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.DarkCyan
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Location = New System.Drawing.Point(520, 521)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(33, 16)
        Me._Label1_2.TabIndex = 15
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.DarkCyan
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.ForeColor = System.Drawing.Color.Black
        Me._Label2_2.Location = New System.Drawing.Point(616, 296)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(41, 17)
        Me._Label2_2.TabIndex = 14
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.DarkCyan
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.ForeColor = System.Drawing.Color.Black
        Me._Label3_2.Location = New System.Drawing.Point(520, 24)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(41, 16)
        Me._Label3_2.TabIndex = 13
        '
        '_Label4_2
        '
        Me._Label4_2.BackColor = System.Drawing.Color.DarkCyan
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.ForeColor = System.Drawing.Color.Black
        Me._Label4_2.Location = New System.Drawing.Point(136, 296)
        Me._Label4_2.Name = "_Label4_2"
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.Size = New System.Drawing.Size(49, 17)
        Me._Label4_2.TabIndex = 12
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.Color.DarkCyan
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.ForeColor = System.Drawing.Color.Black
        Me._Label1_1.Location = New System.Drawing.Point(520, 538)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(41, 16)
        Me._Label1_1.TabIndex = 11
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.DarkCyan
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.ForeColor = System.Drawing.Color.Black
        Me._Label2_1.Location = New System.Drawing.Point(616, 240)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(41, 17)
        Me._Label2_1.TabIndex = 10
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.DarkCyan
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.ForeColor = System.Drawing.Color.Black
        Me._Label3_1.Location = New System.Drawing.Point(520, 41)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(41, 15)
        Me._Label3_1.TabIndex = 9
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.DarkCyan
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.Color.Black
        Me._Label4_1.Location = New System.Drawing.Point(136, 240)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(49, 17)
        Me._Label4_1.TabIndex = 8
        '
        '_Image3_14
        '
        Me._Image3_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_14.Image = CType(resources.GetObject("_Image3_14.Image"), System.Drawing.Image)
        Me._Image3_14.Location = New System.Drawing.Point(385, 223)
        Me._Image3_14.Name = "_Image3_14"
        Me._Image3_14.Size = New System.Drawing.Size(71, 96)
        Me._Image3_14.TabIndex = 29
        Me._Image3_14.TabStop = False
        '
        '_Image4_26
        '
        Me._Image4_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_26.Image = CType(resources.GetObject("_Image4_26.Image"), System.Drawing.Image)
        Me._Image4_26.Location = New System.Drawing.Point(255, 184)
        Me._Image4_26.Name = "_Image4_26"
        Me._Image4_26.Size = New System.Drawing.Size(96, 71)
        Me._Image4_26.TabIndex = 30
        Me._Image4_26.TabStop = False
        Me._Image4_26.Visible = False
        '
        '_Image4_25
        '
        Me._Image4_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_25.Image = CType(resources.GetObject("_Image4_25.Image"), System.Drawing.Image)
        Me._Image4_25.Location = New System.Drawing.Point(255, 184)
        Me._Image4_25.Name = "_Image4_25"
        Me._Image4_25.Size = New System.Drawing.Size(96, 71)
        Me._Image4_25.TabIndex = 31
        Me._Image4_25.TabStop = False
        Me._Image4_25.Visible = False
        '
        '_Image4_24
        '
        Me._Image4_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_24.Image = CType(resources.GetObject("_Image4_24.Image"), System.Drawing.Image)
        Me._Image4_24.Location = New System.Drawing.Point(255, 184)
        Me._Image4_24.Name = "_Image4_24"
        Me._Image4_24.Size = New System.Drawing.Size(96, 71)
        Me._Image4_24.TabIndex = 32
        Me._Image4_24.TabStop = False
        Me._Image4_24.Visible = False
        '
        '_Image4_23
        '
        Me._Image4_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_23.Image = CType(resources.GetObject("_Image4_23.Image"), System.Drawing.Image)
        Me._Image4_23.Location = New System.Drawing.Point(255, 184)
        Me._Image4_23.Name = "_Image4_23"
        Me._Image4_23.Size = New System.Drawing.Size(96, 71)
        Me._Image4_23.TabIndex = 33
        Me._Image4_23.TabStop = False
        Me._Image4_23.Visible = False
        '
        '_Image4_22
        '
        Me._Image4_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_22.Image = CType(resources.GetObject("_Image4_22.Image"), System.Drawing.Image)
        Me._Image4_22.Location = New System.Drawing.Point(255, 184)
        Me._Image4_22.Name = "_Image4_22"
        Me._Image4_22.Size = New System.Drawing.Size(96, 71)
        Me._Image4_22.TabIndex = 34
        Me._Image4_22.TabStop = False
        Me._Image4_22.Visible = False
        '
        '_Image4_21
        '
        Me._Image4_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_21.Image = CType(resources.GetObject("_Image4_21.Image"), System.Drawing.Image)
        Me._Image4_21.Location = New System.Drawing.Point(255, 184)
        Me._Image4_21.Name = "_Image4_21"
        Me._Image4_21.Size = New System.Drawing.Size(96, 71)
        Me._Image4_21.TabIndex = 35
        Me._Image4_21.TabStop = False
        Me._Image4_21.Visible = False
        '
        '_Image4_20
        '
        Me._Image4_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_20.Image = CType(resources.GetObject("_Image4_20.Image"), System.Drawing.Image)
        Me._Image4_20.Location = New System.Drawing.Point(255, 184)
        Me._Image4_20.Name = "_Image4_20"
        Me._Image4_20.Size = New System.Drawing.Size(96, 71)
        Me._Image4_20.TabIndex = 36
        Me._Image4_20.TabStop = False
        Me._Image4_20.Visible = False
        '
        '_Image4_19
        '
        Me._Image4_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_19.Image = CType(resources.GetObject("_Image4_19.Image"), System.Drawing.Image)
        Me._Image4_19.Location = New System.Drawing.Point(255, 184)
        Me._Image4_19.Name = "_Image4_19"
        Me._Image4_19.Size = New System.Drawing.Size(96, 71)
        Me._Image4_19.TabIndex = 37
        Me._Image4_19.TabStop = False
        Me._Image4_19.Visible = False
        '
        '_Image4_18
        '
        Me._Image4_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_18.Image = CType(resources.GetObject("_Image4_18.Image"), System.Drawing.Image)
        Me._Image4_18.Location = New System.Drawing.Point(255, 184)
        Me._Image4_18.Name = "_Image4_18"
        Me._Image4_18.Size = New System.Drawing.Size(96, 71)
        Me._Image4_18.TabIndex = 38
        Me._Image4_18.TabStop = False
        Me._Image4_18.Visible = False
        '
        '_Image4_17
        '
        Me._Image4_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_17.Image = CType(resources.GetObject("_Image4_17.Image"), System.Drawing.Image)
        Me._Image4_17.Location = New System.Drawing.Point(255, 184)
        Me._Image4_17.Name = "_Image4_17"
        Me._Image4_17.Size = New System.Drawing.Size(96, 71)
        Me._Image4_17.TabIndex = 39
        Me._Image4_17.TabStop = False
        Me._Image4_17.Visible = False
        '
        '_Image4_16
        '
        Me._Image4_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_16.Image = CType(resources.GetObject("_Image4_16.Image"), System.Drawing.Image)
        Me._Image4_16.Location = New System.Drawing.Point(255, 184)
        Me._Image4_16.Name = "_Image4_16"
        Me._Image4_16.Size = New System.Drawing.Size(96, 71)
        Me._Image4_16.TabIndex = 40
        Me._Image4_16.TabStop = False
        Me._Image4_16.Visible = False
        '
        '_Image4_15
        '
        Me._Image4_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_15.Image = CType(resources.GetObject("_Image4_15.Image"), System.Drawing.Image)
        Me._Image4_15.Location = New System.Drawing.Point(255, 184)
        Me._Image4_15.Name = "_Image4_15"
        Me._Image4_15.Size = New System.Drawing.Size(96, 71)
        Me._Image4_15.TabIndex = 41
        Me._Image4_15.TabStop = False
        Me._Image4_15.Visible = False
        '
        '_Image4_14
        '
        Me._Image4_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_14.Image = CType(resources.GetObject("_Image4_14.Image"), System.Drawing.Image)
        Me._Image4_14.Location = New System.Drawing.Point(255, 184)
        Me._Image4_14.Name = "_Image4_14"
        Me._Image4_14.Size = New System.Drawing.Size(96, 71)
        Me._Image4_14.TabIndex = 42
        Me._Image4_14.TabStop = False
        Me._Image4_14.Visible = False
        '
        '_Image4_13
        '
        Me._Image4_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_13.Image = CType(resources.GetObject("_Image4_13.Image"), System.Drawing.Image)
        Me._Image4_13.Location = New System.Drawing.Point(255, 184)
        Me._Image4_13.Name = "_Image4_13"
        Me._Image4_13.Size = New System.Drawing.Size(96, 71)
        Me._Image4_13.TabIndex = 43
        Me._Image4_13.TabStop = False
        Me._Image4_13.Visible = False
        '
        '_Image4_12
        '
        Me._Image4_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_12.Image = CType(resources.GetObject("_Image4_12.Image"), System.Drawing.Image)
        Me._Image4_12.Location = New System.Drawing.Point(255, 184)
        Me._Image4_12.Name = "_Image4_12"
        Me._Image4_12.Size = New System.Drawing.Size(96, 71)
        Me._Image4_12.TabIndex = 44
        Me._Image4_12.TabStop = False
        Me._Image4_12.Visible = False
        '
        '_Image4_11
        '
        Me._Image4_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_11.Image = CType(resources.GetObject("_Image4_11.Image"), System.Drawing.Image)
        Me._Image4_11.Location = New System.Drawing.Point(255, 184)
        Me._Image4_11.Name = "_Image4_11"
        Me._Image4_11.Size = New System.Drawing.Size(96, 71)
        Me._Image4_11.TabIndex = 45
        Me._Image4_11.TabStop = False
        Me._Image4_11.Visible = False
        '
        '_Image4_10
        '
        Me._Image4_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_10.Image = CType(resources.GetObject("_Image4_10.Image"), System.Drawing.Image)
        Me._Image4_10.Location = New System.Drawing.Point(255, 184)
        Me._Image4_10.Name = "_Image4_10"
        Me._Image4_10.Size = New System.Drawing.Size(96, 71)
        Me._Image4_10.TabIndex = 46
        Me._Image4_10.TabStop = False
        Me._Image4_10.Visible = False
        '
        '_Image4_9
        '
        Me._Image4_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_9.Image = CType(resources.GetObject("_Image4_9.Image"), System.Drawing.Image)
        Me._Image4_9.Location = New System.Drawing.Point(255, 184)
        Me._Image4_9.Name = "_Image4_9"
        Me._Image4_9.Size = New System.Drawing.Size(96, 71)
        Me._Image4_9.TabIndex = 47
        Me._Image4_9.TabStop = False
        Me._Image4_9.Visible = False
        '
        '_Image4_8
        '
        Me._Image4_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_8.Image = CType(resources.GetObject("_Image4_8.Image"), System.Drawing.Image)
        Me._Image4_8.Location = New System.Drawing.Point(255, 184)
        Me._Image4_8.Name = "_Image4_8"
        Me._Image4_8.Size = New System.Drawing.Size(96, 71)
        Me._Image4_8.TabIndex = 48
        Me._Image4_8.TabStop = False
        Me._Image4_8.Visible = False
        '
        '_Image4_7
        '
        Me._Image4_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_7.Image = CType(resources.GetObject("_Image4_7.Image"), System.Drawing.Image)
        Me._Image4_7.Location = New System.Drawing.Point(255, 184)
        Me._Image4_7.Name = "_Image4_7"
        Me._Image4_7.Size = New System.Drawing.Size(96, 71)
        Me._Image4_7.TabIndex = 49
        Me._Image4_7.TabStop = False
        Me._Image4_7.Visible = False
        '
        '_Image4_6
        '
        Me._Image4_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_6.Image = CType(resources.GetObject("_Image4_6.Image"), System.Drawing.Image)
        Me._Image4_6.Location = New System.Drawing.Point(255, 184)
        Me._Image4_6.Name = "_Image4_6"
        Me._Image4_6.Size = New System.Drawing.Size(96, 71)
        Me._Image4_6.TabIndex = 50
        Me._Image4_6.TabStop = False
        Me._Image4_6.Visible = False
        '
        '_Image4_5
        '
        Me._Image4_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_5.Image = CType(resources.GetObject("_Image4_5.Image"), System.Drawing.Image)
        Me._Image4_5.Location = New System.Drawing.Point(255, 184)
        Me._Image4_5.Name = "_Image4_5"
        Me._Image4_5.Size = New System.Drawing.Size(96, 71)
        Me._Image4_5.TabIndex = 51
        Me._Image4_5.TabStop = False
        Me._Image4_5.Visible = False
        '
        '_Image4_4
        '
        Me._Image4_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_4.Image = CType(resources.GetObject("_Image4_4.Image"), System.Drawing.Image)
        Me._Image4_4.Location = New System.Drawing.Point(255, 184)
        Me._Image4_4.Name = "_Image4_4"
        Me._Image4_4.Size = New System.Drawing.Size(96, 71)
        Me._Image4_4.TabIndex = 52
        Me._Image4_4.TabStop = False
        Me._Image4_4.Visible = False
        '
        '_Image4_3
        '
        Me._Image4_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_3.Image = CType(resources.GetObject("_Image4_3.Image"), System.Drawing.Image)
        Me._Image4_3.Location = New System.Drawing.Point(255, 184)
        Me._Image4_3.Name = "_Image4_3"
        Me._Image4_3.Size = New System.Drawing.Size(96, 71)
        Me._Image4_3.TabIndex = 53
        Me._Image4_3.TabStop = False
        Me._Image4_3.Visible = False
        '
        '_Image4_2
        '
        Me._Image4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_2.Image = CType(resources.GetObject("_Image4_2.Image"), System.Drawing.Image)
        Me._Image4_2.Location = New System.Drawing.Point(255, 184)
        Me._Image4_2.Name = "_Image4_2"
        Me._Image4_2.Size = New System.Drawing.Size(96, 71)
        Me._Image4_2.TabIndex = 54
        Me._Image4_2.TabStop = False
        Me._Image4_2.Visible = False
        '
        '_Image4_1
        '
        Me._Image4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image4_1.Image = CType(resources.GetObject("_Image4_1.Image"), System.Drawing.Image)
        Me._Image4_1.Location = New System.Drawing.Point(255, 184)
        Me._Image4_1.Name = "_Image4_1"
        Me._Image4_1.Size = New System.Drawing.Size(96, 71)
        Me._Image4_1.TabIndex = 55
        Me._Image4_1.TabStop = False
        Me._Image4_1.Visible = False
        '
        '_Image3_13
        '
        Me._Image3_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_13.Image = CType(resources.GetObject("_Image3_13.Image"), System.Drawing.Image)
        Me._Image3_13.Location = New System.Drawing.Point(385, 223)
        Me._Image3_13.Name = "_Image3_13"
        Me._Image3_13.Size = New System.Drawing.Size(71, 96)
        Me._Image3_13.TabIndex = 56
        Me._Image3_13.TabStop = False
        '
        '_Image3_12
        '
        Me._Image3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_12.Image = CType(resources.GetObject("_Image3_12.Image"), System.Drawing.Image)
        Me._Image3_12.Location = New System.Drawing.Point(385, 223)
        Me._Image3_12.Name = "_Image3_12"
        Me._Image3_12.Size = New System.Drawing.Size(71, 96)
        Me._Image3_12.TabIndex = 57
        Me._Image3_12.TabStop = False
        '
        '_Image3_11
        '
        Me._Image3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_11.Image = CType(resources.GetObject("_Image3_11.Image"), System.Drawing.Image)
        Me._Image3_11.Location = New System.Drawing.Point(385, 223)
        Me._Image3_11.Name = "_Image3_11"
        Me._Image3_11.Size = New System.Drawing.Size(71, 96)
        Me._Image3_11.TabIndex = 58
        Me._Image3_11.TabStop = False
        '
        '_Image3_10
        '
        Me._Image3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_10.Image = CType(resources.GetObject("_Image3_10.Image"), System.Drawing.Image)
        Me._Image3_10.Location = New System.Drawing.Point(385, 223)
        Me._Image3_10.Name = "_Image3_10"
        Me._Image3_10.Size = New System.Drawing.Size(71, 96)
        Me._Image3_10.TabIndex = 59
        Me._Image3_10.TabStop = False
        '
        '_Image3_9
        '
        Me._Image3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_9.Image = CType(resources.GetObject("_Image3_9.Image"), System.Drawing.Image)
        Me._Image3_9.Location = New System.Drawing.Point(385, 223)
        Me._Image3_9.Name = "_Image3_9"
        Me._Image3_9.Size = New System.Drawing.Size(71, 96)
        Me._Image3_9.TabIndex = 60
        Me._Image3_9.TabStop = False
        '
        '_Image3_8
        '
        Me._Image3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_8.Image = CType(resources.GetObject("_Image3_8.Image"), System.Drawing.Image)
        Me._Image3_8.Location = New System.Drawing.Point(385, 223)
        Me._Image3_8.Name = "_Image3_8"
        Me._Image3_8.Size = New System.Drawing.Size(71, 96)
        Me._Image3_8.TabIndex = 61
        Me._Image3_8.TabStop = False
        '
        '_Image3_7
        '
        Me._Image3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_7.Image = CType(resources.GetObject("_Image3_7.Image"), System.Drawing.Image)
        Me._Image3_7.Location = New System.Drawing.Point(385, 223)
        Me._Image3_7.Name = "_Image3_7"
        Me._Image3_7.Size = New System.Drawing.Size(71, 96)
        Me._Image3_7.TabIndex = 62
        Me._Image3_7.TabStop = False
        '
        '_Image3_6
        '
        Me._Image3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_6.Image = CType(resources.GetObject("_Image3_6.Image"), System.Drawing.Image)
        Me._Image3_6.Location = New System.Drawing.Point(385, 223)
        Me._Image3_6.Name = "_Image3_6"
        Me._Image3_6.Size = New System.Drawing.Size(71, 96)
        Me._Image3_6.TabIndex = 63
        Me._Image3_6.TabStop = False
        '
        '_Image3_5
        '
        Me._Image3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_5.Image = CType(resources.GetObject("_Image3_5.Image"), System.Drawing.Image)
        Me._Image3_5.Location = New System.Drawing.Point(385, 223)
        Me._Image3_5.Name = "_Image3_5"
        Me._Image3_5.Size = New System.Drawing.Size(71, 96)
        Me._Image3_5.TabIndex = 64
        Me._Image3_5.TabStop = False
        '
        '_Image3_4
        '
        Me._Image3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_4.Image = CType(resources.GetObject("_Image3_4.Image"), System.Drawing.Image)
        Me._Image3_4.Location = New System.Drawing.Point(385, 223)
        Me._Image3_4.Name = "_Image3_4"
        Me._Image3_4.Size = New System.Drawing.Size(71, 96)
        Me._Image3_4.TabIndex = 65
        Me._Image3_4.TabStop = False
        '
        '_Image3_3
        '
        Me._Image3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_3.Image = CType(resources.GetObject("_Image3_3.Image"), System.Drawing.Image)
        Me._Image3_3.Location = New System.Drawing.Point(385, 223)
        Me._Image3_3.Name = "_Image3_3"
        Me._Image3_3.Size = New System.Drawing.Size(71, 96)
        Me._Image3_3.TabIndex = 66
        Me._Image3_3.TabStop = False
        '
        '_Image3_2
        '
        Me._Image3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_2.Image = CType(resources.GetObject("_Image3_2.Image"), System.Drawing.Image)
        Me._Image3_2.Location = New System.Drawing.Point(385, 223)
        Me._Image3_2.Name = "_Image3_2"
        Me._Image3_2.Size = New System.Drawing.Size(71, 96)
        Me._Image3_2.TabIndex = 67
        Me._Image3_2.TabStop = False
        '
        '_Image2_53
        '
        Me._Image2_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_53.Image = CType(resources.GetObject("_Image2_53.Image"), System.Drawing.Image)
        Me._Image2_53.Location = New System.Drawing.Point(256, 264)
        Me._Image2_53.Name = "_Image2_53"
        Me._Image2_53.Size = New System.Drawing.Size(96, 71)
        Me._Image2_53.TabIndex = 68
        Me._Image2_53.TabStop = False
        Me._Image2_53.Visible = False
        '
        '_Image2_52
        '
        Me._Image2_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_52.Image = CType(resources.GetObject("_Image2_52.Image"), System.Drawing.Image)
        Me._Image2_52.Location = New System.Drawing.Point(256, 264)
        Me._Image2_52.Name = "_Image2_52"
        Me._Image2_52.Size = New System.Drawing.Size(96, 71)
        Me._Image2_52.TabIndex = 69
        Me._Image2_52.TabStop = False
        Me._Image2_52.Visible = False
        '
        '_Image2_51
        '
        Me._Image2_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_51.Image = CType(resources.GetObject("_Image2_51.Image"), System.Drawing.Image)
        Me._Image2_51.Location = New System.Drawing.Point(256, 264)
        Me._Image2_51.Name = "_Image2_51"
        Me._Image2_51.Size = New System.Drawing.Size(96, 71)
        Me._Image2_51.TabIndex = 70
        Me._Image2_51.TabStop = False
        Me._Image2_51.Visible = False
        '
        '_Image2_50
        '
        Me._Image2_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_50.Image = CType(resources.GetObject("_Image2_50.Image"), System.Drawing.Image)
        Me._Image2_50.Location = New System.Drawing.Point(256, 264)
        Me._Image2_50.Name = "_Image2_50"
        Me._Image2_50.Size = New System.Drawing.Size(96, 71)
        Me._Image2_50.TabIndex = 71
        Me._Image2_50.TabStop = False
        Me._Image2_50.Visible = False
        '
        '_Image2_49
        '
        Me._Image2_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_49.Image = CType(resources.GetObject("_Image2_49.Image"), System.Drawing.Image)
        Me._Image2_49.Location = New System.Drawing.Point(256, 264)
        Me._Image2_49.Name = "_Image2_49"
        Me._Image2_49.Size = New System.Drawing.Size(96, 71)
        Me._Image2_49.TabIndex = 72
        Me._Image2_49.TabStop = False
        Me._Image2_49.Visible = False
        '
        '_Image2_48
        '
        Me._Image2_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_48.Image = CType(resources.GetObject("_Image2_48.Image"), System.Drawing.Image)
        Me._Image2_48.Location = New System.Drawing.Point(256, 264)
        Me._Image2_48.Name = "_Image2_48"
        Me._Image2_48.Size = New System.Drawing.Size(96, 71)
        Me._Image2_48.TabIndex = 73
        Me._Image2_48.TabStop = False
        Me._Image2_48.Visible = False
        '
        '_Image2_47
        '
        Me._Image2_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_47.Image = CType(resources.GetObject("_Image2_47.Image"), System.Drawing.Image)
        Me._Image2_47.Location = New System.Drawing.Point(256, 264)
        Me._Image2_47.Name = "_Image2_47"
        Me._Image2_47.Size = New System.Drawing.Size(96, 71)
        Me._Image2_47.TabIndex = 74
        Me._Image2_47.TabStop = False
        Me._Image2_47.Visible = False
        '
        '_Image2_46
        '
        Me._Image2_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_46.Image = CType(resources.GetObject("_Image2_46.Image"), System.Drawing.Image)
        Me._Image2_46.Location = New System.Drawing.Point(256, 264)
        Me._Image2_46.Name = "_Image2_46"
        Me._Image2_46.Size = New System.Drawing.Size(96, 71)
        Me._Image2_46.TabIndex = 75
        Me._Image2_46.TabStop = False
        Me._Image2_46.Visible = False
        '
        '_Image2_45
        '
        Me._Image2_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_45.Image = CType(resources.GetObject("_Image2_45.Image"), System.Drawing.Image)
        Me._Image2_45.Location = New System.Drawing.Point(256, 264)
        Me._Image2_45.Name = "_Image2_45"
        Me._Image2_45.Size = New System.Drawing.Size(96, 71)
        Me._Image2_45.TabIndex = 76
        Me._Image2_45.TabStop = False
        Me._Image2_45.Visible = False
        '
        '_Image2_44
        '
        Me._Image2_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_44.Image = CType(resources.GetObject("_Image2_44.Image"), System.Drawing.Image)
        Me._Image2_44.Location = New System.Drawing.Point(256, 264)
        Me._Image2_44.Name = "_Image2_44"
        Me._Image2_44.Size = New System.Drawing.Size(96, 71)
        Me._Image2_44.TabIndex = 77
        Me._Image2_44.TabStop = False
        Me._Image2_44.Visible = False
        '
        '_Image2_43
        '
        Me._Image2_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_43.Image = CType(resources.GetObject("_Image2_43.Image"), System.Drawing.Image)
        Me._Image2_43.Location = New System.Drawing.Point(256, 264)
        Me._Image2_43.Name = "_Image2_43"
        Me._Image2_43.Size = New System.Drawing.Size(96, 71)
        Me._Image2_43.TabIndex = 78
        Me._Image2_43.TabStop = False
        Me._Image2_43.Visible = False
        '
        '_Image2_42
        '
        Me._Image2_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_42.Image = CType(resources.GetObject("_Image2_42.Image"), System.Drawing.Image)
        Me._Image2_42.Location = New System.Drawing.Point(256, 264)
        Me._Image2_42.Name = "_Image2_42"
        Me._Image2_42.Size = New System.Drawing.Size(96, 71)
        Me._Image2_42.TabIndex = 79
        Me._Image2_42.TabStop = False
        Me._Image2_42.Visible = False
        '
        '_Image2_41
        '
        Me._Image2_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_41.Image = CType(resources.GetObject("_Image2_41.Image"), System.Drawing.Image)
        Me._Image2_41.Location = New System.Drawing.Point(256, 264)
        Me._Image2_41.Name = "_Image2_41"
        Me._Image2_41.Size = New System.Drawing.Size(96, 71)
        Me._Image2_41.TabIndex = 80
        Me._Image2_41.TabStop = False
        Me._Image2_41.Visible = False
        '
        '_Image2_40
        '
        Me._Image2_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_40.Image = CType(resources.GetObject("_Image2_40.Image"), System.Drawing.Image)
        Me._Image2_40.Location = New System.Drawing.Point(256, 264)
        Me._Image2_40.Name = "_Image2_40"
        Me._Image2_40.Size = New System.Drawing.Size(96, 71)
        Me._Image2_40.TabIndex = 81
        Me._Image2_40.TabStop = False
        Me._Image2_40.Visible = False
        '
        '_Image2_39
        '
        Me._Image2_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_39.Image = CType(resources.GetObject("_Image2_39.Image"), System.Drawing.Image)
        Me._Image2_39.Location = New System.Drawing.Point(256, 264)
        Me._Image2_39.Name = "_Image2_39"
        Me._Image2_39.Size = New System.Drawing.Size(96, 71)
        Me._Image2_39.TabIndex = 82
        Me._Image2_39.TabStop = False
        Me._Image2_39.Visible = False
        '
        '_Image2_38
        '
        Me._Image2_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_38.Image = CType(resources.GetObject("_Image2_38.Image"), System.Drawing.Image)
        Me._Image2_38.Location = New System.Drawing.Point(256, 264)
        Me._Image2_38.Name = "_Image2_38"
        Me._Image2_38.Size = New System.Drawing.Size(96, 71)
        Me._Image2_38.TabIndex = 83
        Me._Image2_38.TabStop = False
        Me._Image2_38.Visible = False
        '
        '_Image2_37
        '
        Me._Image2_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_37.Image = CType(resources.GetObject("_Image2_37.Image"), System.Drawing.Image)
        Me._Image2_37.Location = New System.Drawing.Point(256, 264)
        Me._Image2_37.Name = "_Image2_37"
        Me._Image2_37.Size = New System.Drawing.Size(96, 71)
        Me._Image2_37.TabIndex = 84
        Me._Image2_37.TabStop = False
        Me._Image2_37.Visible = False
        '
        '_Image2_36
        '
        Me._Image2_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_36.Image = CType(resources.GetObject("_Image2_36.Image"), System.Drawing.Image)
        Me._Image2_36.Location = New System.Drawing.Point(256, 264)
        Me._Image2_36.Name = "_Image2_36"
        Me._Image2_36.Size = New System.Drawing.Size(96, 71)
        Me._Image2_36.TabIndex = 85
        Me._Image2_36.TabStop = False
        Me._Image2_36.Visible = False
        '
        '_Image2_35
        '
        Me._Image2_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_35.Image = CType(resources.GetObject("_Image2_35.Image"), System.Drawing.Image)
        Me._Image2_35.Location = New System.Drawing.Point(256, 264)
        Me._Image2_35.Name = "_Image2_35"
        Me._Image2_35.Size = New System.Drawing.Size(96, 71)
        Me._Image2_35.TabIndex = 86
        Me._Image2_35.TabStop = False
        Me._Image2_35.Visible = False
        '
        '_Image2_34
        '
        Me._Image2_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_34.Image = CType(resources.GetObject("_Image2_34.Image"), System.Drawing.Image)
        Me._Image2_34.Location = New System.Drawing.Point(256, 264)
        Me._Image2_34.Name = "_Image2_34"
        Me._Image2_34.Size = New System.Drawing.Size(96, 71)
        Me._Image2_34.TabIndex = 87
        Me._Image2_34.TabStop = False
        Me._Image2_34.Visible = False
        '
        '_Image2_33
        '
        Me._Image2_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_33.Image = CType(resources.GetObject("_Image2_33.Image"), System.Drawing.Image)
        Me._Image2_33.Location = New System.Drawing.Point(256, 264)
        Me._Image2_33.Name = "_Image2_33"
        Me._Image2_33.Size = New System.Drawing.Size(96, 71)
        Me._Image2_33.TabIndex = 88
        Me._Image2_33.TabStop = False
        Me._Image2_33.Visible = False
        '
        '_Image2_32
        '
        Me._Image2_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_32.Image = CType(resources.GetObject("_Image2_32.Image"), System.Drawing.Image)
        Me._Image2_32.Location = New System.Drawing.Point(256, 264)
        Me._Image2_32.Name = "_Image2_32"
        Me._Image2_32.Size = New System.Drawing.Size(96, 71)
        Me._Image2_32.TabIndex = 89
        Me._Image2_32.TabStop = False
        Me._Image2_32.Visible = False
        '
        '_Image2_31
        '
        Me._Image2_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_31.Image = CType(resources.GetObject("_Image2_31.Image"), System.Drawing.Image)
        Me._Image2_31.Location = New System.Drawing.Point(256, 264)
        Me._Image2_31.Name = "_Image2_31"
        Me._Image2_31.Size = New System.Drawing.Size(96, 71)
        Me._Image2_31.TabIndex = 90
        Me._Image2_31.TabStop = False
        Me._Image2_31.Visible = False
        '
        '_Image2_30
        '
        Me._Image2_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_30.Image = CType(resources.GetObject("_Image2_30.Image"), System.Drawing.Image)
        Me._Image2_30.Location = New System.Drawing.Point(256, 264)
        Me._Image2_30.Name = "_Image2_30"
        Me._Image2_30.Size = New System.Drawing.Size(96, 71)
        Me._Image2_30.TabIndex = 91
        Me._Image2_30.TabStop = False
        Me._Image2_30.Visible = False
        '
        '_Image2_29
        '
        Me._Image2_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_29.Image = CType(resources.GetObject("_Image2_29.Image"), System.Drawing.Image)
        Me._Image2_29.Location = New System.Drawing.Point(256, 264)
        Me._Image2_29.Name = "_Image2_29"
        Me._Image2_29.Size = New System.Drawing.Size(96, 71)
        Me._Image2_29.TabIndex = 92
        Me._Image2_29.TabStop = False
        Me._Image2_29.Visible = False
        '
        '_Image2_28
        '
        Me._Image2_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_28.Image = CType(resources.GetObject("_Image2_28.Image"), System.Drawing.Image)
        Me._Image2_28.Location = New System.Drawing.Point(256, 264)
        Me._Image2_28.Name = "_Image2_28"
        Me._Image2_28.Size = New System.Drawing.Size(96, 71)
        Me._Image2_28.TabIndex = 93
        Me._Image2_28.TabStop = False
        Me._Image2_28.Visible = False
        '
        '_Image2_27
        '
        Me._Image2_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_27.Image = CType(resources.GetObject("_Image2_27.Image"), System.Drawing.Image)
        Me._Image2_27.Location = New System.Drawing.Point(256, 264)
        Me._Image2_27.Name = "_Image2_27"
        Me._Image2_27.Size = New System.Drawing.Size(96, 71)
        Me._Image2_27.TabIndex = 94
        Me._Image2_27.TabStop = False
        Me._Image2_27.Visible = False
        '
        '_Image2_26
        '
        Me._Image2_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_26.Image = CType(resources.GetObject("_Image2_26.Image"), System.Drawing.Image)
        Me._Image2_26.Location = New System.Drawing.Point(256, 264)
        Me._Image2_26.Name = "_Image2_26"
        Me._Image2_26.Size = New System.Drawing.Size(96, 71)
        Me._Image2_26.TabIndex = 95
        Me._Image2_26.TabStop = False
        Me._Image2_26.Visible = False
        '
        '_Image2_25
        '
        Me._Image2_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_25.Image = CType(resources.GetObject("_Image2_25.Image"), System.Drawing.Image)
        Me._Image2_25.Location = New System.Drawing.Point(256, 264)
        Me._Image2_25.Name = "_Image2_25"
        Me._Image2_25.Size = New System.Drawing.Size(96, 71)
        Me._Image2_25.TabIndex = 96
        Me._Image2_25.TabStop = False
        Me._Image2_25.Visible = False
        '
        '_Image2_24
        '
        Me._Image2_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_24.Image = CType(resources.GetObject("_Image2_24.Image"), System.Drawing.Image)
        Me._Image2_24.Location = New System.Drawing.Point(256, 264)
        Me._Image2_24.Name = "_Image2_24"
        Me._Image2_24.Size = New System.Drawing.Size(96, 71)
        Me._Image2_24.TabIndex = 97
        Me._Image2_24.TabStop = False
        Me._Image2_24.Visible = False
        '
        '_Image2_23
        '
        Me._Image2_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_23.Image = CType(resources.GetObject("_Image2_23.Image"), System.Drawing.Image)
        Me._Image2_23.Location = New System.Drawing.Point(256, 264)
        Me._Image2_23.Name = "_Image2_23"
        Me._Image2_23.Size = New System.Drawing.Size(96, 71)
        Me._Image2_23.TabIndex = 98
        Me._Image2_23.TabStop = False
        Me._Image2_23.Visible = False
        '
        '_Image2_22
        '
        Me._Image2_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_22.Image = CType(resources.GetObject("_Image2_22.Image"), System.Drawing.Image)
        Me._Image2_22.Location = New System.Drawing.Point(256, 264)
        Me._Image2_22.Name = "_Image2_22"
        Me._Image2_22.Size = New System.Drawing.Size(96, 71)
        Me._Image2_22.TabIndex = 99
        Me._Image2_22.TabStop = False
        Me._Image2_22.Visible = False
        '
        '_Image2_21
        '
        Me._Image2_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_21.Image = CType(resources.GetObject("_Image2_21.Image"), System.Drawing.Image)
        Me._Image2_21.Location = New System.Drawing.Point(256, 264)
        Me._Image2_21.Name = "_Image2_21"
        Me._Image2_21.Size = New System.Drawing.Size(96, 71)
        Me._Image2_21.TabIndex = 100
        Me._Image2_21.TabStop = False
        Me._Image2_21.Visible = False
        '
        '_Image2_20
        '
        Me._Image2_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_20.Image = CType(resources.GetObject("_Image2_20.Image"), System.Drawing.Image)
        Me._Image2_20.Location = New System.Drawing.Point(256, 264)
        Me._Image2_20.Name = "_Image2_20"
        Me._Image2_20.Size = New System.Drawing.Size(96, 71)
        Me._Image2_20.TabIndex = 101
        Me._Image2_20.TabStop = False
        Me._Image2_20.Visible = False
        '
        '_Image2_19
        '
        Me._Image2_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_19.Image = CType(resources.GetObject("_Image2_19.Image"), System.Drawing.Image)
        Me._Image2_19.Location = New System.Drawing.Point(256, 264)
        Me._Image2_19.Name = "_Image2_19"
        Me._Image2_19.Size = New System.Drawing.Size(96, 71)
        Me._Image2_19.TabIndex = 102
        Me._Image2_19.TabStop = False
        Me._Image2_19.Visible = False
        '
        '_Image2_18
        '
        Me._Image2_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_18.Image = CType(resources.GetObject("_Image2_18.Image"), System.Drawing.Image)
        Me._Image2_18.Location = New System.Drawing.Point(256, 264)
        Me._Image2_18.Name = "_Image2_18"
        Me._Image2_18.Size = New System.Drawing.Size(96, 71)
        Me._Image2_18.TabIndex = 103
        Me._Image2_18.TabStop = False
        Me._Image2_18.Visible = False
        '
        '_Image2_17
        '
        Me._Image2_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_17.Image = CType(resources.GetObject("_Image2_17.Image"), System.Drawing.Image)
        Me._Image2_17.Location = New System.Drawing.Point(256, 264)
        Me._Image2_17.Name = "_Image2_17"
        Me._Image2_17.Size = New System.Drawing.Size(96, 71)
        Me._Image2_17.TabIndex = 104
        Me._Image2_17.TabStop = False
        Me._Image2_17.Visible = False
        '
        '_Image2_16
        '
        Me._Image2_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_16.Image = CType(resources.GetObject("_Image2_16.Image"), System.Drawing.Image)
        Me._Image2_16.Location = New System.Drawing.Point(256, 264)
        Me._Image2_16.Name = "_Image2_16"
        Me._Image2_16.Size = New System.Drawing.Size(96, 71)
        Me._Image2_16.TabIndex = 105
        Me._Image2_16.TabStop = False
        Me._Image2_16.Visible = False
        '
        '_Image2_15
        '
        Me._Image2_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_15.Image = CType(resources.GetObject("_Image2_15.Image"), System.Drawing.Image)
        Me._Image2_15.Location = New System.Drawing.Point(256, 264)
        Me._Image2_15.Name = "_Image2_15"
        Me._Image2_15.Size = New System.Drawing.Size(96, 71)
        Me._Image2_15.TabIndex = 106
        Me._Image2_15.TabStop = False
        Me._Image2_15.Visible = False
        '
        '_Image2_14
        '
        Me._Image2_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_14.Image = CType(resources.GetObject("_Image2_14.Image"), System.Drawing.Image)
        Me._Image2_14.Location = New System.Drawing.Point(256, 264)
        Me._Image2_14.Name = "_Image2_14"
        Me._Image2_14.Size = New System.Drawing.Size(96, 71)
        Me._Image2_14.TabIndex = 107
        Me._Image2_14.TabStop = False
        Me._Image2_14.Visible = False
        '
        '_Image2_13
        '
        Me._Image2_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_13.Image = CType(resources.GetObject("_Image2_13.Image"), System.Drawing.Image)
        Me._Image2_13.Location = New System.Drawing.Point(256, 264)
        Me._Image2_13.Name = "_Image2_13"
        Me._Image2_13.Size = New System.Drawing.Size(96, 71)
        Me._Image2_13.TabIndex = 108
        Me._Image2_13.TabStop = False
        Me._Image2_13.Visible = False
        '
        '_Image2_12
        '
        Me._Image2_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_12.Image = CType(resources.GetObject("_Image2_12.Image"), System.Drawing.Image)
        Me._Image2_12.Location = New System.Drawing.Point(256, 264)
        Me._Image2_12.Name = "_Image2_12"
        Me._Image2_12.Size = New System.Drawing.Size(96, 71)
        Me._Image2_12.TabIndex = 109
        Me._Image2_12.TabStop = False
        Me._Image2_12.Visible = False
        '
        '_Image2_11
        '
        Me._Image2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_11.Image = CType(resources.GetObject("_Image2_11.Image"), System.Drawing.Image)
        Me._Image2_11.Location = New System.Drawing.Point(256, 264)
        Me._Image2_11.Name = "_Image2_11"
        Me._Image2_11.Size = New System.Drawing.Size(96, 71)
        Me._Image2_11.TabIndex = 110
        Me._Image2_11.TabStop = False
        Me._Image2_11.Visible = False
        '
        '_Image2_10
        '
        Me._Image2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_10.Image = CType(resources.GetObject("_Image2_10.Image"), System.Drawing.Image)
        Me._Image2_10.Location = New System.Drawing.Point(256, 264)
        Me._Image2_10.Name = "_Image2_10"
        Me._Image2_10.Size = New System.Drawing.Size(96, 71)
        Me._Image2_10.TabIndex = 111
        Me._Image2_10.TabStop = False
        Me._Image2_10.Visible = False
        '
        '_Image2_9
        '
        Me._Image2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_9.Image = CType(resources.GetObject("_Image2_9.Image"), System.Drawing.Image)
        Me._Image2_9.Location = New System.Drawing.Point(256, 264)
        Me._Image2_9.Name = "_Image2_9"
        Me._Image2_9.Size = New System.Drawing.Size(96, 71)
        Me._Image2_9.TabIndex = 112
        Me._Image2_9.TabStop = False
        Me._Image2_9.Visible = False
        '
        '_Image2_8
        '
        Me._Image2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_8.Image = CType(resources.GetObject("_Image2_8.Image"), System.Drawing.Image)
        Me._Image2_8.Location = New System.Drawing.Point(256, 264)
        Me._Image2_8.Name = "_Image2_8"
        Me._Image2_8.Size = New System.Drawing.Size(96, 71)
        Me._Image2_8.TabIndex = 113
        Me._Image2_8.TabStop = False
        Me._Image2_8.Visible = False
        '
        '_Image2_7
        '
        Me._Image2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_7.Image = CType(resources.GetObject("_Image2_7.Image"), System.Drawing.Image)
        Me._Image2_7.Location = New System.Drawing.Point(256, 264)
        Me._Image2_7.Name = "_Image2_7"
        Me._Image2_7.Size = New System.Drawing.Size(96, 71)
        Me._Image2_7.TabIndex = 114
        Me._Image2_7.TabStop = False
        Me._Image2_7.Visible = False
        '
        '_Image2_6
        '
        Me._Image2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_6.Image = CType(resources.GetObject("_Image2_6.Image"), System.Drawing.Image)
        Me._Image2_6.Location = New System.Drawing.Point(256, 264)
        Me._Image2_6.Name = "_Image2_6"
        Me._Image2_6.Size = New System.Drawing.Size(96, 71)
        Me._Image2_6.TabIndex = 115
        Me._Image2_6.TabStop = False
        Me._Image2_6.Visible = False
        '
        '_Image2_5
        '
        Me._Image2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_5.Image = CType(resources.GetObject("_Image2_5.Image"), System.Drawing.Image)
        Me._Image2_5.Location = New System.Drawing.Point(256, 264)
        Me._Image2_5.Name = "_Image2_5"
        Me._Image2_5.Size = New System.Drawing.Size(96, 71)
        Me._Image2_5.TabIndex = 116
        Me._Image2_5.TabStop = False
        Me._Image2_5.Visible = False
        '
        '_Image2_4
        '
        Me._Image2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_4.Image = CType(resources.GetObject("_Image2_4.Image"), System.Drawing.Image)
        Me._Image2_4.Location = New System.Drawing.Point(256, 264)
        Me._Image2_4.Name = "_Image2_4"
        Me._Image2_4.Size = New System.Drawing.Size(96, 71)
        Me._Image2_4.TabIndex = 117
        Me._Image2_4.TabStop = False
        Me._Image2_4.Visible = False
        '
        '_Image2_3
        '
        Me._Image2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_3.Image = CType(resources.GetObject("_Image2_3.Image"), System.Drawing.Image)
        Me._Image2_3.Location = New System.Drawing.Point(256, 264)
        Me._Image2_3.Name = "_Image2_3"
        Me._Image2_3.Size = New System.Drawing.Size(96, 71)
        Me._Image2_3.TabIndex = 118
        Me._Image2_3.TabStop = False
        Me._Image2_3.Visible = False
        '
        '_Image2_2
        '
        Me._Image2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image2_2.Image = CType(resources.GetObject("_Image2_2.Image"), System.Drawing.Image)
        Me._Image2_2.Location = New System.Drawing.Point(256, 264)
        Me._Image2_2.Name = "_Image2_2"
        Me._Image2_2.Size = New System.Drawing.Size(96, 71)
        Me._Image2_2.TabIndex = 119
        Me._Image2_2.TabStop = False
        Me._Image2_2.Visible = False
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.DarkCyan
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me._Label2_0.ForeColor = System.Drawing.Color.Black
        Me._Label2_0.Location = New System.Drawing.Point(472, 264)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(185, 25)
        Me._Label2_0.TabIndex = 1
        Me._Label2_0.Text = "Mehmet"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.DarkCyan
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me._Label1_0.ForeColor = System.Drawing.Color.Black
        Me._Label1_0.Location = New System.Drawing.Point(320, 527)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(193, 25)
        Me._Label1_0.TabIndex = 0
        Me._Label1_0.Text = "Ahmet"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Image1_53
        '
        Me._Image1_53.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_53.Image = CType(resources.GetObject("_Image1_53.Image"), System.Drawing.Image)
        Me._Image1_53.Location = New System.Drawing.Point(385, 223)
        Me._Image1_53.Name = "_Image1_53"
        Me._Image1_53.Size = New System.Drawing.Size(71, 96)
        Me._Image1_53.TabIndex = 120
        Me._Image1_53.TabStop = False
        '
        '_Image1_52
        '
        Me._Image1_52.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_52.Image = CType(resources.GetObject("_Image1_52.Image"), System.Drawing.Image)
        Me._Image1_52.Location = New System.Drawing.Point(385, 223)
        Me._Image1_52.Name = "_Image1_52"
        Me._Image1_52.Size = New System.Drawing.Size(71, 96)
        Me._Image1_52.TabIndex = 121
        Me._Image1_52.TabStop = False
        '
        '_Image1_51
        '
        Me._Image1_51.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_51.Image = CType(resources.GetObject("_Image1_51.Image"), System.Drawing.Image)
        Me._Image1_51.Location = New System.Drawing.Point(385, 223)
        Me._Image1_51.Name = "_Image1_51"
        Me._Image1_51.Size = New System.Drawing.Size(71, 96)
        Me._Image1_51.TabIndex = 122
        Me._Image1_51.TabStop = False
        '
        '_Image1_50
        '
        Me._Image1_50.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_50.Image = CType(resources.GetObject("_Image1_50.Image"), System.Drawing.Image)
        Me._Image1_50.Location = New System.Drawing.Point(385, 223)
        Me._Image1_50.Name = "_Image1_50"
        Me._Image1_50.Size = New System.Drawing.Size(71, 96)
        Me._Image1_50.TabIndex = 123
        Me._Image1_50.TabStop = False
        '
        '_Image1_49
        '
        Me._Image1_49.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_49.Image = CType(resources.GetObject("_Image1_49.Image"), System.Drawing.Image)
        Me._Image1_49.Location = New System.Drawing.Point(385, 223)
        Me._Image1_49.Name = "_Image1_49"
        Me._Image1_49.Size = New System.Drawing.Size(71, 96)
        Me._Image1_49.TabIndex = 124
        Me._Image1_49.TabStop = False
        '
        '_Image1_48
        '
        Me._Image1_48.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_48.Image = CType(resources.GetObject("_Image1_48.Image"), System.Drawing.Image)
        Me._Image1_48.Location = New System.Drawing.Point(385, 223)
        Me._Image1_48.Name = "_Image1_48"
        Me._Image1_48.Size = New System.Drawing.Size(71, 96)
        Me._Image1_48.TabIndex = 125
        Me._Image1_48.TabStop = False
        '
        '_Image1_47
        '
        Me._Image1_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_47.Image = CType(resources.GetObject("_Image1_47.Image"), System.Drawing.Image)
        Me._Image1_47.Location = New System.Drawing.Point(385, 223)
        Me._Image1_47.Name = "_Image1_47"
        Me._Image1_47.Size = New System.Drawing.Size(71, 96)
        Me._Image1_47.TabIndex = 126
        Me._Image1_47.TabStop = False
        '
        '_Image1_46
        '
        Me._Image1_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_46.Image = CType(resources.GetObject("_Image1_46.Image"), System.Drawing.Image)
        Me._Image1_46.Location = New System.Drawing.Point(385, 223)
        Me._Image1_46.Name = "_Image1_46"
        Me._Image1_46.Size = New System.Drawing.Size(71, 96)
        Me._Image1_46.TabIndex = 127
        Me._Image1_46.TabStop = False
        '
        '_Image1_45
        '
        Me._Image1_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_45.Image = CType(resources.GetObject("_Image1_45.Image"), System.Drawing.Image)
        Me._Image1_45.Location = New System.Drawing.Point(385, 223)
        Me._Image1_45.Name = "_Image1_45"
        Me._Image1_45.Size = New System.Drawing.Size(71, 96)
        Me._Image1_45.TabIndex = 128
        Me._Image1_45.TabStop = False
        '
        '_Image1_44
        '
        Me._Image1_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_44.Image = CType(resources.GetObject("_Image1_44.Image"), System.Drawing.Image)
        Me._Image1_44.Location = New System.Drawing.Point(385, 223)
        Me._Image1_44.Name = "_Image1_44"
        Me._Image1_44.Size = New System.Drawing.Size(71, 96)
        Me._Image1_44.TabIndex = 129
        Me._Image1_44.TabStop = False
        '
        '_Image1_43
        '
        Me._Image1_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_43.Image = CType(resources.GetObject("_Image1_43.Image"), System.Drawing.Image)
        Me._Image1_43.Location = New System.Drawing.Point(385, 223)
        Me._Image1_43.Name = "_Image1_43"
        Me._Image1_43.Size = New System.Drawing.Size(71, 96)
        Me._Image1_43.TabIndex = 130
        Me._Image1_43.TabStop = False
        '
        '_Image1_42
        '
        Me._Image1_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_42.Image = CType(resources.GetObject("_Image1_42.Image"), System.Drawing.Image)
        Me._Image1_42.Location = New System.Drawing.Point(385, 223)
        Me._Image1_42.Name = "_Image1_42"
        Me._Image1_42.Size = New System.Drawing.Size(71, 96)
        Me._Image1_42.TabIndex = 131
        Me._Image1_42.TabStop = False
        '
        '_Image1_41
        '
        Me._Image1_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_41.Image = CType(resources.GetObject("_Image1_41.Image"), System.Drawing.Image)
        Me._Image1_41.Location = New System.Drawing.Point(385, 223)
        Me._Image1_41.Name = "_Image1_41"
        Me._Image1_41.Size = New System.Drawing.Size(71, 96)
        Me._Image1_41.TabIndex = 132
        Me._Image1_41.TabStop = False
        '
        '_Image1_40
        '
        Me._Image1_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_40.Image = CType(resources.GetObject("_Image1_40.Image"), System.Drawing.Image)
        Me._Image1_40.Location = New System.Drawing.Point(385, 223)
        Me._Image1_40.Name = "_Image1_40"
        Me._Image1_40.Size = New System.Drawing.Size(71, 96)
        Me._Image1_40.TabIndex = 133
        Me._Image1_40.TabStop = False
        '
        '_Image1_39
        '
        Me._Image1_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_39.Image = CType(resources.GetObject("_Image1_39.Image"), System.Drawing.Image)
        Me._Image1_39.Location = New System.Drawing.Point(385, 223)
        Me._Image1_39.Name = "_Image1_39"
        Me._Image1_39.Size = New System.Drawing.Size(71, 96)
        Me._Image1_39.TabIndex = 134
        Me._Image1_39.TabStop = False
        '
        '_Image1_38
        '
        Me._Image1_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_38.Image = CType(resources.GetObject("_Image1_38.Image"), System.Drawing.Image)
        Me._Image1_38.Location = New System.Drawing.Point(385, 223)
        Me._Image1_38.Name = "_Image1_38"
        Me._Image1_38.Size = New System.Drawing.Size(71, 96)
        Me._Image1_38.TabIndex = 135
        Me._Image1_38.TabStop = False
        '
        '_Image1_37
        '
        Me._Image1_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_37.Image = CType(resources.GetObject("_Image1_37.Image"), System.Drawing.Image)
        Me._Image1_37.Location = New System.Drawing.Point(385, 223)
        Me._Image1_37.Name = "_Image1_37"
        Me._Image1_37.Size = New System.Drawing.Size(71, 96)
        Me._Image1_37.TabIndex = 136
        Me._Image1_37.TabStop = False
        '
        '_Image1_36
        '
        Me._Image1_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_36.Image = CType(resources.GetObject("_Image1_36.Image"), System.Drawing.Image)
        Me._Image1_36.Location = New System.Drawing.Point(385, 223)
        Me._Image1_36.Name = "_Image1_36"
        Me._Image1_36.Size = New System.Drawing.Size(71, 96)
        Me._Image1_36.TabIndex = 137
        Me._Image1_36.TabStop = False
        '
        '_Image1_35
        '
        Me._Image1_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_35.Image = CType(resources.GetObject("_Image1_35.Image"), System.Drawing.Image)
        Me._Image1_35.Location = New System.Drawing.Point(385, 223)
        Me._Image1_35.Name = "_Image1_35"
        Me._Image1_35.Size = New System.Drawing.Size(71, 96)
        Me._Image1_35.TabIndex = 138
        Me._Image1_35.TabStop = False
        '
        '_Image1_34
        '
        Me._Image1_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_34.Image = CType(resources.GetObject("_Image1_34.Image"), System.Drawing.Image)
        Me._Image1_34.Location = New System.Drawing.Point(385, 223)
        Me._Image1_34.Name = "_Image1_34"
        Me._Image1_34.Size = New System.Drawing.Size(71, 96)
        Me._Image1_34.TabIndex = 139
        Me._Image1_34.TabStop = False
        '
        '_Image1_33
        '
        Me._Image1_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_33.Image = CType(resources.GetObject("_Image1_33.Image"), System.Drawing.Image)
        Me._Image1_33.Location = New System.Drawing.Point(385, 223)
        Me._Image1_33.Name = "_Image1_33"
        Me._Image1_33.Size = New System.Drawing.Size(71, 96)
        Me._Image1_33.TabIndex = 140
        Me._Image1_33.TabStop = False
        '
        '_Image1_32
        '
        Me._Image1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_32.Image = CType(resources.GetObject("_Image1_32.Image"), System.Drawing.Image)
        Me._Image1_32.Location = New System.Drawing.Point(385, 223)
        Me._Image1_32.Name = "_Image1_32"
        Me._Image1_32.Size = New System.Drawing.Size(71, 96)
        Me._Image1_32.TabIndex = 141
        Me._Image1_32.TabStop = False
        '
        '_Image1_31
        '
        Me._Image1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_31.Image = CType(resources.GetObject("_Image1_31.Image"), System.Drawing.Image)
        Me._Image1_31.Location = New System.Drawing.Point(385, 223)
        Me._Image1_31.Name = "_Image1_31"
        Me._Image1_31.Size = New System.Drawing.Size(71, 96)
        Me._Image1_31.TabIndex = 142
        Me._Image1_31.TabStop = False
        '
        '_Image1_30
        '
        Me._Image1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_30.Image = CType(resources.GetObject("_Image1_30.Image"), System.Drawing.Image)
        Me._Image1_30.Location = New System.Drawing.Point(385, 223)
        Me._Image1_30.Name = "_Image1_30"
        Me._Image1_30.Size = New System.Drawing.Size(71, 96)
        Me._Image1_30.TabIndex = 143
        Me._Image1_30.TabStop = False
        '
        '_Image1_29
        '
        Me._Image1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_29.Image = CType(resources.GetObject("_Image1_29.Image"), System.Drawing.Image)
        Me._Image1_29.Location = New System.Drawing.Point(385, 223)
        Me._Image1_29.Name = "_Image1_29"
        Me._Image1_29.Size = New System.Drawing.Size(71, 96)
        Me._Image1_29.TabIndex = 144
        Me._Image1_29.TabStop = False
        '
        '_Image1_28
        '
        Me._Image1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_28.Image = CType(resources.GetObject("_Image1_28.Image"), System.Drawing.Image)
        Me._Image1_28.Location = New System.Drawing.Point(385, 223)
        Me._Image1_28.Name = "_Image1_28"
        Me._Image1_28.Size = New System.Drawing.Size(71, 96)
        Me._Image1_28.TabIndex = 145
        Me._Image1_28.TabStop = False
        '
        '_Image1_27
        '
        Me._Image1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_27.Image = CType(resources.GetObject("_Image1_27.Image"), System.Drawing.Image)
        Me._Image1_27.Location = New System.Drawing.Point(385, 223)
        Me._Image1_27.Name = "_Image1_27"
        Me._Image1_27.Size = New System.Drawing.Size(71, 96)
        Me._Image1_27.TabIndex = 146
        Me._Image1_27.TabStop = False
        '
        '_Image1_26
        '
        Me._Image1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_26.Image = CType(resources.GetObject("_Image1_26.Image"), System.Drawing.Image)
        Me._Image1_26.Location = New System.Drawing.Point(385, 223)
        Me._Image1_26.Name = "_Image1_26"
        Me._Image1_26.Size = New System.Drawing.Size(71, 96)
        Me._Image1_26.TabIndex = 147
        Me._Image1_26.TabStop = False
        '
        '_Image1_25
        '
        Me._Image1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_25.Image = CType(resources.GetObject("_Image1_25.Image"), System.Drawing.Image)
        Me._Image1_25.Location = New System.Drawing.Point(385, 223)
        Me._Image1_25.Name = "_Image1_25"
        Me._Image1_25.Size = New System.Drawing.Size(71, 96)
        Me._Image1_25.TabIndex = 148
        Me._Image1_25.TabStop = False
        '
        '_Image1_24
        '
        Me._Image1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_24.Image = CType(resources.GetObject("_Image1_24.Image"), System.Drawing.Image)
        Me._Image1_24.Location = New System.Drawing.Point(385, 223)
        Me._Image1_24.Name = "_Image1_24"
        Me._Image1_24.Size = New System.Drawing.Size(71, 96)
        Me._Image1_24.TabIndex = 149
        Me._Image1_24.TabStop = False
        '
        '_Image1_23
        '
        Me._Image1_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_23.Image = CType(resources.GetObject("_Image1_23.Image"), System.Drawing.Image)
        Me._Image1_23.Location = New System.Drawing.Point(385, 223)
        Me._Image1_23.Name = "_Image1_23"
        Me._Image1_23.Size = New System.Drawing.Size(71, 96)
        Me._Image1_23.TabIndex = 150
        Me._Image1_23.TabStop = False
        '
        '_Image1_22
        '
        Me._Image1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_22.Image = CType(resources.GetObject("_Image1_22.Image"), System.Drawing.Image)
        Me._Image1_22.Location = New System.Drawing.Point(385, 223)
        Me._Image1_22.Name = "_Image1_22"
        Me._Image1_22.Size = New System.Drawing.Size(71, 96)
        Me._Image1_22.TabIndex = 151
        Me._Image1_22.TabStop = False
        '
        '_Image1_21
        '
        Me._Image1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_21.Image = CType(resources.GetObject("_Image1_21.Image"), System.Drawing.Image)
        Me._Image1_21.Location = New System.Drawing.Point(385, 223)
        Me._Image1_21.Name = "_Image1_21"
        Me._Image1_21.Size = New System.Drawing.Size(71, 96)
        Me._Image1_21.TabIndex = 152
        Me._Image1_21.TabStop = False
        '
        '_Image1_20
        '
        Me._Image1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_20.Image = CType(resources.GetObject("_Image1_20.Image"), System.Drawing.Image)
        Me._Image1_20.Location = New System.Drawing.Point(385, 223)
        Me._Image1_20.Name = "_Image1_20"
        Me._Image1_20.Size = New System.Drawing.Size(71, 96)
        Me._Image1_20.TabIndex = 153
        Me._Image1_20.TabStop = False
        '
        '_Image1_19
        '
        Me._Image1_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_19.Image = CType(resources.GetObject("_Image1_19.Image"), System.Drawing.Image)
        Me._Image1_19.Location = New System.Drawing.Point(385, 223)
        Me._Image1_19.Name = "_Image1_19"
        Me._Image1_19.Size = New System.Drawing.Size(71, 96)
        Me._Image1_19.TabIndex = 154
        Me._Image1_19.TabStop = False
        '
        '_Image1_18
        '
        Me._Image1_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_18.Image = CType(resources.GetObject("_Image1_18.Image"), System.Drawing.Image)
        Me._Image1_18.Location = New System.Drawing.Point(385, 223)
        Me._Image1_18.Name = "_Image1_18"
        Me._Image1_18.Size = New System.Drawing.Size(71, 96)
        Me._Image1_18.TabIndex = 155
        Me._Image1_18.TabStop = False
        '
        '_Image1_17
        '
        Me._Image1_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_17.Image = CType(resources.GetObject("_Image1_17.Image"), System.Drawing.Image)
        Me._Image1_17.Location = New System.Drawing.Point(385, 223)
        Me._Image1_17.Name = "_Image1_17"
        Me._Image1_17.Size = New System.Drawing.Size(71, 96)
        Me._Image1_17.TabIndex = 156
        Me._Image1_17.TabStop = False
        '
        '_Image1_16
        '
        Me._Image1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_16.Image = CType(resources.GetObject("_Image1_16.Image"), System.Drawing.Image)
        Me._Image1_16.Location = New System.Drawing.Point(385, 223)
        Me._Image1_16.Name = "_Image1_16"
        Me._Image1_16.Size = New System.Drawing.Size(71, 96)
        Me._Image1_16.TabIndex = 157
        Me._Image1_16.TabStop = False
        '
        '_Image1_15
        '
        Me._Image1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_15.Image = CType(resources.GetObject("_Image1_15.Image"), System.Drawing.Image)
        Me._Image1_15.Location = New System.Drawing.Point(385, 223)
        Me._Image1_15.Name = "_Image1_15"
        Me._Image1_15.Size = New System.Drawing.Size(71, 96)
        Me._Image1_15.TabIndex = 158
        Me._Image1_15.TabStop = False
        '
        '_Image1_14
        '
        Me._Image1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_14.Image = CType(resources.GetObject("_Image1_14.Image"), System.Drawing.Image)
        Me._Image1_14.Location = New System.Drawing.Point(385, 223)
        Me._Image1_14.Name = "_Image1_14"
        Me._Image1_14.Size = New System.Drawing.Size(71, 96)
        Me._Image1_14.TabIndex = 159
        Me._Image1_14.TabStop = False
        '
        '_Image1_13
        '
        Me._Image1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_13.Image = CType(resources.GetObject("_Image1_13.Image"), System.Drawing.Image)
        Me._Image1_13.Location = New System.Drawing.Point(385, 223)
        Me._Image1_13.Name = "_Image1_13"
        Me._Image1_13.Size = New System.Drawing.Size(71, 96)
        Me._Image1_13.TabIndex = 160
        Me._Image1_13.TabStop = False
        '
        '_Image1_12
        '
        Me._Image1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_12.Image = CType(resources.GetObject("_Image1_12.Image"), System.Drawing.Image)
        Me._Image1_12.Location = New System.Drawing.Point(385, 223)
        Me._Image1_12.Name = "_Image1_12"
        Me._Image1_12.Size = New System.Drawing.Size(71, 96)
        Me._Image1_12.TabIndex = 161
        Me._Image1_12.TabStop = False
        '
        '_Image1_11
        '
        Me._Image1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_11.Image = CType(resources.GetObject("_Image1_11.Image"), System.Drawing.Image)
        Me._Image1_11.Location = New System.Drawing.Point(385, 223)
        Me._Image1_11.Name = "_Image1_11"
        Me._Image1_11.Size = New System.Drawing.Size(71, 96)
        Me._Image1_11.TabIndex = 162
        Me._Image1_11.TabStop = False
        '
        '_Image1_10
        '
        Me._Image1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_10.Image = CType(resources.GetObject("_Image1_10.Image"), System.Drawing.Image)
        Me._Image1_10.Location = New System.Drawing.Point(385, 223)
        Me._Image1_10.Name = "_Image1_10"
        Me._Image1_10.Size = New System.Drawing.Size(71, 96)
        Me._Image1_10.TabIndex = 163
        Me._Image1_10.TabStop = False
        '
        '_Image1_9
        '
        Me._Image1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_9.Image = CType(resources.GetObject("_Image1_9.Image"), System.Drawing.Image)
        Me._Image1_9.Location = New System.Drawing.Point(385, 223)
        Me._Image1_9.Name = "_Image1_9"
        Me._Image1_9.Size = New System.Drawing.Size(71, 96)
        Me._Image1_9.TabIndex = 164
        Me._Image1_9.TabStop = False
        '
        '_Image1_8
        '
        Me._Image1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_8.Image = CType(resources.GetObject("_Image1_8.Image"), System.Drawing.Image)
        Me._Image1_8.Location = New System.Drawing.Point(385, 223)
        Me._Image1_8.Name = "_Image1_8"
        Me._Image1_8.Size = New System.Drawing.Size(71, 96)
        Me._Image1_8.TabIndex = 165
        Me._Image1_8.TabStop = False
        '
        '_Image1_7
        '
        Me._Image1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_7.Image = CType(resources.GetObject("_Image1_7.Image"), System.Drawing.Image)
        Me._Image1_7.Location = New System.Drawing.Point(385, 223)
        Me._Image1_7.Name = "_Image1_7"
        Me._Image1_7.Size = New System.Drawing.Size(71, 96)
        Me._Image1_7.TabIndex = 166
        Me._Image1_7.TabStop = False
        '
        '_Image1_6
        '
        Me._Image1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_6.Image = CType(resources.GetObject("_Image1_6.Image"), System.Drawing.Image)
        Me._Image1_6.Location = New System.Drawing.Point(385, 223)
        Me._Image1_6.Name = "_Image1_6"
        Me._Image1_6.Size = New System.Drawing.Size(71, 96)
        Me._Image1_6.TabIndex = 167
        Me._Image1_6.TabStop = False
        '
        '_Image1_5
        '
        Me._Image1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_5.Image = CType(resources.GetObject("_Image1_5.Image"), System.Drawing.Image)
        Me._Image1_5.Location = New System.Drawing.Point(385, 223)
        Me._Image1_5.Name = "_Image1_5"
        Me._Image1_5.Size = New System.Drawing.Size(71, 96)
        Me._Image1_5.TabIndex = 168
        Me._Image1_5.TabStop = False
        '
        '_Image1_4
        '
        Me._Image1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_4.Image = CType(resources.GetObject("_Image1_4.Image"), System.Drawing.Image)
        Me._Image1_4.Location = New System.Drawing.Point(385, 223)
        Me._Image1_4.Name = "_Image1_4"
        Me._Image1_4.Size = New System.Drawing.Size(71, 96)
        Me._Image1_4.TabIndex = 169
        Me._Image1_4.TabStop = False
        '
        '_Image1_3
        '
        Me._Image1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_3.Image = CType(resources.GetObject("_Image1_3.Image"), System.Drawing.Image)
        Me._Image1_3.Location = New System.Drawing.Point(385, 223)
        Me._Image1_3.Name = "_Image1_3"
        Me._Image1_3.Size = New System.Drawing.Size(71, 96)
        Me._Image1_3.TabIndex = 170
        Me._Image1_3.TabStop = False
        '
        '_Image1_2
        '
        Me._Image1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_2.Image = CType(resources.GetObject("_Image1_2.Image"), System.Drawing.Image)
        Me._Image1_2.Location = New System.Drawing.Point(385, 223)
        Me._Image1_2.Name = "_Image1_2"
        Me._Image1_2.Size = New System.Drawing.Size(71, 96)
        Me._Image1_2.TabIndex = 171
        Me._Image1_2.TabStop = False
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.DarkCyan
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me._Label3_0.ForeColor = System.Drawing.Color.Black
        Me._Label3_0.Location = New System.Drawing.Point(320, 31)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(193, 25)
        Me._Label3_0.TabIndex = 4
        Me._Label3_0.Text = "Kemal"
        Me._Label3_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.DarkCyan
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me._Label4_0.ForeColor = System.Drawing.Color.Black
        Me._Label4_0.Location = New System.Drawing.Point(136, 264)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(193, 25)
        Me._Label4_0.TabIndex = 5
        Me._Label4_0.Text = "Selim"
        '
        '_Image3_1
        '
        Me._Image3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image3_1.Image = CType(resources.GetObject("_Image3_1.Image"), System.Drawing.Image)
        Me._Image3_1.Location = New System.Drawing.Point(385, 223)
        Me._Image3_1.Name = "_Image3_1"
        Me._Image3_1.Size = New System.Drawing.Size(71, 96)
        Me._Image3_1.TabIndex = 172
        Me._Image3_1.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1
        '
        'reklamresmi
        '
        Me.reklamresmi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.reklamresmi.Image = CType(resources.GetObject("reklamresmi.Image"), System.Drawing.Image)
        Me.reklamresmi.Location = New System.Drawing.Point(11, 560)
        Me.reklamresmi.Name = "reklamresmi"
        Me.reklamresmi.Size = New System.Drawing.Size(777, 145)
        Me.reklamresmi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.reklamresmi.TabIndex = 174
        Me.reklamresmi.TabStop = False
        Me.reklamresmi.Visible = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "yardim/yardim.html"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 23)
        Me.Label11.Name = "Label11"
        Me.HelpProvider1.SetShowHelp(Me.Label11, True)
        Me.Label11.Size = New System.Drawing.Size(68, 12)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Label11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ImageList = Me.imageList1
        Me.TabControl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabControl1.Location = New System.Drawing.Point(804, 28)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(176, 290)
        Me.TabControl1.TabIndex = 177
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.ListBox3)
        Me.TabPage1.Controls.Add(Me.ListBox2)
        Me.TabPage1.Controls.Add(Me.ListBox1)
        Me.TabPage1.ImageIndex = 1
        Me.TabPage1.Location = New System.Drawing.Point(4, 31)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(168, 255)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Puan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.Location = New System.Drawing.Point(99, 236)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.Location = New System.Drawing.Point(31, 236)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(18, 20)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "0"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.Location = New System.Drawing.Point(100, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 14)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Label12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(111, 3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "2.Takım"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(42, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "1.Takım"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(3, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "EL"
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(98, 38)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(68, 197)
        Me.ListBox3.TabIndex = 2
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(30, 38)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(68, 197)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(3, 38)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(27, 197)
        Me.ListBox1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.ListBox6)
        Me.TabPage2.Controls.Add(Me.ListBox7)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.ListBox5)
        Me.TabPage2.Controls.Add(Me.ListBox4)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.ShapeContainer2)
        Me.TabPage2.ImageIndex = 0
        Me.TabPage2.Location = New System.Drawing.Point(4, 31)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(168, 255)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ayrıntılar"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(119, 160)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(46, 13)
        Me.Label31.TabIndex = 16
        Me.Label31.Text = "Label31"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(70, 160)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(47, 13)
        Me.Label30.TabIndex = 15
        Me.Label30.Text = "Label30"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(119, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 14
        Me.Label29.Text = "Label29"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(70, 24)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Ahmet Yıldız"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Items.AddRange(New Object() {"0", "0", "0"})
        Me.ListBox6.Location = New System.Drawing.Point(70, 177)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(47, 69)
        Me.ListBox6.TabIndex = 11
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Items.AddRange(New Object() {"0", "0", "0"})
        Me.ListBox7.Location = New System.Drawing.Point(120, 177)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(47, 69)
        Me.ListBox7.TabIndex = 10
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(4, 204)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Battığı İhale"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(4, 191)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(58, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Aldığı İhale"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(4, 178)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 13)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "Aldığı El"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(99, 138)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "2.Takım"
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Items.AddRange(New Object() {"0", "0", "0"})
        Me.ListBox5.Location = New System.Drawing.Point(119, 40)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(47, 69)
        Me.ListBox5.TabIndex = 5
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Items.AddRange(New Object() {"0", "0", "0"})
        Me.ListBox4.Location = New System.Drawing.Point(70, 40)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(47, 69)
        Me.ListBox4.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(4, 67)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 13)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Battığı İhale"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(4, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Aldığı İhale"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 41)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(44, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Aldığı El"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(99, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "1.Takım"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(162, 249)
        Me.ShapeContainer2.TabIndex = 17
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 1
        Me.LineShape2.X2 = 166
        Me.LineShape2.Y1 = 122
        Me.LineShape2.Y2 = 122
        '
        'imageList1
        '
        Me.imageList1.ImageStream = CType(resources.GetObject("imageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imageList1.Images.SetKeyName(0, "detay.gif")
        Me.imageList1.Images.SetKeyName(1, "liste.gif")
        Me.imageList1.Images.SetKeyName(2, "ok.gif")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Slider1)
        Me.GroupBox1.Location = New System.Drawing.Point(804, 323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 64)
        Me.GroupBox1.TabIndex = 178
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Oyun Hız Ayarı"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(133, 48)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Yavaş"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(26, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Hızlı"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.AxSlider1)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(804, 393)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 124)
        Me.GroupBox2.TabIndex = 179
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Eşini Ayarla"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(4, 38)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox1.TabIndex = 180
        Me.CheckBox1.Text = "Eşim ihaleye girmesin"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(131, 106)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 179
        Me.Label19.Text = "Yüksek"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(5, 105)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "Düşük"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(21, 59)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 13)
        Me.Label17.TabIndex = 177
        Me.Label17.Text = "Risk Katsayısı"
        '
        'AxSlider1
        '
        Me.AxSlider1.Location = New System.Drawing.Point(6, 76)
        Me.AxSlider1.Name = "AxSlider1"
        Me.AxSlider1.OcxState = CType(resources.GetObject("AxSlider1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSlider1.Maximum = 3000
        Me.AxSlider1.LargeChange = 500
        Me.AxSlider1.SmallChange = 100
        Me.AxSlider1.Value = 1500
        Me.AxSlider1.Size = New System.Drawing.Size(165, 29)
        Me.AxSlider1.TabIndex = 176
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(4, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(144, 17)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "Eli eşim alırsa elini göster."
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'resimbagis
        '
        Me.resimbagis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimbagis.Image = CType(resources.GetObject("resimbagis.Image"), System.Drawing.Image)
        Me.resimbagis.Location = New System.Drawing.Point(835, 656)
        Me.resimbagis.Name = "resimbagis"
        Me.resimbagis.Size = New System.Drawing.Size(115, 47)
        Me.resimbagis.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.resimbagis.TabIndex = 180
        Me.resimbagis.TabStop = False
        '
        'resimface
        '
        Me.resimface.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimface.Image = CType(resources.GetObject("resimface.Image"), System.Drawing.Image)
        Me.resimface.Location = New System.Drawing.Point(816, 602)
        Me.resimface.Name = "resimface"
        Me.resimface.Size = New System.Drawing.Size(150, 40)
        Me.resimface.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.resimface.TabIndex = 181
        Me.resimface.TabStop = False
        '
        'resimlink
        '
        Me.resimlink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.resimlink.Image = CType(resources.GetObject("resimlink.Image"), System.Drawing.Image)
        Me.resimlink.Location = New System.Drawing.Point(816, 566)
        Me.resimlink.Name = "resimlink"
        Me.resimlink.Size = New System.Drawing.Size(150, 20)
        Me.resimlink.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.resimlink.TabIndex = 182
        Me.resimlink.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(921, 544)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(54, 13)
        Me.Label32.TabIndex = 183
        Me.Label32.Text = "2011 s1.1"
        Me.Label32.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(984, 706)
        Me.ShapeContainer1.TabIndex = 184
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 798
        Me.LineShape1.X2 = 798
        Me.LineShape1.Y1 = 22
        Me.LineShape1.Y2 = 707
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkCyan
        Me.ClientSize = New System.Drawing.Size(984, 706)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.resimlink)
        Me.Controls.Add(Me.resimface)
        Me.Controls.Add(Me.resimbagis)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me._Image11_4)
        Me.Controls.Add(Me._Image11_3)
        Me.Controls.Add(Me._Image11_2)
        Me.Controls.Add(Me._Image11_1)
        Me.Controls.Add(Me.ShockwaveFlash1)
        Me.Controls.Add(Me.Image10)
        Me.Controls.Add(Me.Image9)
        Me.Controls.Add(Me.Image8)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label3_2)
        Me.Controls.Add(Me._Label4_2)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label3_1)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me._Image3_14)
        Me.Controls.Add(Me._Image4_26)
        Me.Controls.Add(Me._Image4_25)
        Me.Controls.Add(Me._Image4_24)
        Me.Controls.Add(Me._Image4_23)
        Me.Controls.Add(Me._Image4_22)
        Me.Controls.Add(Me._Image4_21)
        Me.Controls.Add(Me._Image4_20)
        Me.Controls.Add(Me._Image4_19)
        Me.Controls.Add(Me._Image4_18)
        Me.Controls.Add(Me._Image4_17)
        Me.Controls.Add(Me._Image4_16)
        Me.Controls.Add(Me._Image4_15)
        Me.Controls.Add(Me._Image4_14)
        Me.Controls.Add(Me._Image4_13)
        Me.Controls.Add(Me._Image4_12)
        Me.Controls.Add(Me._Image4_11)
        Me.Controls.Add(Me._Image4_10)
        Me.Controls.Add(Me._Image4_9)
        Me.Controls.Add(Me._Image4_8)
        Me.Controls.Add(Me._Image4_7)
        Me.Controls.Add(Me._Image4_6)
        Me.Controls.Add(Me._Image4_5)
        Me.Controls.Add(Me._Image4_4)
        Me.Controls.Add(Me._Image4_3)
        Me.Controls.Add(Me._Image4_2)
        Me.Controls.Add(Me._Image4_1)
        Me.Controls.Add(Me._Image3_13)
        Me.Controls.Add(Me._Image3_12)
        Me.Controls.Add(Me._Image3_11)
        Me.Controls.Add(Me._Image3_10)
        Me.Controls.Add(Me._Image3_9)
        Me.Controls.Add(Me._Image3_8)
        Me.Controls.Add(Me._Image3_7)
        Me.Controls.Add(Me._Image3_6)
        Me.Controls.Add(Me._Image3_5)
        Me.Controls.Add(Me._Image3_4)
        Me.Controls.Add(Me._Image3_3)
        Me.Controls.Add(Me._Image3_2)
        Me.Controls.Add(Me._Image2_53)
        Me.Controls.Add(Me._Image2_52)
        Me.Controls.Add(Me._Image2_51)
        Me.Controls.Add(Me._Image2_50)
        Me.Controls.Add(Me._Image2_49)
        Me.Controls.Add(Me._Image2_48)
        Me.Controls.Add(Me._Image2_47)
        Me.Controls.Add(Me._Image2_46)
        Me.Controls.Add(Me._Image2_45)
        Me.Controls.Add(Me._Image2_44)
        Me.Controls.Add(Me._Image2_43)
        Me.Controls.Add(Me._Image2_42)
        Me.Controls.Add(Me._Image2_41)
        Me.Controls.Add(Me._Image2_40)
        Me.Controls.Add(Me._Image2_39)
        Me.Controls.Add(Me._Image2_38)
        Me.Controls.Add(Me._Image2_37)
        Me.Controls.Add(Me._Image2_36)
        Me.Controls.Add(Me._Image2_35)
        Me.Controls.Add(Me._Image2_34)
        Me.Controls.Add(Me._Image2_33)
        Me.Controls.Add(Me._Image2_32)
        Me.Controls.Add(Me._Image2_31)
        Me.Controls.Add(Me._Image2_30)
        Me.Controls.Add(Me._Image2_29)
        Me.Controls.Add(Me._Image2_28)
        Me.Controls.Add(Me._Image2_27)
        Me.Controls.Add(Me._Image2_26)
        Me.Controls.Add(Me._Image2_25)
        Me.Controls.Add(Me._Image2_24)
        Me.Controls.Add(Me._Image2_23)
        Me.Controls.Add(Me._Image2_22)
        Me.Controls.Add(Me._Image2_21)
        Me.Controls.Add(Me._Image2_20)
        Me.Controls.Add(Me._Image2_19)
        Me.Controls.Add(Me._Image2_18)
        Me.Controls.Add(Me._Image2_17)
        Me.Controls.Add(Me._Image2_16)
        Me.Controls.Add(Me._Image2_15)
        Me.Controls.Add(Me._Image2_14)
        Me.Controls.Add(Me._Image2_13)
        Me.Controls.Add(Me._Image2_12)
        Me.Controls.Add(Me._Image2_11)
        Me.Controls.Add(Me._Image2_10)
        Me.Controls.Add(Me._Image2_9)
        Me.Controls.Add(Me._Image2_8)
        Me.Controls.Add(Me._Image2_7)
        Me.Controls.Add(Me._Image2_6)
        Me.Controls.Add(Me._Image2_5)
        Me.Controls.Add(Me._Image2_4)
        Me.Controls.Add(Me._Image2_3)
        Me.Controls.Add(Me._Image2_2)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Image1_53)
        Me.Controls.Add(Me._Image1_52)
        Me.Controls.Add(Me._Image1_51)
        Me.Controls.Add(Me._Image1_50)
        Me.Controls.Add(Me._Image1_49)
        Me.Controls.Add(Me._Image1_48)
        Me.Controls.Add(Me._Image1_47)
        Me.Controls.Add(Me._Image1_46)
        Me.Controls.Add(Me._Image1_45)
        Me.Controls.Add(Me._Image1_44)
        Me.Controls.Add(Me._Image1_43)
        Me.Controls.Add(Me._Image1_42)
        Me.Controls.Add(Me._Image1_41)
        Me.Controls.Add(Me._Image1_40)
        Me.Controls.Add(Me._Image1_39)
        Me.Controls.Add(Me._Image1_38)
        Me.Controls.Add(Me._Image1_37)
        Me.Controls.Add(Me._Image1_36)
        Me.Controls.Add(Me._Image1_35)
        Me.Controls.Add(Me._Image1_34)
        Me.Controls.Add(Me._Image1_33)
        Me.Controls.Add(Me._Image1_32)
        Me.Controls.Add(Me._Image1_31)
        Me.Controls.Add(Me._Image1_30)
        Me.Controls.Add(Me._Image1_29)
        Me.Controls.Add(Me._Image1_28)
        Me.Controls.Add(Me._Image1_27)
        Me.Controls.Add(Me._Image1_26)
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
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me._Image3_1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.reklamresmi)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(11, 50)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BaTTaK  2011"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me._Image5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image6_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image11_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image11_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image11_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image11_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_26, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me._Image3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.reklamresmi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resimbagis, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resimface, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.resimlink, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
