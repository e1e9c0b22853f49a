Imports System.Linq
Imports BaTTaK

''' <summary>
''' These game-flow tests start a game through moyeni with Masa's timer answering the dialogs. They
''' play the human's cards with Sira and KartAt and read Form1's private fields through Alan.
''' </summary>
Public Class OyunTests
    ' Yeni Oyun: 13'er kart, ihale, koz; sıra ihaleyi alan insana gelince döner.
    Private Shared Function YeniOyun(Optional ByVal cevap As Func(Of String, String) = Nothing) As Form1
        Dim f = Tablo()
        Mesajlar.Clear()
        ' A custom answerer applies only while dealing and bidding, and is reset before the
        ' checks. With OlaganCevap the human bids 13, so elialan must be 1.
        Masa.Cevap = If(cevap, AddressOf OlaganCevap)
        Masa.Adim = AddressOf KozSec
        f.moyeni.PerformClick()
        Masa.Cevap = AddressOf OlaganCevap
        Assert.Equal(1, CInt(Alan(f, "elialan")))
        Return f
    End Function

    <Fact>
    Public Sub YeniOyunHerkeseOnucKartDagitir()
        Run(Sub()
                Dim f = Tablo()
                Dim ilk = True
                Dim f2 = YeniOyun(Function(soru)
                                      'ihale sürerken Yeni Oyun yalnızca uyarır
                                      If ilk Then ilk = False : f.BeginInvoke(Sub() f.moyeni.PerformClick())
                                      Return OlaganCevap(soru)
                                  End Function)
                Assert.Contains("Lütfen sıra size gelmeden oyuna müdahale etmeyiniz", Mesajlar)
                For kim = 1 To 4
                    ' Every seat still holds 13 cards after the interrupted start.
                    Assert.Equal(13, Eldeki(f, kim))
                Next
                Dim x = Enumerable.Range(2, 52).Where(Function(i) f.kagit(i).nerde = 1).Select(Function(i) f.kagitlar(i).Left).ToArray()
                ' Seat 1's cards are laid out in index order from x=187 in 30-pixel steps: 187,
                ' 217 and so on up to 547 for the thirteenth.
                Assert.Equal(Enumerable.Range(1, 13).Select(Function(k) 187 + (k - 1) * 30).ToArray(), x)
                Assert.Equal(13, f.kagitlarkapaliyan.Skip(1).Take(13).Count(Function(p) p.Visible))
                Assert.Contains("Zeki 13 alırım dedi", f.Text1.Text)
            End Sub)
    End Sub

    ' Masa tasarımdaki boyutlarıyla çizilir: insanın eli ihale yazısının altında, sağ panel pencerede.
    <Fact>
    Public Sub ElIhaleYazisininAltindaSagPanelPencereninIcinde()
        Run(Sub()
                Dim f = YeniOyun()
                ' Text1's bounds are relative to Frame1. They are converted to screen and back to
                ' form coordinates before being compared with the cards' Top.
                Dim ihale = f.RectangleToClient(f.Frame1.RectangleToScreen(f.Text1.Bounds))
                Assert.All(Enumerable.Range(2, 52).Where(Function(i) f.kagit(i).nerde = 1),
                           Sub(i) Assert.True(f.kagitlar(i).Top >= ihale.Bottom, f.kagitlar(i).Top & " < " & ihale.Bottom))
                Assert.All(New Control() {f.TabControl1, f.GroupBox1, f.GroupBox2},
                           Sub(c) Assert.True(f.ClientRectangle.Contains(c.Bounds), c.Name & " " & c.Bounds.ToString()))
            End Sub)
    End Sub

    <Fact>
    Public Sub OnucdenFazlasiReddedilirVeTekrarSorulur()
        Run(Sub()
                Dim sorular = 0
                Dim f = YeniOyun(Function(soru)
                                     If Not soru.Contains("el sayısını") Then Return OlaganCevap(soru)
                                     sorular += 1
                                     ' The first bid answer, 14, is refused with a warning; the
                                     ' second, 13, is accepted. sorular counts the bid prompts,
                                     ' which must come to exactly 2.
                                     Return If(sorular = 1, "14", "13")
                                 End Function)
                Assert.Equal(2, sorular)
                Assert.Contains("13'den fazla el alamazsınız...Lütfen tekrar deneyin", Mesajlar)
                Assert.Equal(13, CInt(f.oyuncu(1).kacalır))
                Assert.Equal("13", f._Label1_2.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub KozResmiVeTamamIleSecilir()
        Run(Sub()
                ' Koz is set to 3 only for this game and back to 2 right after, for the tests that
                ' follow.
                Masa.Koz = 3
                Dim f = YeniOyun()
                Masa.Koz = 2
                ' Only the third trump picture may remain visible. Every card's koz flag must
                ' equal cins = 3, and the picker pictures and Command1 must be hidden, with
                ' Command1 also disabled.
                Assert.Equal({False, False, True, False}, f.kagitlarkoz.Skip(1).Select(Function(p) p.Visible).ToArray())
                Assert.Equal(3, CInt(Alan(f, "kozuncinsi")))
                Assert.All(Enumerable.Range(2, 52), Sub(i) Assert.Equal(f.kagit(i).cins = 3, f.kagit(i).koz))
                Assert.All(f.kozsec.Skip(1), Sub(p) Assert.False(p.Visible))
                Assert.False(f.Command1.Visible)
                Assert.False(f.Command1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub KozSecilmedenKartAtilamaz()
        Run(Sub()
                Dim f = Tablo()
                Dim denenen = 0
                ' On the first tick with the trump picker up, a double-click on seat 1's
                ' lowest-index card is posted. Once the "choose trump first" warning is recorded,
                ' KozSec completes the choice so the game can go on.
                Masa.Adim = Sub()
                                If f.Command1.Visible And denenen = 0 Then
                                    denenen = Enumerable.Range(2, 52).First(Function(i) f.kagit(i).nerde = 1)
                                    f.BeginInvoke(Sub() CiftTikla(f.kagitlar(denenen)))
                                ElseIf Mesajlar.Count > 0 AndAlso Mesajlar.Last() = "Lütfen önce kozunuzu seçiniz..." Then
                                    KozSec()
                                End If
                            End Sub
                Mesajlar.Clear()
                f.moyeni.PerformClick()
                Assert.NotEqual(0, denenen)
                Assert.Contains("Lütfen önce kozunuzu seçiniz...", Mesajlar)
                ' The refused card stays in seat 1.
                Assert.Equal(1, CInt(f.kagit(denenen).nerde))
            End Sub)
    End Sub

    <Fact>
    Public Sub CiftTiklananKartOynanirYanlisiReddedilir()
        Run(Sub()
                Dim f = YeniOyun()
                ' The human's first acceptable card must be played without any warning.
                Dim ilk = KartAt(f, 1)
                Assert.NotEqual(0, ilk)
                Assert.True(f.kagit(ilk).ciktimi)
                Assert.DoesNotContain("Lütfen doğru kağıt atınız!!!", Mesajlar)
                'yerdeki rengi tutarken başka renk atılamaz
                Do
                    Dim kim = Sira(f)
                    Dim renk As Integer = Alan(f, "oacins")
                    ' FirstOrDefault gives 0 when seat kim holds no off-suit card, which is safe
                    ' because card indexes start at 2.
                    Dim yanlis = Enumerable.Range(2, 52).FirstOrDefault(Function(i) f.kagit(i).nerde = kim And f.kagit(i).cins <> renk)
                    ' The check needs a card already on the trick (oadeger not 0) and a seat
                    ' holding both the led suit and another suit. Only then must the off-suit card
                    ' be refused and stay in hand.
                    If CInt(Alan(f, "oadeger")) <> 0 And yanlis <> 0 And Enumerable.Range(2, 52).Any(Function(i) f.kagit(i).nerde = kim And f.kagit(i).cins = renk) Then
                        CiftTikla(f.kagitlar(yanlis))
                        Assert.Equal(kim, CInt(f.kagit(yanlis).nerde))
                        Assert.Contains("Lütfen doğru kağıt atınız!!!", Mesajlar)
                        Exit Do
                    End If
                    Assert.NotEqual(0, KartAt(f, kim))
                Loop
            End Sub)
    End Sub

    <Fact>
    Public Sub BilgisayarElBitirirKazananYeniEleBaslar()
        Run(Sub()
                Dim f = YeniOyun()
                ' Every card's owner is recorded before play, indexed 0 to 53, so each
                ' later-played card can be traced to its seat.
                Dim once = Enumerable.Range(0, 54).Select(Function(i) CInt(f.kagit(i).nerde)).ToArray()
                KartAt(f, 1)
                ' Seat 2 plays on its own and the turn passes to seat 3, which the human plays
                ' because seat 1 holds the bid. Seat 2's played card must be visible.
                Assert.Equal(3, Sira(f))
                Assert.True(f.kagitlar(Enumerable.Range(2, 52).Single(Function(i) once(i) = 2 And f.kagit(i).ciktimi)).Visible)
                KartAt(f, 3)
                ' Seat 3's card, followed by seat 4's own play, completes the first trick.
                Assert.Equal(1, CInt(Alan(f, "kacoldu")))
                'ilk elin dört kartı gizlendi, her koltuktan bir kart
                Dim el = Enumerable.Range(2, 52).Where(Function(i) f.kagit(i).ciktimi And Not f.kagitlar(i).Visible).ToDictionary(Function(i) once(i))
                Assert.Equal({1, 2, 3, 4}, el.Keys.OrderBy(Function(k) k).ToArray())
                Dim koz As Integer = Alan(f, "kozuncinsi")
                Dim kazanan = 1
                For kim = 2 To 4
                    Dim k = f.kagit(el(kim)), b = f.kagit(el(kazanan))
                    ' Starting from seat 1's card, a seat takes the lead with a trump over a
                    ' non-trump or a higher trump, or with a higher card of the current best's
                    ' suit. For example, if seat 1 led value 10 of suit 1, seat 3 played value 12
                    ' of suit 1 and seat 4 any trump, seat 4 wins.
                    If k.cins = koz And (b.cins <> koz Or k.deger > b.deger) Or k.cins = b.cins And k.deger > b.deger Then kazanan = kim
                Next
                Assert.Equal(kazanan, CInt(Alan(f, "elikazanan")))
                Assert.Equal(1, CInt(f.oyuncu(kazanan).kacaldi))
                'eller yeniden dizildi: kalan kart kadar kapalı kart
                Dim kalan2 = Eldeki(f, 2), kalan4 = Eldeki(f, 4)
                ' Seat 2's visible backs (indexes 1 to 13) and seat 4's (14 to 26) must equal the
                ' cards they have left, and all of seat 3's cards must be face up.
                Assert.Equal(kalan2, f.kagitlarkapaliyan.Skip(1).Take(13).Count(Function(p) p.Visible))
                Assert.Equal(kalan4, f.kagitlarkapaliyan.Skip(14).Count(Function(p) p.Visible))
                Assert.True(Enumerable.Range(2, 52).Where(Function(i) f.kagit(i).nerde = 3).All(Function(i) f.kagitlar(i).Visible))
            End Sub)
    End Sub

    ' Bir eli sonuna kadar oynar; sonraki elin ihalesinden sonra döner.
    Private Shared Sub EliBitir(ByVal f As Form1)
        Do
            Dim kim = Sira(f)
            ' kacoldu is also 0 while the first trick is incomplete, so the loop also requires
            ' that no card is marked played.
            Assert.NotEqual(0, KartAt(f, kim))
        Loop Until CInt(Alan(f, "kacoldu")) = 0 And Enumerable.Range(2, 52).All(Function(i) Not f.kagit(i).ciktimi)
    End Sub

    <Fact>
    Public Sub OnucElSonundaPuanYazilir()
        Run(Sub()
                Tablo()
                ' Three hands are chosen so the game does not end after this one; Finally sets it
                ' back to 1.
                Ayarlar().ComboBox1.Text = "3"
                Try
                    Dim f = YeniOyun()
                    Dim ayrinti = {f.ListBox4, f.ListBox5, f.ListBox6, f.ListBox7}
                    ' Each detail list's first item is recorded before the hand, along with
                    ' ListBox4's third item, for comparison afterwards.
                    Dim once = ayrinti.Select(Function(l) Val(l.Items(0))).ToArray()
                    Dim batik = Val(f.ListBox4.Items(2))
                    EliBitir(f)
                    Assert.Equal(2, CInt(Alan(f, "kacinciel")))
                    'Ayrıntılar: herkesin aldığı el (1, 3, 2, 4)
                    Dim alinan = ayrinti.Select(Function(l, k) Val(l.Items(0)) - once(k)).ToArray()
                    Assert.Equal(13, alinan.Sum())
                    ' By the order above, the first two lists are seats 1 and 3, so bizim is the
                    ' tricks of the team that bid 13. Fewer than 13 means the bid failed.
                    Dim bizim = alinan(0) + alinan(1), onlar = alinan(2) + alinan(3)
                    If bizim < 13 Then
                        'ihale batar: 1. oyuncunun batığı ve takımın puanı -13
                        Assert.Equal("-13", f.ListBox2.Items(0))
                        ' Only the failed case is checked. The other team scores its own tricks
                        ' (for example 4 tricks shows "4"), Label14 must be red, and 13 is taken
                        ' off ListBox4's third item.
                        Assert.Equal(CStr(onlar), f.ListBox3.Items(0))
                        Assert.Equal("-13", f.Label13.Text)
                        Assert.Equal(CStr(onlar), f.Label14.Text)
                        Assert.Equal(Color.Red.ToArgb(), f.Label14.ForeColor.ToArgb())
                        Assert.Equal(batik - 13, Val(f.ListBox4.Items(2)))
                    End If
                Finally
                    Ayarlar().ComboBox1.Text = "1"
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SecilenElSayisindanSonraOyunBiterDevamSorulur()
        Run(Sub()
                Dim f = YeniOyun()
                Mesajlar.Clear()
                EliBitir(f)
                ' With the default single hand, finishing it asks whether to continue. OlaganCevap
                ' answers Yes, so a new game starts with the hand number at 1, the score at 0 and
                ' the history empty.
                Assert.Contains("Oyun bitti devam etmek istiyor musunuz?", Mesajlar)
                Assert.Equal(1, CInt(Alan(f, "kacinciel")))
                Assert.Equal("0", f.Label13.Text)
                Assert.Empty(f.ListBox2.Items)
            End Sub)
        'devam edilmezse program biter
        Dim cikti = AyriSurec("son")
        ' Cocuk's "son" branch answers No in a child process. Its output must contain "el 12",
        ' from the 12 tricks done before the last, and end with exit code 0.
        Assert.Contains("el 12", cikti)
        Assert.EndsWith("cikis=0", cikti)
    End Sub
End Class
