' Each routine tries to choose and play one card for the seat in sirakimde, using the shared kagit
' table, whose indices 2 to 53 form four blocks of 13 (2-14, 15-27, 28-40, 41-53). Each block
' holds one cins, and nerde gives a card's seat. Every routine first processes pending UI
' messages, picks the table spot for that seat and sets oynamadim to True. A successful pick
' records the card in ortayaatilankagit, oadeger, oacins and geciciel, shows its face control at
' that spot, sets nerde to 5 and ciktimi to True, and clears oynamadim. When nothing qualifies,
' oynamadim stays True and no card moves, so the caller can try another routine. The routines
' differ only in how they flag target cins values from karsi's or this seat's holdings and in the
' order they scan candidates.
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Windows.Forms

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds each cins other than kozuncinsi of which karsi holds no card, then plays the
    ''' lowest-index card of such a cins held by this seat whose koz flag is False.
    ''' </summary>
    Sub caktir(ByVal karsi As Byte)
        Dim karty, kartx As Single
        Dim kupa, maca, karo, sinek As Boolean
        Dim kek, kak, kok, kuk As Byte
        Dim i As Integer
        kek = 0 : kak = 0 : kok = 0 : kuk = 0

        System.Windows.Forms.Application.DoEvents()

        ' Each seat 1 to 4 places its card at its own spot near the middle of the form; any other
        ' sirakimde leaves both coordinates at 0.
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        maca = False
        karo = False
        sinek = False
        kupa = False

        oynamadim = True

        For i = 2 To 53
            If kagit(i).cins = 1 And kagit(i).nerde = karsi Then kupa = True
            If kagit(i).cins = 2 And kagit(i).nerde = karsi Then karo = True
            If kagit(i).cins = 3 And kagit(i).nerde = karsi Then maca = True
            If kagit(i).cins = 4 And kagit(i).nerde = karsi Then sinek = True
        Next
        ' Each flag holds its cins number (kok 1, kak 2, kek 3, kuk 4) or 0; kozuncinsi is never
        ' flagged, even when karsi holds none of it.
        If kupa = False And kozuncinsi <> 1 Then kok = 1
        If karo = False And kozuncinsi <> 2 Then kak = 2
        If maca = False And kozuncinsi <> 3 Then kek = 3
        If sinek = False And kozuncinsi <> 4 Then kuk = 4

        ' Empty Then branch: with no flagged cins the method ends with oynamadim still True.
        If kok = 0 And kak = 0 And kek = 0 And kuk = 0 Then
        Else
            For i = 2 To 53
                If kagit(i).nerde = sirakimde And kagit(i).koz = False And (kagit(i).cins = kok Or kagit(i).cins = kak Or kagit(i).cins = kek Or kagit(i).cins = kuk) Then
                    ortayaatilankagit = i : oadeger = kagit(i).deger : oacins = kagit(i).cins : geciciel = sirakimde
                    kagitlaryan(i).Visible = False
                    kagitlar(i).Visible = True
                    kagitlar(i).BringToFront()
                    kagitlar(i).Top = karty : kagitlar(i).Left = kartx
                    kagit(i).nerde = 5 : kagit(i).ciktimi = True
                    oynamadim = False
                    Exit For
                End If
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Flags each block whose top unplayed card is with karsi, or is with this seat while the next
    ''' lower index is with karsi, then plays a card of a flagged cins, searching from the block
    ''' middle outward and ending with a lowest-first sweep.
    ''' </summary>
    Sub ortakkontrol(ByVal karsi As Byte)

        Dim karty, kartx As Single

        Dim kek, kak, kok, kuk As Byte
        Dim i, n As Integer
        Dim bir As Byte
        kek = 0 : kak = 0 : kok = 0 : kuk = 0

        bir = 1

        System.Windows.Forms.Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        oynamadim = True


        ' The scan runs down from the block top and exits right after the first unplayed card, so
        ' kok is set from that card or from played cards above it, with the lowest passing index
        ' winning.
        For i = 14 To 2 Step -1
            If kagit(i).nerde = karsi Or (kagit(i).nerde = sirakimde And kagit(i - 1).nerde = karsi) Then kok = i
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 27 To 15 Step -1
            ' The cins test stops i - 1 from counting the previous block's top card when i is 15.
            If kagit(i).nerde = karsi Or (kagit(i).nerde = sirakimde And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins) Then kak = i
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 40 To 28 Step -1
            If kagit(i).nerde = karsi Or (kagit(i).nerde = sirakimde And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins) Then kuk = i
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 53 To 41 Step -1
            If kagit(i).nerde = karsi Or (kagit(i).nerde = sirakimde And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins) Then kek = i
            If kagit(i).ciktimi = False Then Exit For
        Next

        If kok = 0 And kak = 0 And kuk = 0 And kek = 0 Then
        Else
            ' Four widening passes: pass bir tries start offsets 8+bir-1 down to 7-bir and steps
            ' 13 to reach the same offset in every block. For bir = 1 that visits 8,21,34,47, then
            ' 7,20,33,46, then 6,19,32,45; bir = 4 reaches starts 11 down to 3.
            Do
                For i = 0 To bir * 2
                    For n = 8 + bir - 1 - i To 47 + bir - 1 - i Step 13
                        ' And binds tighter than Or, so each flag is paired with its own nonzero
                        ' test; a card qualifies if this seat holds it, koz is False and its cins
                        ' matches any flagged top card.
                        If kagit(n).nerde = sirakimde And kagit(n).koz = False And (kagit(n).cins = kagit(kok).cins And kok <> 0 Or kagit(n).cins = kagit(kak).cins And kak <> 0 Or kagit(n).cins = kagit(kuk).cins And kuk <> 0 Or kagit(n).cins = kagit(kek).cins And kek <> 0) Then
                            ortayaatilankagit = n : oadeger = kagit(n).deger : oacins = kagit(n).cins : geciciel = sirakimde
                            kagitlaryan(n).Visible = False
                            kagitlar(n).Visible = True
                            kagitlar(n).BringToFront()
                            kagitlar(n).Top = karty : kagitlar(n).Left = kartx
                            kagit(n).nerde = 5 : kagit(n).ciktimi = True
                            oynamadim = False
                            ' Exit Sub rather than Exit For, so neither a later pass nor the
                            ' fallback runs after a play.
                            Exit Sub
                        End If
                    Next n
                Next i
                bir = bir + 1
            Loop Until bir = 5

            ' Fallback sweep over every offset, lowest first, with all four blocks at each: 2, 15,
            ' 28, 41, then 3, 16, 29, 42, and so on.
            For i = 2 To 14
                For n = i To 39 + i Step 13
                    If kagit(n).nerde = sirakimde And kagit(n).koz = False And (kagit(n).cins = kagit(kok).cins And kok <> 0 Or kagit(n).cins = kagit(kak).cins And kak <> 0 Or kagit(n).cins = kagit(kuk).cins And kuk <> 0 Or kagit(n).cins = kagit(kek).cins And kek <> 0) Then
                        ortayaatilankagit = n : oadeger = kagit(n).deger : oacins = kagit(n).cins : geciciel = sirakimde
                        kagitlaryan(n).Visible = False
                        kagitlar(n).Visible = True
                        kagitlar(n).BringToFront()
                        kagitlar(n).Top = karty : kagitlar(n).Left = kartx
                        kagit(n).nerde = 5 : kagit(n).ciktimi = True
                        oynamadim = False
                        Exit Sub
                    End If
                Next n
            Next i
        End If

    End Sub
    ''' <summary>
    ''' For each block where no player's cakar flag for that block is set, flags the block if this
    ''' seat holds its top unplayed card. Then plays the highest-index held card of a flagged cins.
    ''' </summary>
    Sub elkontrol(ByVal karsi As Byte)
        Dim kartx, karty As Single
        Dim kek, kak, kok, kuk As Byte
        Dim i, n As Integer
        kek = 0 : kak = 0 : kok = 0 : kuk = 0
        System.Windows.Forms.Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        oynamadim = True


        Dim t As Byte
        t = 0
        ' t = 1 while kacoldu is 6 or less; this keeps each block's top index (14, 27, 40, 53)
        ' from being flagged and from being searched below.
        If kacoldu > 6 Then
            t = 0
        Else
            t = 1
        End If

        ' cakar(1) to cakar(4) guard the blocks 2-14, 15-27, 28-40 and 41-53 in that order; a True
        ' from any of the four players skips the block.
        If oyuncu(1).cakar(1) = False And oyuncu(2).cakar(1) = False And oyuncu(3).cakar(1) = False And oyuncu(4).cakar(1) = False Then
            For i = 14 To 2 Step -1
                ' The loop exits right after the first unplayed card, so no card below it can set
                ' kok.
                If kagit(i).nerde = sirakimde And ((i = 14 And t = 0) Or i < 14) Then kok = i
                If kagit(i).ciktimi = False Then Exit For
            Next
        Else
        End If
        If oyuncu(1).cakar(2) = False And oyuncu(2).cakar(2) = False And oyuncu(3).cakar(2) = False And oyuncu(4).cakar(2) = False Then
            For i = 27 To 15 Step -1
                If kagit(i).nerde = sirakimde And ((i = 27 And t = 0) Or i < 27) Then kak = i
                If kagit(i).ciktimi = False Then Exit For
            Next
        Else
        End If
        If oyuncu(1).cakar(3) = False And oyuncu(2).cakar(3) = False And oyuncu(3).cakar(3) = False And oyuncu(4).cakar(3) = False Then
            For i = 40 To 28 Step -1
                If kagit(i).nerde = sirakimde And ((i = 40 And t = 0) Or i < 40) Then kuk = i
                If kagit(i).ciktimi = False Then Exit For
            Next
        Else
        End If
        If oyuncu(1).cakar(4) = False And oyuncu(2).cakar(4) = False And oyuncu(3).cakar(4) = False And oyuncu(4).cakar(4) = False Then
            For i = 53 To 41 Step -1
                If kagit(i).nerde = sirakimde And ((i = 53 And t = 0) Or i < 53) Then kek = i
                If kagit(i).ciktimi = False Then Exit For
            Next
        Else
        End If

        If kok = 0 And kak = 0 And kuk = 0 And kek = 0 Then
        Else
            ' Search runs from high to low. With t = 0, i = 1 gives n = 53, 40, 27, 14 and i = 13
            ' gives 41, 28, 15, 2. With t = 1 every n shifts down by one, starting at 52, 39, 26,
            ' 13, and the top indices are never tried.
            For i = 1 To 13 - t
                For n = 54 - i - t To 15 - i - t Step -13
                    ' Cards with koz True qualify only once kacoldu exceeds 8; at each offset the
                    ' blocks are tried from the top block down.
                    If kagit(n).nerde = sirakimde And (kagit(n).koz = False Or (kagit(n).koz = True And kacoldu > 8)) And (kagit(n).cins = kagit(kok).cins And kok <> 0 Or kagit(n).cins = kagit(kak).cins And kak <> 0 Or kagit(n).cins = kagit(kuk).cins And kuk <> 0 Or kagit(n).cins = kagit(kek).cins And kek <> 0) Then
                        ortayaatilankagit = n : oadeger = kagit(n).deger : oacins = kagit(n).cins : geciciel = sirakimde
                        kagitlaryan(n).Visible = False
                        kagitlar(n).Visible = True
                        kagitlar(n).BringToFront()
                        kagitlar(n).Top = karty : kagitlar(n).Left = kartx
                        kagit(n).nerde = 5 : kagit(n).ciktimi = True
                        oynamadim = False
                        Exit Sub
                    End If
                Next n
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Per block, flags this seat's card one or two indices below the top unplayed card held
    ''' elsewhere. Then plays a lower card of the same cins from a window that widens from the block
    ''' middle.
    ''' </summary>
    Sub elver(ByVal karsi As Byte)
        Dim karty As Single
        Dim i As Integer

        Dim pd, ped, ctd, cted, p As Byte
        pd = 0 : ped = 0 : ctd = 0 : cted = 0 : p = 0
        ' Index range of the kozuncinsi block; for kozuncinsi 3, esa = 28 and cesi = 40. p then
        ' counts that block's unplayed cards, 0 to 13.
        Dim esa As Integer = (2 + (kozuncinsi - 1) * 13)
        Dim cesi As Integer = (kozuncinsi * 13 + 1)
        For i = esa To cesi
            If kagit(i).ciktimi = False Then p = p + 1
            'sadece kizinci mendil çıkana kadar el yoktur
        Next
        System.Windows.Forms.Application.DoEvents()
        Dim kartx As Single
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        oynamadim = True


        For i = 14 To 2 Step -1
            ' Each slot becomes our card of that suit one or two indices below the top unplayed
            ' card held elsewhere. The i - 2 test runs second, so it wins when both match. At i = 2
            ' this reads kagit(0).
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 1).nerde = sirakimde Then pd = i - 1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 2).nerde = sirakimde Then pd = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 27 To 15 Step -1
            ' Same rule as the first block, plus a cins test so that i - 1 or i - 2 cannot reach
            ' into the previous block at i = 15 or 16.
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 1).nerde = sirakimde And kagit(i - 1).cins = kagit(i).cins Then ped = i - 1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 2).nerde = sirakimde And kagit(i - 2).cins = kagit(i).cins Then ped = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 40 To 28 Step -1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 1).nerde = sirakimde And kagit(i - 1).cins = kagit(i).cins Then ctd = i - 1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 2).nerde = sirakimde And kagit(i - 2).cins = kagit(i).cins Then ctd = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 53 To 41 Step -1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 1).nerde = sirakimde And kagit(i - 1).cins = kagit(i).cins Then cted = i - 1
            If kagit(i).ciktimi = False And kagit(i).nerde <> sirakimde And kagit(i - 2).nerde = sirakimde And kagit(i - 2).cins = kagit(i).cins Then cted = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next

        Dim sayac As Integer
        Dim bir As Byte
        Dim iki As Byte
        Dim pezi As Byte
        bir = 0
        pezi = 0
        iki = 0


        ' With no flagged card the method ends with oynamadim True.
        If pd = 0 And ped = 0 And ctd = 0 And cted = 0 Then
        Else
            Do
' Pass bir runs sayac from 1 to 3 + 2*bir + iki, starts at 49 + bir - sayac and steps 13 down
' through the blocks. bir 0 covers block offsets 7 to 5 (48, 35, 22, 9 first), bir 1 covers
' offsets 8 to 4, and bir 2 with iki 3 covers offsets 9 to 0; offsets 10 to 12 are never tried.
Kisa:           For sayac = 1 To 3 + bir * 2 + iki
                    For i = 49 + bir - sayac To 10 + bir - sayac Step -13
                        ' A candidate must be held here, share cins with a flagged card and have a
                        ' lower deger than that card. Cards with koz True pass only when kacoldu
                        ' exceeds 9 or during the pezi = 1 repeat.
                        If kagit(i).nerde = sirakimde And (kagit(i).koz = False Or (kagit(i).koz = True And kacoldu > 9) Or (kagit(i).koz = True And pezi = 1)) And (kagit(i).cins = kagit(ped).cins And kagit(i).deger < kagit(ped).deger And ped <> 0 Or kagit(i).cins = kagit(ctd).cins And kagit(i).deger < kagit(ctd).deger And ctd <> 0 Or kagit(i).cins = kagit(cted).cins And kagit(i).deger < kagit(cted).deger And cted <> 0 Or kagit(i).cins = kagit(pd).cins And kagit(i).deger < kagit(pd).deger And pd <> 0) Then
                            ortayaatilankagit = i : oadeger = kagit(i).deger : oacins = kagit(i).cins : geciciel = sirakimde
                            kagitlaryan(i).Visible = False
                            kagitlar(i).Visible = True
                            kagitlar(i).BringToFront()
                            kagitlar(i).Top = karty : kagitlar(i).Left = kartx
                            kagit(i).nerde = 5 : kagit(i).ciktimi = True
                            oynamadim = False
                            Exit Sub
                        End If
                    Next i
                Next sayac

                ' With p above 11 (at most one kozuncinsi card played), the first window runs
                ' twice, the second time with pezi = 1. Otherwise pezi jumps to 2 and the Do loop
                ' ends after one pass.
                If p > 11 Then
                    pezi = pezi + 1
                Else
                    pezi = 2
                End If
            Loop Until pezi > 1
            ' GoTo Kisa re-enters the loop body without resetting pezi, which is already 2 or
            ' more. Each later window therefore runs once with no pezi allowance for koz cards,
            ' and the jumps stop when bir reaches 3.
            bir = bir + 1
            If bir = 2 Then iki = 3
            If bir <> 3 Then GoTo Kisa

        End If
    End Sub
    ''' <summary>
    ''' Mirrors elver, but looks at karsi's cards. It flags karsi's card one or two below a top card
    ''' that neither seat holds, then plays this seat's lower card of that cins from the same
    ''' windows. Cards with koz True are allowed only when kacoldu exceeds 9.
    ''' </summary>
    Sub elverortak(ByVal karsi As Byte)
        Dim karty As Single
        Dim i As Integer
        System.Windows.Forms.Application.DoEvents()
        Dim kartx As Single
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        Dim pd, ped, ctd, cted As Byte
        pd = 0 : ped = 0 : ctd = 0 : cted = 0

        oynamadim = True


        For i = 14 To 2 Step -1
            ' A card with nerde 5 also counts as held by neither seat, so a played top card can
            ' flag karsi's card beneath it. Lower i overwrite earlier values, and the i - 2 line
            ' wins within one i.
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 1).nerde = karsi Then pd = i - 1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 2).nerde = karsi Then pd = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 27 To 15 Step -1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins Then ped = i - 1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 2).nerde = karsi And kagit(i - 2).cins = kagit(i).cins Then ped = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 40 To 28 Step -1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins Then ctd = i - 1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 2).nerde = karsi And kagit(i - 2).cins = kagit(i).cins Then ctd = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next
        For i = 53 To 41 Step -1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 1).nerde = karsi And kagit(i - 1).cins = kagit(i).cins Then cted = i - 1
            If kagit(i).nerde <> sirakimde And kagit(i).nerde <> karsi And kagit(i - 2).nerde = karsi And kagit(i - 2).cins = kagit(i).cins Then cted = i - 2
            If kagit(i).ciktimi = False Then Exit For
        Next

        Dim sayac As Integer
        Dim bir As Byte
        Dim iki As Byte
        bir = 0
        iki = 0

        If pd = 0 And ped = 0 And ctd = 0 And cted = 0 Then
        Else
            ' Three windows, bir 0 to 2, using the same offsets as elver; the loop ends when bir
            ' reaches 3.
            Do
                For sayac = 1 To 3 + bir * 2 + iki
                    For i = 49 + bir - sayac To 10 + bir - sayac Step -13
                        If kagit(i).nerde = sirakimde And (kagit(i).koz = False Or (kagit(i).koz = True And kacoldu > 9)) And (kagit(i).cins = kagit(ped).cins And kagit(i).deger < kagit(ped).deger And ped <> 0 Or kagit(i).cins = kagit(ctd).cins And kagit(i).deger < kagit(ctd).deger And ctd <> 0 Or kagit(i).cins = kagit(cted).cins And kagit(i).deger < kagit(cted).deger And cted <> 0 Or kagit(i).cins = kagit(pd).cins And kagit(i).deger < kagit(pd).deger And pd <> 0) Then
                            ortayaatilankagit = i : oadeger = kagit(i).deger : oacins = kagit(i).cins : geciciel = sirakimde
                            kagitlaryan(i).Visible = False
                            kagitlar(i).Visible = True
                            kagitlar(i).BringToFront()
                            kagitlar(i).Top = karty : kagitlar(i).Left = kartx
                            kagit(i).nerde = 5 : kagit(i).ciktimi = True
                            oynamadim = False
                            Exit Sub 'bulursa çıkıyor
                        End If
                    Next i
                Next sayac
                bir = bir + 1
                If bir = 2 Then iki = 3
            Loop Until bir = 3
        End If
    End Sub
    ''' <summary>
    ''' Looks for a cins other than kozuncinsi where karsi holds exactly one card and more than five
    ''' others are still unplayed. Then plays that cins's top unplayed card if this seat holds it,
    ''' or, if karsi holds it, this seat's lowest card near it.
    ''' </summary>
    Sub tektas(ByVal karsi As Byte)
        Dim kartx, karty As Single
        Dim i As Integer
        Dim n, p, risk, sontas As Byte
        Dim kupacs, maca0, karo0, sinek0, kupa0, macacs, karocs, sinekcs As Byte
        maca0 = 0 : karo0 = 0 : sinek0 = 0 : kupa0 = 0 : macacs = 0 : karocs = 0 : sinekcs = 0 : kupacs = 0
        risk = 0 : sontas = 0 : p = 0 : n = 0
        System.Windows.Forms.Application.DoEvents()
        If sirakimde = 2 Then
            kartx = 400 : karty = 196.666
        ElseIf sirakimde = 3 Then
            kartx = 356.666 : karty = 163.333
        ElseIf sirakimde = 4 Then
            kartx = 313.333 : karty = 196.666
        ElseIf sirakimde = 1 Then
            kartx = 356.666 : karty = 213.333
        End If

        oynamadim = True


        ' The ...0 counters count unplayed cards of the cins not held by karsi, this seat's
        ' included; the ...cs counters count karsi's cards of it. Both stay 0 for kozuncinsi.
        For i = 2 To 53
            If kozuncinsi <> 1 And kagit(i).ciktimi = False And kagit(i).cins = 1 And kagit(i).nerde <> karsi Then kupa0 = kupa0 + 1
            If kozuncinsi <> 1 And kagit(i).nerde = karsi And kagit(i).cins = 1 Then kupacs = kupacs + 1
            If kozuncinsi <> 2 And kagit(i).ciktimi = False And kagit(i).cins = 2 And kagit(i).nerde <> karsi Then karo0 = karo0 + 1
            If kozuncinsi <> 2 And kagit(i).nerde = karsi And kagit(i).cins = 2 Then karocs = karocs + 1
            If kozuncinsi <> 3 And kagit(i).ciktimi = False And kagit(i).cins = 3 And kagit(i).nerde <> karsi Then maca0 = maca0 + 1
            If kozuncinsi <> 3 And kagit(i).nerde = karsi And kagit(i).cins = 3 Then macacs = macacs + 1
            If kozuncinsi <> 4 And kagit(i).ciktimi = False And kagit(i).cins = 4 And kagit(i).nerde <> karsi Then sinek0 = sinek0 + 1
            If kozuncinsi <> 4 And kagit(i).nerde = karsi And kagit(i).cins = 4 Then sinekcs = sinekcs + 1
        Next
        ' Later lines overwrite earlier ones, so risk is the highest cins number that passes, or 0
        ' when none does.
        If kupacs = 1 And kupa0 > 5 Then risk = 1
        If karocs = 1 And karo0 > 5 Then risk = 2
        If macacs = 1 And maca0 > 5 Then risk = 3
        If sinekcs = 1 And sinek0 > 5 Then risk = 4

        ' Finds the highest unplayed index in block risk; for risk 2 the scan runs from 27 down to
        ' 15.
        For i = risk * 13 + 1 To risk * 13 - 11 Step -1
            If kagit(i).ciktimi = False Then sontas = i : Exit For
        Next

        ' n counts karsi's cards in the kozuncinsi block, for example indices 41 to 53 when
        ' kozuncinsi is 4.
        For i = kozuncinsi * 13 + 1 To kozuncinsi * 13 - 11 Step -1
            If kagit(i).nerde = sirakimde Then p = p + 1
            If kagit(i).nerde = karsi Then n = n + 1
        Next

        ' The top card is played only while karsi still holds at least one card of the kozuncinsi
        ' block.
        If sontas <> 0 And kagit(sontas).nerde = sirakimde And n > 0 Then
            'tekta üzerimizde olan ama elde kalması gereken koz dışındaki son tası da oyna
            ortayaatilankagit = sontas : oadeger = kagit(sontas).deger : oacins = kagit(sontas).cins : geciciel = sirakimde
            kagitlaryan(sontas).Visible = False
            kagitlar(sontas).Visible = True
            kagitlar(sontas).BringToFront()
            kagitlar(sontas).Top = karty : kagitlar(sontas).Left = kartx
            kagit(sontas).nerde = 5 : kagit(sontas).ciktimi = True
            oynamadim = False
            Exit Sub

        ElseIf sontas <> 0 And kagit(sontas).nerde = karsi Then
            ' Scans upward from deger - 2 below sontas and plays the first, and so the lowest,
            ' card this seat holds. With sontas 27 and a deger of 10 it tries 19 through 27.
            For i = sontas - kagit(sontas).deger + 2 To sontas
                If kagit(i).nerde = sirakimde Then
                    'tekta üzerimizde olan en küçük kart varsa onu oyna
                    ortayaatilankagit = i : oadeger = kagit(i).deger : oacins = kagit(i).cins : geciciel = sirakimde
                    kagitlaryan(i).Visible = False
                    kagitlar(i).Visible = True
                    kagitlar(i).BringToFront()
                    kagitlar(i).Top = karty : kagitlar(i).Left = kartx
                    kagit(i).nerde = 5 : kagit(i).ciktimi = True
                    oynamadim = False
                    Exit Sub
                End If
            Next i
        End If
    End Sub 'tek

End Class
