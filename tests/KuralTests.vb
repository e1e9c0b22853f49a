Imports System.Linq
Imports BaTTaK

Public Class KuralTests
    ' 2. oyuncu oacins rengini açtı, 3 ve 4 attı; sıra 1. oyuncuda, elinde yalnızca el kartları var.
    Private Shared Sub Durum(ByVal f As Form1, ByVal oacins As Integer, ByVal oadeger As Integer, ByVal cakan As Integer, ByVal el As Integer())
        ' Cards listed in el go to seat 1 unplayed. Any other card still in seat 1 is moved to
        ' place 5 and marked played, so seat 1 ends up holding exactly el.
        For i = 2 To 53
            If el.Contains(i) Then
                f.kagit(i).nerde = 1
                f.kagit(i).ciktimi = False
            ElseIf f.kagit(i).nerde = 1 Then
                f.kagit(i).nerde = 5
                f.kagit(i).ciktimi = True
            End If
        Next
        Ata(f, "oacins", oacins) : Ata(f, "oadeger", oadeger) : Ata(f, "cakankozundegeri", cakan)
        ' Sets the turn to seat 1, with three cards already on the trick; seat 2 holds the lead
        ' (elikazanan and geciciel are 2).
        Ata(f, "elikazanan", 2) : Ata(f, "geciciel", 2) : Ata(f, "sirakimde", 1) : Ata(f, "herkezatti", 3)
    End Sub

    Private Shared Sub Reddedilir(ByVal f As Form1, ByVal kart As Integer)
        ' A refusal must produce exactly one message, the warning, and leave the card in seat 1.
        Mesajlar.Clear()
        CiftTikla(f.kagitlar(kart))
        Assert.Equal({"Lütfen doğru kağıt atınız!!!"}, Mesajlar)
        Assert.Equal(1, CInt(f.kagit(kart).nerde))
    End Sub

    <Fact>
    Public Sub RenkIzlenirBuyukAtilirYoksaKozlaCakilir()
        Run(Sub()
                ' Koz is set before the game starts, so KozSec picks suit 2 as trump during
                ' moyeni.
                Masa.Koz = 2
                Dim f = Tablo()
                Mesajlar.Clear()
                ' A real new game comes first so that trump is set by the normal path. Durum then
                ' overwrites the hand and the trick.
                f.moyeni.PerformClick()
                'koz 2 (15-27); 5 ve 12 birinci renk, 33 üçüncü renk, 17 ve 22 koz
                Durum(f, 1, 15, 6, {33, 17, 22})
                ' With no card of the led suit in hand, both the off-suit 33 and the trump 17 are
                ' refused.
                Reddedilir(f, 33)
                Reddedilir(f, 17)
                Durum(f, 1, 9, 0, {5, 12, 33, 17, 22})
                Reddedilir(f, 33)
                Reddedilir(f, 17)
                ' Holding the led suit, the off-suit card, the trump and the smaller 5 are all
                ' refused. Only the higher 12 must go through.
                Reddedilir(f, 5)
                Mesajlar.Clear()
                CiftTikla(f.kagitlar(12))
                Assert.Empty(Mesajlar.Where(Function(m) m = "Lütfen doğru kağıt atınız!!!"))
                Assert.True(f.kagit(12).ciktimi)
            End Sub)
    End Sub

    ' 2. oyuncuya güçlü, 4. oyuncuya zayıf el
    Private Shared Sub Dagit(ByVal f As Form1)
        ' After a normal deal the owners are overridden. guclu goes to seat 2, zayif to seat 4,
        ' the first 13 remaining cards to seat 1 and the other 13 to seat 3.
        f.dagit()
        Dim guclu = {14, 27, 40, 53, 13, 26, 39, 52, 12, 25, 38, 51, 11}
        Dim zayif = {2, 15, 28, 41, 3, 16, 29, 42, 4, 17, 30, 43, 5}
        Dim diger = Enumerable.Range(2, 52).Except(guclu).Except(zayif).ToArray()
        For i = 2 To 53
            ' diger holds the 26 cards left after removing guclu and zayif. IndexOf below 13 picks
            ' its first half; the -1 it gives for other cards is never reached, because those are
            ' matched earlier.
            f.kagit(i).nerde = If(guclu.Contains(i), 2, If(zayif.Contains(i), 4, If(Array.IndexOf(diger, i) < 13, 1, 3)))
        Next
        f.Label13.Text = "0" : f.Label14.Text = "0"
    End Sub

    <Fact>
    Public Sub IhaleSekizdenAcilirYukseltmeyenVeSekizdenAzSoyleyenPasGecer()
        Run(Sub()
                Dim f = Tablo()
                f.CheckBox1.Checked = True
                Try
                    Dagit(f)
                    ' With elkimde 2, the bid lines asserted below come out in the order Zeki,
                    ' Umut, Deniz, Ozan.
                    Ata(f, "elkimde", 2)
                    Mesajlar.Clear()
                    f.Text1.Text = ""
                    ' Seat 1 answers 8 and is asked to go higher. Answering No records Zeki's
                    ' pass, and seat 2 (Ozan) takes the contract at 8, shown in _Label2_2.
                    Masa.Cevap = Function(soru) If(soru.Contains("el sayısını"), "8", OlaganCevap(soru))
                    f.elkimeverildi()
                    Assert.StartsWith("Zeki pas dedi" & vbNewLine & "Umut pas dedi" & vbNewLine & "Deniz pas dedi" & vbNewLine & "Ozan 8 alırım dedi", f.Text1.Text)
                    Assert.Contains("Eli almak istiyorsanız daha yüksek söylemelisiniz.Yükseltmek istiyor musunuz?", Mesajlar)
                    Assert.Equal(2, CInt(Alan(f, "elialan")))
                    Assert.Equal("8", f._Label2_2.Text)

                    Dagit(f)
                    Ata(f, "elkimde", 1)
                    f.Text1.Text = ""
                    Mesajlar.Clear()
                    Masa.Cevap = Function(soru) If(soru.Contains("el sayısını"), "5", OlaganCevap(soru))
                    ' Here only one message may appear, the bid prompt itself. An answer of 5
                    ' brings no further warning and ends as a pass.
                    f.elkimeverildi()
                    Assert.EndsWith("Zeki pas dedi", f.Text1.Text.TrimEnd())
                    Assert.Equal({"Lütfen alabileceğiniz el sayısını belirtiniz"}, Mesajlar)
                Finally
                    Masa.Cevap = AddressOf OlaganCevap
                    f.CheckBox1.Checked = False
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub EsinIhalesiRiskeGoreArtarIhaleyeGirmeyinceSifirdir()
        Run(Sub()
                Dim f = Tablo()
                Try
                    Dagit(f)
                    f.AxSlider1.Value = 0
                    ' dusun(3) writes seat 3's bid into oyuncu(3).kacalır. Raising AxSlider1 from
                    ' 0 to 3000 must raise that bid, and checking CheckBox1 must make it 0.
                    f.dusun(3)
                    Dim az = f.oyuncu(3).kacalır
                    f.AxSlider1.Value = 3000
                    f.dusun(3)
                    Assert.True(f.oyuncu(3).kacalır > az)
                    f.CheckBox1.Checked = True
                    f.dusun(3)
                    Assert.Equal(0, CInt(f.oyuncu(3).kacalır))
                Finally
                    ' 2500 is the saved slider value that the startup test expects.
                    f.AxSlider1.Value = 2500
                    f.CheckBox1.Checked = False
                End Try
            End Sub)
    End Sub

    ' 2. oyuncuda hiç sinek yok: koz yine de en güçlü renkten seçilir
    <Fact>
    Public Sub EksikRenkliElGucluRengiKozSecer()
        Run(Sub()
                Dim f = Tablo()
                Dagit(f)
                ' Seat 2 gets six cards of suit 2 (15-27), two of suit 1, five of suit 3 and none
                ' of suit 4.
                Dim el = {27, 26, 25, 24, 23, 22, 14, 13, 40, 39, 38, 37, 36}
                For i = 2 To 53
                    ' Every other card goes to seat 4, leaving seats 1 and 3 empty.
                    f.kagit(i).nerde = If(el.Contains(i), 2, 4)
                Next
                ' kozu is preset to 4, so reading 2 afterwards shows dusun replaced it.
                f.oyuncu(2).kozu = 4
                f.dusun(2)
                Assert.Equal(2, CInt(f.oyuncu(2).kozu))
            End Sub)
    End Sub
End Class
