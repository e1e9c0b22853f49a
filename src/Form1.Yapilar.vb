' Declares the card, player and settings structures for this form and handles its menu, slider,
' timer and image events. The new-game handler is the main path: it checks and clears the yeni
' flag, zeroes the round counters, scores, lists and card images, then calls dagit, elkimeverildi,
' göster and siraylaoyna in that order. The other handlers open a form or the help file, copy the
' slider value to Form4, stop one-shot timers, or open web pages in the default browser.
' DownloadFile reports whether URLDownloadToFile succeeded.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System.Windows.Forms

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The cakar array starts as Nothing, so Initialize must run before it is indexed; ReDim
    ''' cakar(4) gives five elements, indices 0 to 4.
    ''' </summary>
    Public Structure el
        Public kacalır, kozu, kacaldi As Byte
        Public ismi As String
        Public cakabilir As Boolean
        Public cakar() As Boolean
        Public Sub Initialize()
            ReDim cakar(4)
        End Sub
    End Structure

    ''' <summary>
    ''' Initialize gives hizlar and oyuncular five elements each (indices 0 to 4); until it is
    ''' called both arrays are Nothing.
    ''' </summary>
    Private Structure ayarlar
        Public hizlar() As Short
        Public ad1, ad2, ad3, ad4 As String
        Public desen As Byte
        Public zemin As String
        Public oyuncular() As Byte, elsayisi As String
        Public Sub Initialize()
            ReDim hizlar(4)
            ReDim oyuncular(4)
        End Sub
    End Structure

    Public Structure kart
        Public deger, cins As Byte
        Public koz, ciktimi As Boolean
        Public nerde As Byte
        Public verildi As Boolean
    End Structure

    Private Structure oyna
        Public [as], papaz, kiz, bacak, ikili As Byte
    End Structure



    ''' <summary>
    ''' The handler only continues while yeni is True, and it sets yeni to False at once, so a
    ''' second click during play shows the warning until other code sets yeni back to True.
    ''' </summary>
    Public Sub moyeni_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles moyeni.Click
        Dim i As Object

        If Not yeni = True Then
            MsgBox("Lütfen sıra size gelmeden oyuna müdahale etmeyiniz", MsgBoxStyle.Critical, "BaTTaK 2011")
            Exit Sub
        End If
        yeni = False
        elkimde = 1
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        Text1.Text = ""
        Label13.Text = "0"
        Label14.Text = "0"
        kacoldu = 0 : kacinciel = 0
        oacins = 0
        ' The loop covers indices 1 to 4, so any element 0 of kagitlarkoz and kagitlaroyun keeps
        ' its current visibility.
        For i = 1 To 4
            kagitlarkoz(i).Visible = False
            kagitlaroyun(i).Visible = False
        Next

        topskor1 = 0 : topskor2 = 0

        ListBox2.Items.Clear()
        ListBox3.Items.Clear()

        ' These four calls run only after every counter, score and list above has been reset, and
        ' they must stay in this order.
        dagit()
        elkimeverildi()
        göster()
        siraylaoyna()

    End Sub

    Public Sub mybattak_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mybattak.Click
        Form6.Show()
    End Sub

    Public Sub mynasil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mynasil.Click
        Help.ShowHelp(Me, Me.HelpProvider1.HelpNamespace)
    End Sub

    Private Sub Slider1_ClickEvent(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Slider1.ClickEvent
        System.Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' DoEvents lets pending window messages run first; then the value is copied so Form4's slider
    ''' matches this one.
    ''' </summary>
    Private Sub Slider1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Slider1.Scroll
        System.Windows.Forms.Application.DoEvents()
        Form4.Slider1.Value = Slider1.Value
    End Sub

    Private Sub Text1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.TextChanged
        If Len(Text1.Text) > 3 Then
        End If
    End Sub

    ''' <summary>
    ''' The function result starts as False and becomes True only when URLDownloadToFile returns 0,
    ''' so any nonzero code counts as failure.
    ''' </summary>
    Public Function DownloadFile(ByRef url As String, ByRef LocalFileName As String) _
    As Boolean

        Dim lngRetVal As Integer

        lngRetVal = URLDownloadToFile(0, url, LocalFileName, 0, 0)

        If lngRetVal = 0 Then DownloadFile = True

    End Function

    ''' <summary>
    ''' The timer turns itself off on its first tick, so it fires at most once each time it is
    ''' enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
    End Sub

    Private Sub _Image3_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Image3_14.Click

    End Sub

    Private Sub _Image3_14_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Image3_14.DoubleClick

    End Sub

    ''' <summary>
    ''' Like Timer1, it fires once and then turns itself off.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
    End Sub

    Private Sub _Label2_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Label2_0.Click

    End Sub

    ''' <summary>
    ''' Start passes the web address to the shell with the Open verb, which hands it to the default
    ''' browser; this needs UseShellExecute to be true, which is the .NET Framework default.
    ''' </summary>
    Private Sub reklamresmi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles reklamresmi.Click
        Dim myProcess As New Process
        With myProcess.StartInfo
            .FileName = "http://www.cardgame.example"
            .Verb = "Open"
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        myProcess.Start()
    End Sub

    Private Sub Image8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image8.Click

    End Sub

    Private Sub Image9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Image9.Click

    End Sub

    Private Sub Form1_QueryAccessibilityHelp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.QueryAccessibilityHelpEventArgs) Handles Me.QueryAccessibilityHelp

    End Sub

    ''' <summary>
    ''' Opens this address through the shell in the same way as reklamresmi_Click.
    ''' </summary>
    Private Sub resimbagis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resimbagis.Click
        Dim myProcess As New Process
        With myProcess.StartInfo
            .FileName = "https://www.paypal.com/cgi-bin/webscr?cmd=_s-xclick&hosted_button_id=YOUR_BUTTON_ID"
            .Verb = "Open"
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        myProcess.Start()

    End Sub

    ''' <summary>
    ''' Opens the page through the shell in the default browser, the same way as the handlers above.
    ''' </summary>
    Private Sub resimface_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resimface.Click
        Dim myProcess As New Process
        With myProcess.StartInfo
            .FileName = "http://www.facebook.com/pages/Example-Card-Game/100000000000000"
            .Verb = "Open"
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        myProcess.Start()
    End Sub

    ''' <summary>
    ''' Opens the same address as reklamresmi_Click in the same way.
    ''' </summary>
    Private Sub resimlink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resimlink.Click
        Dim myProcess As New Process
        With myProcess.StartInfo
            .FileName = "http://www.cardgame.example"
            .Verb = "Open"
            .WindowStyle = ProcessWindowStyle.Normal
        End With
        myProcess.Start()
    End Sub

End Class
