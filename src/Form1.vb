Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " BİLDİRGELER "

    ''' <summary>
    ''' Designer-style container for components that are not controls; it stays Nothing until
    ''' something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive this timer's events, and a Windows
    ''' Forms timer raises Tick on the UI thread, so handlers can touch the form's controls
    ''' directly.
    ''' </summary>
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
	''' A PowerPacks LineShape is drawn only inside a ShapeContainer, which is why the container and
	''' line fields come in pairs.
	''' </summary>
	Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
	Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
	Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape

    ''' <summary>
    ''' Declared As Object, so any member access on it is late-bound, needs Option Strict Off, and
    ''' fails only at run time if the member does not exist.
    ''' </summary>
    Public resim As Object
    Private ayar As ayarlar
    Private say As oyna
    ''' <summary>
    ''' Byte fields hold 0 to 255, and with VB's default overflow checking, assigning an
    ''' out-of-range result back throws OverflowException, e.g. 255 + 1 stored into a Byte.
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
    Private kullanıciatisi As Byte

    Private eliniacan As Byte
    Private elialankacaldi As Byte

    ''' <summary>
    ''' Short scores range from -32768 to 32767, and being Public they can be read or reset from
    ''' outside the form.
    ''' </summary>
    Public topskor1 As Short
    Public topskor2 As Short

    Private oynamadim As Boolean
    Private king As Boolean
    Private yeni As Boolean
    Private elacanoynadi As Boolean
    ''' <summary>
    ''' Also typed As Object, so calls through it are resolved late, like resim.
    ''' </summary>
    Private sole As Object


    Private kozuncinsi As Byte
    Private yukselt As Boolean
    Private mesajver As Boolean

    ''' <summary>
    ''' A Declare without an Ansi or Unicode modifier marshals strings as Ansi, matching the
    ''' A-suffixed entry point. The function returns an HRESULT that is 0 on success, and passing 0
    ''' for pCaller and lpfncb supplies no caller object and no progress callback.
    ''' </summary>
    Private Declare Function URLDownloadToFile Lib "urlmon" Alias "URLDownloadToFileA" (ByVal pCaller As Integer, ByVal szURL As String, ByVal szFileName As String, ByVal dwReserved As Integer, ByVal lpfncb As Integer) As Integer
    ''' <summary>
    ''' Returns True when Windows reports an Internet connection and writes connection-type flags
    ''' into lpdwFlags through the ByRef argument; dwReserved must be 0.
    ''' </summary>
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Integer, ByVal dwReserved As Integer) As Boolean
    ''' <summary>
    ''' uFlags selects play options such as asynchronous playback, and the call returns nonzero when
    ''' the sound is played.
    ''' </summary>
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer

#End Region

End Class
