' Chooses and plays the card a computer seat leads, working over the shared card table kagit,
' which is indexed 2 to 53 with thirteen slots per suit, suit k at 13k-11 to 13k+1. neoynayayim is
' the entry point and calls the strategy helpers in turn. Each helper either plays a card and
' clears oynamadim or leaves it True, so the next strategy runs. Every play takes the same steps:
' it records the card in ortayaatilankagit, oadeger, oacins and geciciel, shows its face image
' over the hidden one at the seat's table spot, and marks it nerde 5 and ciktimi True. Shared
' state includes sirakimde, kozuncinsi, elialan, eliniacan and kacoldu.
Option Compare Text

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leads from a non-trump suit where this seat holds exactly one card and more than five of
    ''' that suit are unplayed in other hands. It finds that suit's highest unplayed card. If this
    ''' seat holds it with deger below 14, it plays it. If karsi holds it and this seat has a trump,
    ''' it plays this seat's lowest-indexed card of that suit below it. Otherwise nothing is played.
    ''' </summary>
    Sub tektasbende(ByVal karsi As Byte)
        Dim ter, yat, satirt As Integer
        Dim i, i2, i3, i4, ii, ii2, ii3, ii4, enkucuk, aktarilan As Byte
        Dim yelpaze, yelpazet As Byte
        Dim kartx, karty As Single
        ii = 0
        ii3 = 0
        ii2 = 0
        ii4 = 0
        yelpazet = 0
        i = 0
        i2 = 0
        i3 = 0
        i4 = 0
        enkucuk = 0
        aktarilan = 0
        yelpaze = 0
        Application.DoEvents()
        ' Table spot for the led card, by seat. A seat outside 1 to 4 leaves kartx and karty at 0.
        If sirakimde = 2 Then
            kartx = 400
            karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666
            karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333
            karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666
            karty = 213.333
        End If
        ' Only a play below clears this flag, and neoynayayim reads it to decide whether to stop
        ' or try its next strategy.
        oynamadim = True
        For yat = 2 To 53
            ' Counters pair up by suit: i and ii for suit 1, i3 and ii3 for suit 2, i2 and ii2 for
            ' suit 3, i4 and ii4 for suit 4. The first of each pair counts unplayed cards held
            ' elsewhere and the second counts this seat's own. The trump suit keeps both at 0.
            If kozuncinsi <> 1 And kagit(yat).ciktimi = False And kagit(yat).cins = 1 And kagit(yat).nerde <> sirakimde Then i = i + 1
            If kozuncinsi <> 1 And kagit(yat).nerde = sirakimde And kagit(yat).cins = 1 Then ii = ii + 1
            If kozuncinsi <> 2 And kagit(yat).ciktimi = False And kagit(yat).cins = 2 And kagit(yat).nerde <> sirakimde Then i3 = i3 + 1
            If kozuncinsi <> 2 And kagit(yat).nerde = sirakimde And kagit(yat).cins = 2 Then ii3 = ii3 + 1
            If kozuncinsi <> 3 And kagit(yat).ciktimi = False And kagit(yat).cins = 3 And kagit(yat).nerde <> sirakimde Then i2 = i2 + 1
            If kozuncinsi <> 3 And kagit(yat).nerde = sirakimde And kagit(yat).cins = 3 Then ii2 = ii2 + 1
            If kozuncinsi <> 4 And kagit(yat).ciktimi = False And kagit(yat).cins = 4 And kagit(yat).nerde <> sirakimde Then i4 = i4 + 1
            If kozuncinsi <> 4 And kagit(yat).nerde = sirakimde And kagit(yat).cins = 4 Then ii4 = ii4 + 1
        Next
        'rakiplerin çoklukları kontrolü
        If ii = 1 And i > 5 Then enkucuk = 1
        ' Later checks overwrite earlier ones, so when several suits qualify the highest-numbered
        ' suit wins.
        If ii3 = 1 And i3 > 5 Then enkucuk = 2
        If ii2 = 1 And i2 > 5 Then enkucuk = 3
        If ii4 = 1 And i4 > 5 Then enkucuk = 4
        'rakiplerin çoklukları kontrolü
        For ter = enkucuk * 13 + 1 To enkucuk * 13 - 11 Step -1
            If kagit(ter).ciktimi = False Then
                aktarilan = ter
                Exit For
            End If
        Next
        ' Played cards carry nerde 5, so yelpazet counts only trumps still in this seat's hand.
        For ter = kozuncinsi * 13 + 1 To kozuncinsi * 13 - 11 Step -1
            If kagit(ter).nerde = sirakimde Then yelpazet = yelpazet + 1
            If kagit(ter).nerde = karsi Then yelpaze = yelpaze + 1
        Next
        If aktarilan <> 0 And kagit(aktarilan).nerde = sirakimde And kagit(aktarilan).deger < 14 Then
            ortayaatilankagit = aktarilan
            oadeger = kagit(aktarilan).deger
            oacins = kagit(aktarilan).cins
            geciciel = sirakimde
            kagitlaryan(aktarilan).Visible = False
            kagitlar(aktarilan).Visible = True
            kagitlar(aktarilan).BringToFront()
            kagitlar(aktarilan).Top = karty
            kagitlar(aktarilan).Left = kartx
            kagit(aktarilan).nerde = 5
            kagit(aktarilan).ciktimi = True
            oynamadim = False
        ElseIf aktarilan <> 0 And kagit(aktarilan).nerde = karsi And yelpazet > 0 Then
            ' The scan starts at aktarilan - deger + 2. With aktarilan 25 and deger 12 it starts
            ' at 15, so it covers 15 to 25 and plays the first card this seat holds there.
            For satirt = aktarilan - kagit(aktarilan).deger + 2 To aktarilan
                If kagit(satirt).nerde = sirakimde Then
                    ortayaatilankagit = satirt
                    oadeger = kagit(satirt).deger
                    oacins = kagit(satirt).cins
                    geciciel = sirakimde
                    kagitlaryan(satirt).Visible = False
                    kagitlar(satirt).Visible = True
                    kagitlar(satirt).BringToFront()
                    kagitlar(satirt).Top = karty
                    kagitlar(satirt).Left = kartx
                    kagit(satirt).nerde = 5
                    kagit(satirt).ciktimi = True
                    oynamadim = False
                    Exit For
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Leads a suit flagged in oyuncu(ortagim).cakar. For each flagged suit it counts the cards not
    ''' in this seat's hand, played ones included, and picks the largest count. It then plays this
    ''' seat's lowest-indexed card of that suit, or plays nothing if the seat holds none.
    ''' </summary>
    Sub cakortak(ByVal ortagim As Byte)
        Dim aktarilan As Integer
        Dim kartx, karty As Single
        Dim i, i2, i3, i4, ii, ii2, ii3, ii4, enkucuk As Byte
        i = 0
        i2 = 0
        i3 = 0
        i4 = 0
        ii = 0
        ii2 = 0
        ii3 = 0
        ii4 = 0
        enkucuk = 0
        aktarilan = 0
        Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400
            karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666
            karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333
            karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666
            karty = 213.333
        End If
        oynamadim = True
        For aktarilan = 2 To 53
            If kagit(aktarilan).cins = 1 And oyuncu(ortagim).cakar(1) = True And kagit(aktarilan).nerde <> sirakimde Then i = i + 1
            If kagit(aktarilan).cins = 2 And oyuncu(ortagim).cakar(2) = True And kagit(aktarilan).nerde <> sirakimde Then ii3 = ii3 + 1
            If kagit(aktarilan).cins = 3 And oyuncu(ortagim).cakar(3) = True And kagit(aktarilan).nerde <> sirakimde Then ii2 = ii2 + 1
            If kagit(aktarilan).cins = 4 And oyuncu(ortagim).cakar(4) = True And kagit(aktarilan).nerde <> sirakimde Then ii4 = ii4 + 1
        Next
        ' Four counts always have a maximum, so at least one line sets enkucuk, and a tie goes to
        ' the later line. For example, counts 0, 4, 4, 0 for suits 1 to 4 first pick suit 2, then
        ' suit 3, and 3 is kept.
        If i >= ii3 And i >= ii2 And i >= ii4 Then enkucuk = 1
        If ii3 >= i And ii3 >= ii2 And ii3 >= ii4 Then enkucuk = 2
        If ii2 >= ii3 And ii2 >= i And ii2 >= ii4 Then enkucuk = 3
        If ii4 >= i And ii4 >= ii2 And ii4 >= ii3 Then enkucuk = 4
        If enkucuk = 0 Then Exit Sub
        ' The loop climbs from the suit's first index, so the lowest card this seat holds in the
        ' suit is the one played.
        For aktarilan = enkucuk * 13 - 11 To enkucuk * 13 + 1
            If kagit(aktarilan).nerde = sirakimde Then
                ortayaatilankagit = aktarilan
                oadeger = kagit(aktarilan).deger
                oacins = kagit(aktarilan).cins
                geciciel = sirakimde
                kagitlaryan(aktarilan).Visible = False
                kagitlar(aktarilan).Visible = True
                kagitlar(aktarilan).BringToFront()
                kagitlar(aktarilan).Top = karty
                kagitlar(aktarilan).Left = kartx
                kagit(aktarilan).nerde = 5
                kagit(aktarilan).ciktimi = True
                oynamadim = False
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' For each suit it checks only the highest unplayed card. If neither this seat nor eliniacan
    ''' holds that card, and eliniacan holds the card one or two indexes below it, the lower index
    ''' is saved in en to en4. It then plays this seat's card of a saved suit with a lower deger
    ''' than the saved card. It avoids trumps until kacoldu passes 9.
    ''' </summary>
    Sub acanidurt(ByVal karsi As Byte)
        Dim ij, ii As Integer
        Dim en, en2, en3, en4 As Byte
        Dim aktarilacakkart, uzunluk As Byte
        Dim kartx, karty As Single
        en = 0
        en2 = 0
        en3 = 0
        en4 = 0
        aktarilacakkart = 0
        uzunluk = 0
        Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400
            karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666
            karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333
            karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666
            karty = 213.333
        End If
        oynamadim = True
        For ij = 14 To 2 Step -1
            ' Exit For stops at the first unplayed card from the top. The two-below test runs
            ' second, so it overwrites a one-below match.
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 1).nerde = eliniacan Then en = ij - 1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 2).nerde = eliniacan Then en = ij - 2
            If kagit(ij).ciktimi = False Then Exit For
        Next
        For ij = 27 To 15 Step -1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 1).nerde = eliniacan And kagit(ij - 1).cins = kagit(ij).cins Then en2 = ij - 1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 2).nerde = eliniacan And kagit(ij - 2).cins = kagit(ij).cins Then en2 = ij - 2
            If kagit(ij).ciktimi = False Then Exit For
        Next
        For ij = 40 To 28 Step -1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 1).nerde = eliniacan And kagit(ij - 1).cins = kagit(ij).cins Then en3 = ij - 1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 2).nerde = eliniacan And kagit(ij - 2).cins = kagit(ij).cins Then en3 = ij - 2
            If kagit(ij).ciktimi = False Then Exit For
        Next
        For ij = 53 To 41 Step -1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 1).nerde = eliniacan And kagit(ij - 1).cins = kagit(ij).cins Then en4 = ij - 1
            If kagit(ij).ciktimi = False And kagit(ij).nerde <> sirakimde And kagit(ij).nerde <> eliniacan And kagit(ij - 2).nerde = eliniacan And kagit(ij - 2).cins = kagit(ij).cins Then en4 = ij - 2
            If kagit(ij).ciktimi = False Then Exit For
        Next
        If en = 0 And en2 = 0 And en3 = 0 And en4 = 0 Then
            Exit Sub
        Else
Tekrar:
            ' Three passes run for uzunluk 0, 1 and 2, with ii running 1 to 3, then 1 to 5, then 1
            ' to 10 once aktarilacakkart is 3. Each ii tests four indexes 13 apart, one per suit
            ' at the same position. For uzunluk 0 and ii 1 these are 48, 35, 22 and 9; the final
            ' step of pass 2 reaches 41, 28, 15 and 2, the first index of every suit. Each pass
            ' starts one position higher and rescans earlier positions.
            For ii = 1 To 3 + uzunluk * 2 + aktarilacakkart
                For ij = 49 + uzunluk - ii To 10 + uzunluk - ii Step -13
                    ' A match must share a suit with a saved en card and have a lower deger than
                    ' it. The en <> 0 terms drop suits where nothing was saved, and a trump is
                    ' allowed only when kacoldu is above 9.
                    If kagit(ij).nerde = sirakimde And (kagit(ij).koz = False Or (kagit(ij).koz = True And kacoldu > 9)) And ((kagit(ij).cins = kagit(en).cins And kagit(ij).deger < kagit(en).deger And en <> 0) Or (kagit(ij).cins = kagit(en2).cins And kagit(ij).deger < kagit(en2).deger And en2 <> 0) Or (kagit(ij).cins = kagit(en3).cins And kagit(ij).deger < kagit(en3).deger And en3 <> 0) Or (kagit(ij).cins = kagit(en4).cins And kagit(ij).deger < kagit(en4).deger And en4 <> 0)) Then
                        ortayaatilankagit = ij
                        oadeger = kagit(ij).deger
                        oacins = kagit(ij).cins
                        geciciel = sirakimde
                        kagitlaryan(ij).Visible = False
                        kagitlar(ij).Visible = True
                        kagitlar(ij).BringToFront()
                        kagitlar(ij).Top = karty
                        kagitlar(ij).Left = kartx
                        kagit(ij).nerde = 5
                        kagit(ij).ciktimi = True
                        oynamadim = False
                        Exit Sub
                    End If
                Next
            Next
            uzunluk += 1
            If uzunluk = 2 Then
                aktarilacakkart = 3
            End If
            ' When uzunluk reaches 3 the search ends with nothing played and oynamadim still True.
            If uzunluk <> 3 Then GoTo Tekrar
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Tries lead strategies in a fixed order. The first step to leave oynamadim False has played,
    ''' and then the hand is resorted and the slider delay runs. Returns elialan after a strategy
    ''' step, tepe or rastgelekart from those fallbacks, and ei, the loop value rather than the card index,
    ''' from the low-card fallback.
    ''' </summary>
    Function neoynayayim()
        Dim ii2 As Byte
        Dim ik As Byte
        Dim karty As Single
        Dim kartx As Single
        Dim kartno As Byte
        Dim sirakarsi As Integer
        Dim ei, tepe, oso, rastgelekart As Object
        Dim i, i2, i3, i4 As Byte
        i = 0
        i2 = 0
        i3 = 0
        i4 = 0
        ii2 = 0
        kartno = 0
        Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400
            karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666
            karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333
            karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666
            karty = 213.333
        End If
        ' sirakarsi is the partner only when this player is elialan or eliniacan. Otherwise it stays
        ' 0 and the counts below treat every other player as outside.
        If elialan = sirakimde Then
            sirakarsi = eliniacan
        ElseIf eliniacan = sirakimde Then
            sirakarsi = elialan
        End If
        ' ii2 is the seat across the table: 1 pairs with 3, and 2 with 4.
        If sirakimde = 1 Then ii2 = 3
        If sirakimde = 2 Then ii2 = 4
        If sirakimde = 3 Then ii2 = 1
        If sirakimde = 4 Then ii2 = 2
        For kartno = 2 To 53
            ' i counts unplayed trumps outside this player's side, and i2 counts trumps held by
            ' sirakarsi.
            If kagit(kartno).koz = True And kagit(kartno).ciktimi = False And kagit(kartno).nerde <> sirakimde And kagit(kartno).nerde <> sirakarsi Then i = i + 1
            If kagit(kartno).koz = True And kagit(kartno).nerde = sirakarsi Then i2 = i2 + 1
        Next
        ' With no trump left outside this side, the cakar flags of every other seat are cleared,
        ' which also keeps the cakortak branch below from firing.
        If i = 0 Then
            For ik = 1 To 4
                If ik <> sirakimde Then
                    oyuncu(ik).cakar(1) = False
                    oyuncu(ik).cakar(2) = False
                    oyuncu(ik).cakar(3) = False
                    oyuncu(ik).cakar(4) = False
                End If
            Next ik
        End If
        yukselt = True
        ' Each step runs only under its own condition. When it plays, it resorts the hand, waits
        ' Slider1.Value and returns; otherwise control falls through. caktir is tried only when
        ' this seat is elialan or eliniacan and the partner holds a trump.
        If (elialan = sirakimde Or eliniacan = sirakimde) And i2 > 0 Then
            caktir(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        If eliniacan <> sirakimde And elialan <> sirakimde Then
            ' A seat that is neither elialan nor eliniacan uses cakortak when the seat across has
            ' any cakar flag set.
            If oyuncu(ii2).cakar(1) = True Or oyuncu(ii2).cakar(2) = True Or oyuncu(ii2).cakar(3) = True Or oyuncu(ii2).cakar(4) = True Then
                Call cakortak(ii2)
                If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
            End If
        End If
        If (elialan = sirakimde Or eliniacan = sirakimde) And i > 0 Then
            ' kozcek also gets i, the count of unplayed trumps outside this side, which is known
            ' here to be above 0.
            Call kozcek(sirakarsi, i)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        If elialan = sirakimde Or eliniacan = sirakimde Then
            Call tektas(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        If elialan = sirakimde Or eliniacan = sirakimde Then
            Call tektasbende(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        If elialan = sirakimde Or eliniacan = sirakimde Then
            Call ortakkontrol(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        ' elkontrol is tried only once kacoldu reaches 3, while elver below runs for every seat.
        If kacoldu >= 3 Then
            Call elkontrol(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        Call elver(sirakarsi)
        If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        If elialan = sirakimde Or eliniacan = sirakimde Then
            Call elverortak(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        ' acanidurt runs only when eliniacan sits right after this seat, with seat 4 wrapping to
        ' 1.
        If eliniacan = sirakimde + 1 Or (sirakimde = 4 And eliniacan = 1) Then
            Call acanidurt(sirakarsi)
            If oynamadim = False Then Call kartsirala() : Delay(Slider1.Value) : Return elialan
        End If
        ' First fallback: lead the top slot (14, 27, 40 or 53) of the first non-trump suit this
        ' seat holds, trying suits 1 to 4 in order.
        For tepe = 14 To 53 Step 13
            If kagit(tepe).nerde = sirakimde And kagit(tepe).cins <> kozuncinsi Then
                ortayaatilankagit = tepe
                oadeger = kagit(tepe).deger
                oacins = kagit(tepe).cins
                geciciel = sirakimde
                kagitlaryan(tepe).Visible = False
                kagitlar(tepe).Visible = True
                kagitlar(tepe).BringToFront()
                kagitlar(tepe).Top = karty
                kagitlar(tepe).Left = kartx
                kagit(tepe).nerde = 5
                kagit(tepe).ciktimi = True
                Call kartsirala() : Delay(Slider1.Value) : Return tepe
            End If
        Next
        ' Second fallback: try positions 2 to 11 of every suit, lowest position first across all
        ' four suits, skipping trumps. For example, ei 3 checks 3, 16, 29 and 42. Positions 12 and
        ' 13 are not tried here.
        For ei = 2 To 11 Step 1
            For oso = 0 To 39 Step 13
                If kagit(ei + oso).nerde = sirakimde And Not kagit(ei + oso).koz Then
                    ortayaatilankagit = ei + oso
                    oadeger = kagit(ei + oso).deger
                    oacins = kagit(ei + oso).cins
                    geciciel = sirakimde
                    kagitlaryan(ei + oso).Visible = False
                    kagitlar(ei + oso).Visible = True
                    kagitlar(ei + oso).BringToFront()
                    kagitlar(ei + oso).Top = karty
                    kagitlar(ei + oso).Left = kartx
                    kagit(ei + oso).nerde = 5
                    kagit(ei + oso).ciktimi = True
                    Call kartsirala() : Delay(Slider1.Value) : Return ei
                End If
            Next
        Next
        ' Last resort: Int(Rnd() * 54) yields 0 to 53. Draws of 0 and 1 are rejected, and the loop
        ' repeats until a draw hits any card in this seat's hand, trumps included. There is no
        ' other exit, so it needs the seat to hold at least one card.
        Do
            Randomize()
            rastgelekart = Int(Rnd() * 54)
            If kagit(rastgelekart).nerde = sirakimde And rastgelekart <> 1 And rastgelekart <> 0 Then
                ortayaatilankagit = rastgelekart
                oadeger = kagit(rastgelekart).deger
                oacins = kagit(rastgelekart).cins
                geciciel = sirakimde
                kagitlaryan(rastgelekart).Visible = False
                kagitlar(rastgelekart).Visible = True
                kagitlar(rastgelekart).BringToFront()
                kagitlar(rastgelekart).Top = karty
                kagitlar(rastgelekart).Left = kartx
                kagit(rastgelekart).nerde = 5
                kagit(rastgelekart).ciktimi = True
                Call kartsirala() : Delay(Slider1.Value) : Return rastgelekart
            End If
        Loop
    End Function
End Class
