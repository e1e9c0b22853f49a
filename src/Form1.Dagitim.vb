' Deals each hand of a four-seat card game and computes a trump suit and a numeric estimate for
' one seat's hand. dagit first checks whether the game has ended and may reset the totals or close
' the program. It then builds 52 cards at kagit indices 2 to 53 and deals 13 random cards to each
' seat, storing the seat number in nerde and placing the matching images. dusun later reads nerde
' to score one seat's hand, so it depends on dagit having run for the current hand. It writes the
' chosen suit to kozu and the estimate to kacalır. Option Compare Text makes string comparisons in
' this file case-insensitive.
Option Compare Text
Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The slider's Value feeds several terms in dusun, each scaled by 1000 or by 9950.
    ''' </summary>
    Public WithEvents AxSlider1 As Axmscomctl.AxSlider

    ''' <summary>
    ''' Resets the per-hand counters, checks for the end of the game, rebuilds the deck and deals
    ''' it, then lays out seat 1's cards sorted.
    ''' </summary>
    Sub dagit()
        elacanoynadi = False
        elialankacaldi = 0
        Dim ea, i, j, y, sayi
        For y = 1 To 4
            oyuncu(y).kacalır = 0
            oyuncu(y).kacaldi = 0
        Next
        ' And binds tighter than Or, so the game ends either when the hand count reaches the Form4
        ' setting with unequal totals, or whenever king is set. Answering No runs End, which
        ' closes the whole program.
        If kacinciel >= Form4.ComboBox1.Text And topskor1 <> topskor2 Or king = True Then
            ea = MsgBox("Oyun bitti devam etmek istiyor musunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If ea = MsgBoxResult.Yes Then
                kacinciel = 0
                topskor1 = 0
                topskor2 = 0
                Label13.Text = "0"
                Label14.Text = "0"
                ListBox2.Items.Clear()
                ListBox3.Items.Clear()
                king = False
                elkimde = 1
                ListBox2.Items.Clear()
                ListBox3.Items.Clear()
                Text1.Text = ""
                kacoldu = 0
                oacins = 0
                For i = 1 To 4
                    kagitlarkoz(i).Visible = False
                    kagitlaroyun(i).Visible = False
                Next i
            Else
                End
            End If

        End If
        ' The hand counter goes up on every deal, including the first deal after a reset, so it
        ' counts from 1.
        kacinciel = kacinciel + 1
        ' Each card's index is value + 13 × (suit − 1). For example, index 28 holds value 2 of
        ' suit 3, and values run from 2 to 14.
        For i = 2 To 14
            kagit(i).deger = i
            kagit(i).cins = 1
            kagit(i + 13).deger = i
            kagit(i + 13).cins = 2
            kagit(i + 26).deger = i
            kagit(i + 26).cins = 3
            kagit(i + 39).deger = i
            kagit(i + 39).cins = 4
        Next i
        herkezatti = 0
        Label7.Text = kacinciel
        _Label1_1.Text = ""
        _Label2_1.Text = ""
        _Label3_1.Text = ""
        _Label4_1.Text = ""
        _Label1_2.Text = ""
        _Label2_2.Text = ""
        _Label3_2.Text = ""
        _Label4_2.Text = ""

        geciciel = 0
        herkezatti = 0
        For i = 1 To 14
            kagitlarkapalidik(i).Visible = False
        Next i
        For i = 1 To 26
            kagitlarkapaliyan(i).Visible = False
        Next i
        For j = 1 To 4
            kagitlarkoz(j).Visible = False
            oyuncu(j).cakabilir = True
        Next j
        For i = 2 To 53
            kagitlar(i).Visible = False
            kagitlaryan(i).Visible = False
            kagitlar(i).BringToFront()
            kagitlaryan(i).BringToFront()
        Next i
        For i = 2 To 53
            kagit(i).verildi = False
            kagit(i).koz = False
            kagit(i).ciktimi = False
        Next i
        ' v1, v2 and v3 index the face-down images: the top seat uses 1 to 13 of one array, and
        ' the right and left seats use 1 to 13 and 14 to 26 of the other. v4 to v7 grow by 30
        ' pixels per card to fan the images out.
        Dim v1, v2, v3, v4, v5, v6, v7 As Integer
        v1 = 0
        v2 = 0
        v3 = 13
        v7 = 0
        v6 = 0
        v5 = 0
        v4 = 0
        For i = 1 To 13
            For j = 1 To 4
17:             Randomize()
                sayi = Int(Rnd() * 54)
                If kagit(sayi).verildi Or sayi = 0 Or sayi = 1 Then GoTo 17
                If j = 1 Then
                    kagitlar(sayi).Visible = True
                    v4 = v4 + 30
                    kagitlar(sayi).SetBounds(156.666 + v4, 422, 0, 0,
                        Windows.Forms.BoundsSpecified.X Or
                        Windows.Forms.BoundsSpecified.Y)
                    kagitlar(sayi).BringToFront()
                    kagit(sayi).verildi = True
                    kagit(sayi).nerde = 1
                    Delay(60)
                ElseIf j = 2 Then
                    ' For seats 2 to 4 only a face-down image is shown. The card's own image is
                    ' moved to a centre position but left hidden.
                    v2 = v2 + 1
                    v5 = v5 + 30
                    kagitlarkapaliyan(v2).SetBounds(667, 460 - v5, 0, 0,
                        Windows.Forms.BoundsSpecified.X Or
                        Windows.Forms.BoundsSpecified.Y)
                    kagitlarkapaliyan(v2).BringToFront()
                    kagitlarkapaliyan(v2).Visible = True
                    Delay(60)
                    kagitlaryan(sayi).SetBounds(504, 216, 0, 0,
                        Windows.Forms.BoundsSpecified.X Or
                       Windows.Forms.BoundsSpecified.Y)
                    kagit(sayi).verildi = True
                    kagit(sayi).nerde = 2
                ElseIf j = 3 Then
                    v7 = v7 + 30
                    v1 = v1 + 1
                    kagitlarkapalidik(v1).SetBounds(576.666 - v7, 56, 0, 0,
                        Windows.Forms.BoundsSpecified.X Or
                       Windows.Forms.BoundsSpecified.Y)
                    kagitlarkapalidik(v1).BringToFront()
                    kagitlarkapalidik(v1).Visible = True
                    Delay(60)
                    kagitlar(sayi).SetBounds(367, 33, 0, 0,
                        Windows.Forms.BoundsSpecified.X Or
                       Windows.Forms.BoundsSpecified.Y)
                    kagit(sayi).verildi = True
                    kagit(sayi).nerde = 3
                ElseIf j = 4 Then
                    v3 = v3 + 1
                    v6 = v6 + 30
                    kagitlarkapaliyan(v3).SetBounds(33, 40 + v6, 0, 0,
                      Windows.Forms.BoundsSpecified.X Or
                    Windows.Forms.BoundsSpecified.Y)
                    kagitlarkapaliyan(v3).BringToFront()
                    kagitlarkapaliyan(v3).Visible = True
                    Delay(60)
                    kagitlar(sayi).SetBounds(32, 216, 0, 0,
                       Windows.Forms.BoundsSpecified.X Or
                 Windows.Forms.BoundsSpecified.Y)
                    kagit(sayi).verildi = True
                    kagit(sayi).nerde = 4
                End If
            Next j
        Next i
        ' All face-up images are hidden, then seat 1's cards are shown again in index order.
        ' Because of the index layout, this sorts them by suit and then by value.
        v4 = 0
        For i = 2 To 53
            kagitlar(i).Visible = False
        Next i
        For i = 2 To 53
            kagitlar(i).BringToFront()
            If kagit(i).nerde = 1 Then
                v4 = v4 + 30
                kagitlar(i).SetBounds(156.666 + v4, 422, 0, 0,
                Windows.Forms.BoundsSpecified.X Or
            Windows.Forms.BoundsSpecified.Y)
                kagitlar(i).Visible = True
                Delay(60)
            End If
        Next i

        ' Dealing only uses top-seat images 1 to 13, so image 14 is hidden explicitly.
        kagitlarkapalidik(14).Visible = False
    End Sub
    ''' <summary>
    ''' Scores the hand of seat gelenveri. The seat's cards are the kagit entries whose nerde equals
    ''' that seat, so dagit must have dealt first.
    ''' </summary>
    Public Sub dusun(ByVal gelenveri As Byte)
        Dim iskontalar As Single
        ' Everything is declared As Byte. The largest 13-card total is four aces, four kings, four
        ' queens and a jack, which is 167, so as1 fits.
        Dim as1, j, i, as2 As Byte
        Dim aort, aort1, aort2, aort3, omb1, omb2 As Single
        Dim eldekilerin0, eldekilerin1, eldekilerin2, eldekilerin3, t0, t1, t2, t3 As Byte
        Dim t0as, t1as, t2as, t3as As Byte
        Dim bekleme As Single
        bekleme = 1.5

        ' Runs exactly once, with j equal to gelenveri.
        For j = gelenveri To gelenveri
            eldekilerin0 = 0
            eldekilerin1 = 0
            eldekilerin2 = 0
            eldekilerin3 = 0
            as1 = 0
            as2 = 0
            t0 = 0
            t1 = 0
            t2 = 0
            t3 = 0
            t0as = 0
            t1as = 0
            t2as = 0
            t3as = 0
            ' Per suit, this gathers the value sum, the card count and honour points (ace 3, king
            ' 2, queen 1). as1 totals all values and as2 counts aces and kings, so as2 is between
            ' 0 and 8.
            For i = 2 To 53
                If kagit(i).nerde = j Then
                    Select Case kagit(i).cins
                        Case 1 : eldekilerin0 = eldekilerin0 + kagit(i).deger : t0 = t0 + 1
                            If kagit(i).deger = 14 Then t0as = t0as + 3
                            If kagit(i).deger = 13 Then t0as = t0as + 2
                            If kagit(i).deger = 12 Then t0as = t0as + 1
                        Case 2 : eldekilerin1 = eldekilerin1 + kagit(i).deger : t1 = t1 + 1
                            If kagit(i).deger = 14 Then t1as = t1as + 3
                            If kagit(i).deger = 13 Then t1as = t1as + 2
                            If kagit(i).deger = 12 Then t1as = t1as + 1
                        Case 3 : eldekilerin2 = eldekilerin2 + kagit(i).deger : t2 = t2 + 1
                            If kagit(i).deger = 14 Then t2as = t2as + 3
                            If kagit(i).deger = 13 Then t2as = t2as + 2
                            If kagit(i).deger = 12 Then t2as = t2as + 1
                        Case 4 : eldekilerin3 = eldekilerin3 + kagit(i).deger : t3 = t3 + 1
                            If kagit(i).deger = 14 Then t3as = t3as + 3
                            If kagit(i).deger = 13 Then t3as = t3as + 2
                            If kagit(i).deger = 12 Then t3as = t3as + 1
                    End Select
                    as1 = as1 + kagit(i).deger
                    If kagit(i).deger = 14 Or kagit(i).deger = 13 Then as2 = as2 + 1
                End If
            Next i
            ' Suit length dominates this score. For example, five cards summing 45 with an ace and
            ' a king give 43.2 / 38.45 + 28 + 12 ≈ 41.1. On equal scores, the earlier suit wins; a
            ' suit with no card scores 0.
            aort = (eldekilerin0 * 0.96) / (Math.Max(t0, 1) * 7.69) + (t0 * 8 * 0.7) + t0as * 8 * 0.3
            aort1 = (eldekilerin1 * 0.96) / (Math.Max(t1, 1) * 7.69) + (t1 * 8 * 0.7) + t1as * 8 * 0.3
            aort2 = (eldekilerin2 * 0.96) / (Math.Max(t2, 1) * 7.69) + (t2 * 8 * 0.7) + t2as * 8 * 0.3
            aort3 = (eldekilerin3 * 0.96) / (Math.Max(t3, 1) * 7.69) + (t3 * 8 * 0.7) + t3as * 8 * 0.3
            ' A full 13-card hand holds some suit of four or more cards, scoring at least 22.4, so
            ' the chosen suit is not empty and 13/t does not divide by zero.
            If aort >= aort1 And aort >= aort2 And aort >= aort3 Then
                oyuncu(j).kozu = 1
                ' omb1 averages the honour points of the three other suits. omb2 rises with the
                ' trump sum and length. For five trumps summing 45: 45/13 + 3.25 − 2.6 ≈ 4.11.
                omb1 = (t1as + t2as + t3as) / 3
                omb2 = eldekilerin0 / 13 + (3.25 - 13 / t0)
            ElseIf aort1 >= aort And aort1 >= aort2 And aort1 >= aort3 Then
                oyuncu(j).kozu = 2
                omb1 = (t0as + t2as + t3as) / 3
                omb2 = eldekilerin1 / 13 + (3.25 - 13 / t1)
            ElseIf aort2 >= aort And aort2 >= aort1 And aort2 >= aort3 Then
                oyuncu(j).kozu = 3
                omb1 = (t1as + t0as + t3as) / 3
                omb2 = eldekilerin2 / 13 + (3.25 - 13 / t2)
            ElseIf aort3 >= aort And aort3 >= aort1 And aort3 >= aort2 Then
                oyuncu(j).kozu = 4
                omb1 = (t1as + t2as + t0as) / 3
                omb2 = eldekilerin3 / 13 + (3.25 - 13 / t3)
            End If
            ' The divisor drops by steps from 10 (no aces or kings) to 5 (all eight), minus the
            ' slider value over 1000. For example, as2 = 2 with the slider at 1000 gives 7.5.
            If as2 > 7 Then
                iskontalar = 5 - (AxSlider1.Value / 1000)
            End If
            If as2 = 7 Then
                iskontalar = 6 - (AxSlider1.Value / 1000)
            End If
            If as2 = 6 Then
                iskontalar = 6.5 - (AxSlider1.Value / 1000)
            End If
            If as2 = 5 Then
                iskontalar = 7 - (AxSlider1.Value / 1000)
            End If
            If as2 = 4 Then
                iskontalar = 7.5 - (AxSlider1.Value / 1000)
            End If
            If as2 = 3 Then
                iskontalar = 8 - (AxSlider1.Value / 1000)
            End If
            If as2 = 2 Then
                iskontalar = 8.5 - (AxSlider1.Value / 1000)
            End If
            If as2 = 1 Then
                iskontalar = 9 - (AxSlider1.Value / 1000)
            End If
            If as2 = 0 Then
                iskontalar = 10 - (AxSlider1.Value / 1000)
            End If

            ' For seat 3 the 1.5 default is replaced by the slider value over 1000.
            If j = 3 Then
                bekleme = AxSlider1.Value / 1000
            End If
            ' When this seat is elkimde and its side's label trails the other by more than 6,
            ' bekleme drops by 0.25.
            If j = elkimde And ((j = 1 Or j = 3) And Val(Label13.Text) + 6 < Val(Label14.Text) Or
                (j = 2 Or j = 4) And Val(Label13.Text) > Val(Label14.Text) + 6) Then
                bekleme = bekleme - 0.25
            End If
            If j = 1 Or j = 3 Then
                oyuncu(j).kacalır = Math.Round((omb2 + omb1 + (24 - (t0as + t1as + t2as + t3as)) /
                iskontalar + (as1 / 51 + (1.5 + bekleme)) + as2) / 2 + (AxSlider1.Value / 9950))
            End If
            ' For seats 2 and 4 the divisor is iskontalar − 1 + slider/1000, so the slider cancels
            ' out. For example, as2 = 0 always gives 9. A fixed 2.5 replaces 1.5 + bekleme, and
            ' there is no slider/9950 term. Math.Round on a Double rounds halves to even.
            If j = 2 Or j = 4 Then
                ' Example: omb2 4.11, omb1 0.33, honours 6, as2 = 2, as1 = 104. (24 − 6)/7.5 = 2.4
                ' and 104/51 + 2.5 ≈ 4.54, so the sum is about 13.38, halved 6.69, and rounds to
                ' 7.
                oyuncu(j).kacalır = Math.Round((omb2 + omb1 + (24 - (t0as + t1as + t2as + t3as)) /
               (iskontalar - 1 + AxSlider1.Value / 1000) + (as1 / 51 + 2.5) + as2) / 2)
            End If
            ' On the final hand, when elkimde's side leads by 7 or more, the estimate is set to 7.
            If (elkimde = 3 Or elkimde = 1) And kacinciel = CInt(Form4.ComboBox1.Text) And CInt(Label13.Text) - 7 >= CInt(Label14.Text) Then oyuncu(gelenveri).kacalır = 7
            If (elkimde = 2 Or elkimde = 4) And kacinciel = CInt(Form4.ComboBox1.Text) And CInt(Label14.Text) - 7 >= CInt(Label13.Text) Then oyuncu(gelenveri).kacalır = 7
            ' Seat 3 after hand 5, or seats 2 and 4 after hand 4, are capped at 8 when Label13
            ' trails Label14 by 12 or more, or Label14 trails Label13 by 12 or more, respectively.
            If gelenveri = 3 And CInt(Label13.Text) + 12 <= CInt(Label14.Text) And kacinciel > 5 And oyuncu(gelenveri).kacalır > 8 Then oyuncu(gelenveri).kacalır = 8
            If (gelenveri = 2 Or gelenveri = 4) And CInt(Label14.Text) + 12 <= CInt(Label13.Text) And kacinciel > 4 And oyuncu(gelenveri).kacalır > 8 Then oyuncu(gelenveri).kacalır = 8
        Next j
        ' Runs after the loop whatever gelenveri is, so a checked CheckBox1 always leaves seat 3
        ' at 0.
        If CheckBox1.Checked = True Then oyuncu(3).kacalır = 0
    End Sub
End Class
