Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " BİLDİRGELER "

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents reklamresmi As System.Windows.Forms.PictureBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
	Friend WithEvents Label24 As System.Windows.Forms.Label
	Friend WithEvents Label25 As System.Windows.Forms.Label
	Friend WithEvents Label26 As System.Windows.Forms.Label
	Friend WithEvents Label27 As System.Windows.Forms.Label
	Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
	Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
	Friend WithEvents Label23 As System.Windows.Forms.Label
	Friend WithEvents Label22 As System.Windows.Forms.Label
	Friend WithEvents Label21 As System.Windows.Forms.Label
	Friend WithEvents Label20 As System.Windows.Forms.Label
	Friend WithEvents Label31 As System.Windows.Forms.Label
	Friend WithEvents Label30 As System.Windows.Forms.Label
	Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents Label28 As System.Windows.Forms.Label
	Friend WithEvents resimbagis As System.Windows.Forms.PictureBox
	Friend WithEvents resimface As System.Windows.Forms.PictureBox
	Friend WithEvents resimlink As System.Windows.Forms.PictureBox
	Friend WithEvents imageList1 As System.Windows.Forms.ImageList
	Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
	Friend WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents _Image1_10 As System.Windows.Forms.PictureBox
	''' <summary>
	''' A LineShape is drawn only inside a ShapeContainer, which is itself a control on its parent.
	''' Moving a line to another panel means moving it into that panel's container.
	''' </summary>
	Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' resim is declared As Object, as is sole, so calls through them are bound at run time. A
    ''' misspelt member name therefore fails only when that line runs, not at compile time.
    ''' </summary>
    Public resim As Object
    Private ayar As ayarlar
    Private say As oyna
    ''' <summary>
    ''' These Byte fields hold 0 to 255 and start at 0 when the form is created, so 0 cannot stand
    ''' for "not set" wherever 0 is also a real value. With integer overflow checks on, going below
    ''' 0 or above 255 throws OverflowException instead of wrapping.
    ''' </summary>
    Private elkimde As Byte
    Private elialan As Byte


    Private sirakimde As Byte
    Private elikazanan As Byte
    Private kacinciel As Byte
    Private kacoldu As Byte
    Private cakankozundegeri As Byte
    Private ortayaatilankagit As Byte
    Private oadeger As Byte
    Private oacins As Byte

    Private herkezatti As Byte
    Private geciciel As Byte
    ''' <summary>
    ''' This name is also spelled with the dotless ı, so searches and references must use that exact
    ''' letter.
    ''' </summary>
    Private kullanıciatisi As Byte

    Private eliniacan As Byte
    Private elialankacaldi As Byte

    ''' <summary>
    ''' Short holds -32768 to 32767, so negative totals fit. Going past either end throws
    ''' OverflowException when overflow checks are on. Both fields are Public, so other forms and
    ''' modules can change them directly.
    ''' </summary>
    Public topskor1 As Short
    Public topskor2 As Short

    ''' <summary>
    ''' These Boolean fields start as False when the form is created.
    ''' </summary>
    Private oynamadim As Boolean
    Private king As Boolean
    Private yeni As Boolean
    Private elacanoynadi As Boolean
    Private sole As Object


    Private kozuncinsi As Byte
    Private yukselt As Boolean
    Private mesajver As Boolean

    ''' <summary>
    ''' Declare without Unicode or Auto marshals strings as ANSI, which matches the "A" alias, so a
    ''' URL or file path with characters outside the system code page will not reach the API intact.
    ''' In the native API, pCaller and lpfncb are pointer-sized; passing 0 means there is no calling
    ''' object and no progress callback. The result is an HRESULT: 0 means the file was written, and
    ''' any other value means the download failed.
    ''' </summary>
    Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As Integer, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Integer, ByVal lpfncb As Integer) As Integer
    ''' <summary>
    ''' True only means Windows reports a network connection; it does not show that any given server
    ''' will answer. lpdwFlags receives the connection-type bits, and dwReserved must be 0.
    ''' </summary>
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Boolean
    ''' <summary>
    ''' This is also an ANSI entry point, so the sound file name must be representable in the system
    ''' code page. uFlags chooses synchronous or asynchronous play, and a synchronous call blocks
    ''' the calling thread until the sound ends. A nonzero return means the sound was started.
    ''' </summary>
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer

#End Region

End Class
