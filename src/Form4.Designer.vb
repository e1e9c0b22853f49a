<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form4
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private components As System.ComponentModel.IContainer
    Public WithEvents SSTab1 As System.Windows.Forms.TabControl
    Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents _SSTab1_TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents _SSTab1_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Slider1 As Axmscomctl.AxSlider
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Text2 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Text3 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Text4 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents HScroll1 As System.Windows.Forms.HScrollBar
    Public WithEvents Command6 As System.Windows.Forms.Button
    Public WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Slider1 = New Axmscomctl.AxSlider
        Me.Label3 = New System.Windows.Forms.Label
        Me.Text1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Text2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Text3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Text4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.HScroll1 = New System.Windows.Forms.HScrollBar
        Me.Command6 = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.SSTab1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Location = New System.Drawing.Point(8, 8)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.Size = New System.Drawing.Size(284, 170)
        Me.SSTab1.TabIndex = 0
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.Label1)
        Me._SSTab1_TabPage0.Controls.Add(Me.ComboBox1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Slider1)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Text = "Oyun Ayarları"
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.Label3)
        Me._SSTab1_TabPage1.Controls.Add(Me.Text1)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label4)
        Me._SSTab1_TabPage1.Controls.Add(Me.Text2)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label5)
        Me._SSTab1_TabPage1.Controls.Add(Me.Text3)
        Me._SSTab1_TabPage1.Controls.Add(Me.Label6)
        Me._SSTab1_TabPage1.Controls.Add(Me.Text4)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Text = "Oyuncu İsimleri"
        '
        '_SSTab1_TabPage2
        '
        Me._SSTab1_TabPage2.Controls.Add(Me.Label7)
        Me._SSTab1_TabPage2.Controls.Add(Me.HScroll1)
        Me._SSTab1_TabPage2.Controls.Add(Me.Command6)
        Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
        Me._SSTab1_TabPage2.Text = "Kart Deseni - Zemin"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 17)
        Me.Label1.Text = "Oyundaki el sayısı"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"1", "3", "5", "7", "10", "15", "20"})
        Me.ComboBox1.Location = New System.Drawing.Point(140, 13)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox1.SelectedIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(165, 17)
        Me.Label2.Text = "Oyun hızı (Hızlı - Yavaş)"
        '
        'Slider1
        '
        Me.Slider1.Location = New System.Drawing.Point(12, 76)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Maximum = 2000
        Me.Slider1.LargeChange = 500
        Me.Slider1.SmallChange = 100
        Me.Slider1.Value = 600
        Me.Slider1.Size = New System.Drawing.Size(165, 29)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.Text = "1. Oyuncu (Siz)"
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(120, 13)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(140, 20)
        Me.Text1.Text = "Ahmet"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.Text = "2. Oyuncu"
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(120, 43)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(140, 20)
        Me.Text2.Text = "Mehmet"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.Text = "3. Oyuncu (Eşiniz)"
        '
        'Text3
        '
        Me.Text3.Location = New System.Drawing.Point(120, 73)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(140, 20)
        Me.Text3.Text = "Kemal"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 17)
        Me.Label6.Text = "4. Oyuncu"
        '
        'Text4
        '
        Me.Text4.Location = New System.Drawing.Point(120, 103)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(140, 20)
        Me.Text4.Text = "Selim"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 17)
        Me.Label7.Text = "Kart deseni"
        '
        'HScroll1
        '
        Me.HScroll1.LargeChange = 1
        Me.HScroll1.Location = New System.Drawing.Point(12, 40)
        Me.HScroll1.Maximum = 3
        Me.HScroll1.Name = "HScroll1"
        Me.HScroll1.Size = New System.Drawing.Size(200, 17)
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.Color.DarkCyan
        Me.Command6.Location = New System.Drawing.Point(12, 80)
        Me.Command6.Name = "Command6"
        Me.Command6.Size = New System.Drawing.Size(120, 25)
        Me.Command6.Text = "Zemin Rengi"
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.ClientSize = New System.Drawing.Size(300, 186)
        Me.Controls.Add(Me.SSTab1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form4"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ayarlar"
        Me.SSTab1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
