Imports System.Threading
Imports System.Media
Imports AxShockwaveFlashObjects
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.PowerPacks


Partial Class Form1
    Inherits System.Windows.Forms.Form

    'değişken kısmı
    'oyuncu
    Public oyuncu(4) As el
    ''' <summary>
    ''' Cards are used at indices 2 to 53, which gives 52 cards in four 13-card suit blocks. The
    ''' play loops never touch indices 0 and 1, and cak discards by walking ranks 2 to 14 across the
    ''' blocks at offsets 0, 13, 26 and 39.
    ''' </summary>
    Public kagit(53) As kart
    'denenecek oyuncuresimleri
    Public oyuncuresimleri(4) As String
    'kartların kapalı halleri için
    Public kagitlar(53) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each card's second image, indexed like kagit. When cak plays a card it hides this image and
    ''' shows the kagitlar image at the seat's table position.
    ''' </summary>
    Public kagitlaryan(53) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Slots 1 to 13 supply positions when elkimeverildi shows seat 3's hand face up. Each of seat
    ''' 3's cards takes the next slot, and then all 13 slots are hidden.
    ''' </summary>
    Public kagitlarkapalidik(14) As System.Windows.Forms.PictureBox
    Public kagitlarkapaliyan(26) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These images are indexed by suit 1 to 4, and their visibility is the trump signal.
    ''' elkimeverildi waits until one of them is visible, then reads the highest-numbered visible
    ''' one as oyuncu(1).kozu.
    ''' </summary>
    Public kagitlarkoz(4) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' elikimaldi hides all four of these images once each trick has been credited.
    ''' </summary>
    Public kagitlaroyun(4) As System.Windows.Forms.PictureBox
    'koz için seçme işareti
    Public kozsec(4) As System.Windows.Forms.PictureBox
    'bütün oyuncuresimleri burada beklenecek
    Public tumoyuncuresimler(29) As System.Windows.Forms.PictureBox

    <DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are disposed only on an explicit Dispose. When Disposing is False, the
        ' managed components are left alone, and the base class still runs.
        If Disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public WithEvents moyeni As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mocizgi As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mocikis As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents moyun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents maoyun As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents makart As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mazemin As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mayarlar As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mynasil As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mycizgi As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mybattak As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents myardım As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' Command1 is shown together with the four _Image11 images when the human seat holds the
    ''' contract and must choose a trump.
    ''' </summary>
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Text1 is the bidding log. Each bid or pass is added above the earlier text, so the newest
    ''' line comes first, and skor clears it before scoring.
    ''' </summary>
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents _Image5_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image6_1 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image5_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This is an ActiveX wrapper. The COM control must be registered on the machine, or creating
    ''' it fails.
    ''' </summary>
    Public WithEvents Slider1 As Axmscomctl.AxSlider
    ''' <summary>
    ''' The four _Image11 images become visible only when elialan is 1, while the human's trump
    ''' choice is awaited.
    ''' </summary>
    Public WithEvents _Image11_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image11_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image11_2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image11_1 As System.Windows.Forms.PictureBox
    Public WithEvents ShockwaveFlash1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Public WithEvents Image10 As System.Windows.Forms.PictureBox
    Public WithEvents Image9 As System.Windows.Forms.PictureBox
    Public WithEvents Image8 As System.Windows.Forms.PictureBox
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _LabelN_2 labels hold the contract, and both partners show the same bid. skor reads
    ''' _Label1_2 or _Label2_2 with Val as the bid the bidding team must reach.
    ''' </summary>
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The _LabelN_1 labels show the team's trick total followed by the player's own count in
    ''' brackets. elikimaldi rewrites both partners' labels after every trick.
    ''' </summary>
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents _Image3_14 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_26 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_25 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_24 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_23 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_22 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_21 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_20 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_19 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_18 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_17 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_16 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_15 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_14 As System.Windows.Forms.PictureBox
    Public WithEvents _Image4_13 As System.Windows.Forms.PictureBox

End Class
