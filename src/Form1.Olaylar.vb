' Handles Form1's window, menu and card events for a four-player card game. Double-clicking a card
' checks it against the led suit and value (oacins, oadeger) and the trump state. A card that
' passes moves to the table and is counted in herkezatti, and the turn then passes on through
' siraylaoyna, or after four cards goes to elikimaldi and possibly elbaslat. Choosing a trump
' marks one of four kozsec boxes and enables Command1, and while Command1 is visible no card may
' be played. Closing the form writes the sliders, names, colour and player pictures from Form1 and
' Form4 into ayar.dat and then ends the program, while the menu items open Form4 on a chosen tab.
Option Compare Text
Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Any resize that leaves the window not minimized snaps it back to 1000 by 744, so the fixed
    ''' card coordinates used below always fall on the same layout.
    ''' </summary>
    Private Sub Form1_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        If WindowState <> FormWindowState.Minimized Then
            Me.Width = 1000
            Me.Height = 744
        End If

    End Sub
    ''' <summary>
    ''' The order matters: fill the ayar record from the controls, write it as record 1, close the
    ''' files, and only then End, which stops the program right after the save.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ayar.Initialize()
        ' File number 1 and record 1 hold the whole ayarlar record, with room for long names; the
        ' path follows the current directory, not the executable's folder.
        FileOpen(1, CurDir.ToString & "\ayar.dat", OpenMode.Random, RecordLength:=1024)
        ayar.hizlar(1) = Slider1.Value
        ayar.hizlar(2) = Me.AxSlider1.Value
        ' CheckState is stored as its numeric value: 0 unchecked, 1 checked, 2 indeterminate.
        ayar.hizlar(3) = Me.CheckBox2.CheckState
        ayar.ad1 = Form4.Text1.Text
        ayar.ad2 = Form4.Text2.Text
        ayar.ad3 = Form4.Text3.Text
        ayar.ad4 = Form4.Text4.Text
        ' The background colour is kept as an OLE colour integer, which ColorTranslator.FromOle
        ' turns back into a Color.
        ayar.zemin = ColorTranslator.ToOle(Form4.Command6.BackColor)
        ayar.desen = Form4.HScroll1.Value
        ' elsayisi takes the combo box's displayed text, not its selected index.
        ayar.elsayisi = Form4.ComboBox1.Text
        ayar.oyuncular(1) = oyuncuresimleri(1)
        ayar.oyuncular(2) = oyuncuresimleri(2)
        ayar.oyuncular(3) = oyuncuresimleri(3)
        ayar.oyuncular(4) = oyuncuresimleri(4)
        FilePut(1, ayar, 1)
        ' FileClose with no arguments closes every file opened with FileOpen, file number 1
        ' included.
        FileClose()
        End
    End Sub

    ''' <summary>
    ''' The sender's Name is split on underscores and its third piece picks the card, so a name like
    ''' _Image1_17 gives "", "Image1", "17" and selects entry 17 of both kagit and kagitlar.
    ''' </summary>
    Private Sub Image1_DblClick(ByVal sender As PictureBox, ByVal e As EventArgs)
        If Command1.Visible = True Then MsgBox("Lütfen önce kozunuzu seçiniz...") : Exit Sub
        ' From here on a run-time error does not stop the handler; execution continues with the
        ' following statement.
        On Error Resume Next
        Dim hangikart() As String = sender.Name.Split(New Char() {"_"})
        Dim sonrakiyaz As Object = 0
        Dim kartx As Single
        Dim karty As Single
        Dim i As Object
        Dim kacdegerli As Object
        Dim sonyazilacak As Object
        ' First branch: the user plays hand 1 when seat 1 is to move and elialan is not 3, and the
        ' clicked card must still have nerde = 1.
        If elialan <> 3 And sirakimde = 1 Then
            kartx = 356.666! : karty = 213.333!
            If kagit(hangikart(2)).nerde = 1 Then
                ' sonyazilacak picks the rule the clicked card must meet: 5 any card, 2 follow
                ' suit oacins, 1 follow it above oadeger, 3 play a trump, 4 play a trump above
                ' cakankozundegeri; kacdegerli records whether any led-suit card is held.
                kacdegerli = 0
                sonyazilacak = 5
                ' The mode comes from the last led-suit card met in index order 2 to 53: 1 if it
                ' beats oadeger, else 2. With oadeger 7, if that card is a 9, the mode is 1 and a
                ' 5 of the suit is refused because 5 < 7.
                For i = 2 To 53
                    If kagit(i).nerde = 1 And kagit(i).cins = oacins Then
                        oyuncu(1).cakar(oacins) = False
                        sonyazilacak = 2
                        kacdegerli = 1
                        If kagit(i).deger > oadeger Then sonyazilacak = 1 : kacdegerli = 1
                    End If
                Next i
                ' When elikazanan is 1 the trump rules are skipped, so a hand with no led-suit
                ' card stays in mode 5.
                If elikazanan <> 1 Then
                    If kacdegerli = 0 Then
                        oyuncu(1).cakar(oacins) = False
                        For i = 2 To 53
                            ' With no led-suit card, holding a trump sets cakar for oacins to True
                            ' and sonyazilacak to 3, or 4 for a trump above cakankozundegeri.
                            If kagit(i).koz And kagit(i).nerde = 1 Then sonyazilacak = 3 : oyuncu(1).cakar(oacins) = True : If kagit(i).deger > cakankozundegeri Then sonyazilacak = 4
                        Next i
                    End If
                End If
                ' Cases 1 to 4 reject a wrong card only while oadeger is nonzero; with oadeger 0
                ' any card passes their checks.
                Select Case sonyazilacak
                    ' A card that passes in mode 1 replaces oadeger and oacins, becomes
                    ' ortayaatilankagit, and sets geciciel to 1.
                    Case 1
                        If (kagit(hangikart(2)).deger < oadeger Or kagit(hangikart(2)).cins <> oacins) And (oadeger <> 0) Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                        If sirakimde = 1 Then
                            If kagit(hangikart(2)).nerde = 1 Then
                                geciciel = 1
                                oadeger = kagit(hangikart(2)).deger
                                oacins = kagit(hangikart(2)).cins
                                kagitlar(hangikart(2)).BringToFront()
                                ' Left and Top are integers, so 356.666 and 213.333 land at 357
                                ' and 213.
                                kagitlar(hangikart(2)).Left = kartx
                                kagitlar(hangikart(2)).Top = karty
                                kagit(hangikart(2)).ciktimi = True
                                ortayaatilankagit = hangikart(2)
                                ' nerde 5 takes the card out of hand 1, so later scans no longer
                                ' count it, and herkezatti grows by one per card on the table.
                                kagit(hangikart(2)).nerde = 5
                                herkezatti = herkezatti + 1
                            End If
                        End If
                    ' Mode 2 accepts any led-suit card and leaves oadeger, oacins and geciciel
                    ' unchanged.
                    Case 2
                        ' cins
                        If kagit(hangikart(2)).cins <> oacins And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                        If sirakimde = 1 Then
                            If kagit(hangikart(2)).nerde = 1 Then
                                kagitlar(hangikart(2)).BringToFront()
                                kagitlar(hangikart(2)).Left = kartx
                                kagitlar(hangikart(2)).Top = karty
                                kagit(hangikart(2)).ciktimi = True
                                kagit(hangikart(2)).nerde = 5
                                herkezatti = herkezatti + 1
                            End If
                        End If
                    ' Mode 3 accepts any trump and leaves the lead values unchanged.
                    Case 3
                        If Not kagit(hangikart(2)).koz And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                        If sirakimde = 1 Then
                            If kagit(hangikart(2)).nerde = 1 Then
                                kagitlar(hangikart(2)).BringToFront()
                                kagitlar(hangikart(2)).Left = kartx
                                kagitlar(hangikart(2)).Top = karty
                                kagit(hangikart(2)).ciktimi = True
                                kagit(hangikart(2)).nerde = 5
                                herkezatti = herkezatti + 1
                            End If
                        End If
                    ' Mode 4 refuses only a trump below cakankozundegeri, so an equal one passes
                    ' and becomes the new cakankozundegeri.
                    Case 4
                        If (Not kagit(hangikart(2)).koz Or kagit(hangikart(2)).deger < cakankozundegeri) And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub

                        If sirakimde = 1 Then
                            If kagit(hangikart(2)).nerde = 1 Then
                                geciciel = 1
                                cakankozundegeri = kagit(hangikart(2)).deger
                                kagitlar(hangikart(2)).BringToFront()
                                kagitlar(hangikart(2)).Left = kartx
                                kagitlar(hangikart(2)).Top = karty
                                kagit(hangikart(2)).ciktimi = True
                                kagit(hangikart(2)).nerde = 5
                                herkezatti = herkezatti + 1
                                ' With oadeger at 15, the led-suit scan afterwards gives mode 1
                                ' only for a card worth more than 15.
                                oadeger = 15
                            End If
                        End If
                    ' Mode 5 has no check. The card sets the lead suit and value only when
                    ' elikazanan is 1, and then only the kagitlaroyun picture for oacins stays
                    ' visible.
                    Case 5
                        If sirakimde = 1 And kagit(hangikart(2)).nerde = 1 Then
                            If elikazanan = 1 Then
                                geciciel = 1
                                oadeger = kagit(hangikart(2)).deger
                                oacins = kagit(hangikart(2)).cins
                                ortayaatilankagit = hangikart(2)
                            End If
                            kagitlar(hangikart(2)).BringToFront()
                            kagitlar(hangikart(2)).Left = kartx
                            kagitlar(hangikart(2)).Top = karty
                            kagit(hangikart(2)).ciktimi = True
                            kagit(hangikart(2)).nerde = 5
                            herkezatti = herkezatti + 1
                        End If

                        ' kagitlaroyun is indexed by suit from 1 to 4, so oacins must lie in that
                        ' range here.
                        For i = 1 To 4
                            kagitlaroyun(i).Visible = False
                        Next i
                        kagitlaroyun(oacins).Visible = True
                End Select
                ' The hand is redrawn, and the program waits Slider1.Value before the next seat
                ' acts.
                Call kartsirala()
                Call Delay(Slider1.Value)
                ' With fewer than four cards down, the turn passes to the next seat. The fourth
                ' card goes to elikimaldi, and when kacoldu equals 13, elkimde steps 1, 2, 3, 4
                ' and back to 1 before elbaslat runs.
                If herkezatti <> 4 Then
                    sirakimde = sirakimde + 1
                    siraylaoyna()
                Else
                    elikimaldi()
                    If kacoldu = 13 Then
                        If elkimde = 4 Then
                            elkimde = 1
                        Else
                            elkimde = elkimde + 1
                        End If
                        elbaslat()
                    End If
                    siraylaoyna()
                End If
                ' Returning here keeps a hand-1 click from also running the hand-3 branch below.
                Exit Sub
            End If
        End If
        sonrakiyaz = 0
        ' Second branch: when elialan is 1 and seat 3 is to move, the user also plays hand 3's
        ' cards (nerde = 3), which land 50 pixels higher, at 357 by 163.
        If elialan = 1 And sirakimde = 3 Then
            kartx = 356.666! : karty = 163.333!
            ' The same rule scan as for hand 1, but no cakar flag is changed.
            kacdegerli = 0
            sonyazilacak = 5
            For i = 2 To 53
                If kagit(i).nerde = 3 And kagit(i).cins = oacins Then
                    sonyazilacak = 2
                    kacdegerli = 1
                    If kagit(i).deger > oadeger Then sonyazilacak = 1 : kacdegerli = 1
                End If
            Next i
            ' Here the trump rules are skipped when elikazanan is 3.
            If elikazanan <> 3 Then
                If kacdegerli = 0 Then
                    For i = 2 To 53
                        If kagit(i).koz And kagit(i).nerde = 3 Then sonyazilacak = 3 : If kagit(i).deger > cakankozundegeri Then sonyazilacak = 4
                    Next i
                End If
            End If
            Select Case sonyazilacak
                Case 1
                    If (kagit(hangikart(2)).deger < oadeger Or kagit(hangikart(2)).cins <> oacins) And (oadeger <> 0) Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                    If sirakimde = 3 Then
                        If kagit(hangikart(2)).nerde = 3 Then
                            geciciel = 3
                            oadeger = kagit(hangikart(2)).deger
                            oacins = kagit(hangikart(2)).cins
                            kagitlar(hangikart(2)).BringToFront()
                            kagitlar(hangikart(2)).Top = karty
                            kagitlar(hangikart(2)).Left = kartx
                            kagit(hangikart(2)).ciktimi = True
                            ortayaatilankagit = hangikart(2)
                            kagit(hangikart(2)).nerde = 5
                            herkezatti = herkezatti + 1
                            sonrakiyaz = 5
                        End If
                    End If
                Case 2
                    ' cins
                    If kagit(hangikart(2)).cins <> oacins And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                    If sirakimde = 3 Then
                        If kagit(hangikart(2)).nerde = 3 Then
                            kagitlar(hangikart(2)).BringToFront()
                            kagitlar(hangikart(2)).Top = karty
                            kagitlar(hangikart(2)).Left = kartx
                            kagit(hangikart(2)).ciktimi = True
                            kagit(hangikart(2)).nerde = 5
                            herkezatti = herkezatti + 1
                            sonrakiyaz = 5
                        End If
                    End If
                Case 3
                    If Not kagit(hangikart(2)).koz And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub
                    If sirakimde = 3 Then
                        If kagit(hangikart(2)).nerde = 3 Then
                            kagitlar(hangikart(2)).BringToFront()
                            kagitlar(hangikart(2)).Top = karty
                            kagitlar(hangikart(2)).Left = kartx
                            kagit(hangikart(2)).ciktimi = True
                            kagit(hangikart(2)).nerde = 5
                            herkezatti = herkezatti + 1
                            sonrakiyaz = 5
                        End If
                    End If
                Case 4
                    If (Not kagit(hangikart(2)).koz Or kagit(hangikart(2)).deger < cakankozundegeri) And oadeger <> 0 Then VB.MsgBox("Lütfen doğru kağıt atınız!!!", MsgBoxStyle.Critical, "BaTTaK 2011") : Exit Sub

                    If sirakimde = 3 Then
                        If kagit(hangikart(2)).nerde = 3 Then
                            geciciel = 3
                            cakankozundegeri = kagit(hangikart(2)).deger
                            kagitlar(hangikart(2)).BringToFront()
                            kagitlar(hangikart(2)).Top = karty
                            kagitlar(hangikart(2)).Left = kartx
                            kagit(hangikart(2)).ciktimi = True
                            kagit(hangikart(2)).nerde = 5
                            herkezatti = herkezatti + 1
                            ' The same 15 marker as in hand 1 follows a winning trump.
                            oadeger = 15
                            sonrakiyaz = 5
                        End If
                    End If
                ' Mode 5 mirrors hand 1, with elikazanan 3 deciding whether the card sets the
                ' lead.
                Case 5
                    If sirakimde = 3 And kagit(hangikart(2)).nerde = 3 Then
                        If elikazanan = 3 Then
                            geciciel = 3
                            oadeger = kagit(hangikart(2)).deger
                            oacins = kagit(hangikart(2)).cins
                            ortayaatilankagit = hangikart(2)
                        End If
                        kagitlar(hangikart(2)).BringToFront()
                        kagitlar(hangikart(2)).Top = karty
                        kagitlar(hangikart(2)).Left = kartx
                        kagit(hangikart(2)).ciktimi = True
                        kagit(hangikart(2)).nerde = 5
                        herkezatti = herkezatti + 1
                        sonrakiyaz = 5
                    End If
                    For i = 1 To 4
                        kagitlaroyun(i).Visible = False
                    Next i
                    kagitlaroyun(oacins).Visible = True
            End Select
            Call kartsirala()
            Call Delay(Slider1.Value)
            ' This branch has no outer nerde check, so sonrakiyaz reaches 5 only when a card
            ' actually leaves hand 3. A click on any other card ends without moving the turn on.
            If sonrakiyaz = 5 Then
                If herkezatti <> 4 Then
                    sirakimde = sirakimde + 1
                    siraylaoyna()
                Else
                    elikimaldi()
                    If kacoldu = 13 Then
                        If elkimde = 4 Then
                            elkimde = 1
                        Else
                            elkimde = elkimde + 1
                        End If
                        elbaslat()
                    End If
                    siraylaoyna()
                End If
            End If
        End If


    End Sub
    ''' <summary>
    ''' Opens Form8 with resim 1; Image8, Image9 and Image7 do the same with 2, 3 and 4. Show
    ''' returns at once, so resim is assigned after Form8 is already on screen.
    ''' </summary>
    Private Sub Image10_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image10.DoubleClick
        Form8.Show()
        resim = 1
    End Sub
    ''' <summary>
    ''' Clears the border of all four kozsec boxes, gives the one picked by the third piece of the
    ''' sender's name a sunken border, and enables Command1 so the choice can be confirmed.
    ''' </summary>
    Private Sub koztikla(ByVal sender As PictureBox, ByVal e As System.EventArgs)
        Dim index As Object = sender.Name.Split(New Char() {"_"})
        Dim i As Object
        For i = 1 To 4
            kozsec(i).BorderStyle = BorderStyle.None
        Next i
        kozsec(index(2)).BorderStyle = BorderStyle.Fixed3D
        Command1.Enabled = True
    End Sub
    Private Sub Image7_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image7.DoubleClick
        Form8.Show()
        resim = 4
    End Sub
    Private Sub Image8_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image8.DoubleClick
        Form8.Show()
        resim = 2
    End Sub
    Private Sub Image9_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Image9.DoubleClick
        Form8.Show()
        resim = 3
    End Sub
    ''' <summary>
    ''' The three settings menu items share Form4 and differ only in the SSTab1 page: makart 1,
    ''' maoyun 0, mazemin 2.
    ''' </summary>
    Sub makart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles makart.Click
        Form4.Show()
        Form4.SSTab1.SelectedIndex = 1
    End Sub
    Sub maoyun_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles maoyun.Click
        Form4.Show()
        Form4.SSTab1.SelectedIndex = 0
    End Sub
    Sub mazemin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mazemin.Click
        Form4.Show()
        Form4.SSTab1.SelectedIndex = 2
    End Sub
    ''' <summary>
    ''' End stops the whole program at once from the menu.
    ''' </summary>
    Sub mocikis_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mocikis.Click
        End
    End Sub
    ''' <summary>
    ''' Builds each score pair from the first character of two labels, so _Label1_0 "12" and
    ''' _Label3_0 "8" show "1-8". Text(0) reads Chars(0), so an empty label text raises an
    ''' exception.
    ''' </summary>
    Sub moskor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        Label11.Text = _Label1_0.Text(0) & "-" & _Label3_0.Text(0)
        Label12.Text = _Label2_0.Text(0) & "-" & _Label4_0.Text(0)
        Label13.Text = topskor1
        Label14.Text = topskor2
    End Sub

End Class
