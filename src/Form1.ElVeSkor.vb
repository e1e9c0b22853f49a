' Runs the trick and hand flow of a four-seat trump card game, keeping all state in shared Form1
' fields; seats 1 and 3 play as one team and seats 2 and 4 as the other. cak plays one card for
' the seat in sirakimde, and elikimaldi credits the finished trick to geciciel and clears the
' per-trick state. After the thirteenth trick, skor settles the hand against the numbers in the
' _LabelN_2 texts. elbaslat clears the counters and starts a new hand by dealing. Card slots 2 to
' 53 are used in four blocks of 13, and nerde holds the owning seat, or 5 once a card is on the
' table.
Option Compare Text

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Closes the current trick for the seat in geciciel, which must already hold the trick's
    ''' winner. Each branch updates both partners' labels so they show the team total and, in
    ''' brackets, that seat's own count. For example, seat 1 with 4 tricks and seat 3 with 2 shows
    ''' "6 (4)" and "6 (2)".
    ''' </summary>
    Sub elikimaldi()
        elacanoynadi = False
        If geciciel = 1 Then
            oyuncu(1).kacaldi += 1
            _Label1_1.Text = (oyuncu(1).kacaldi + oyuncu(3).kacaldi) & " (" & oyuncu(1).kacaldi & ")"
            _Label3_1.Text = (oyuncu(1).kacaldi + oyuncu(3).kacaldi) & " (" & oyuncu(3).kacaldi & ")"
            ' elialankacaldi counts tricks for the whole team of elialan, not just elialan's own
            ' seat, so skor can compare the team's result with the bid.
            If elialan = 1 Or elialan = 3 Then
                elialankacaldi = elialankacaldi + 1
            End If
            ' Item 0 of each seat's list box keeps a running trick count, read back through Val.
            ListBox4.Items(0) = Val(ListBox4.Items(0)) + 1
        ElseIf geciciel = 2 Then
            oyuncu(2).kacaldi += 1
            _Label2_1.Text = (oyuncu(2).kacaldi + oyuncu(4).kacaldi) & " (" & oyuncu(2).kacaldi & ")"
            _Label4_1.Text = (oyuncu(2).kacaldi + oyuncu(4).kacaldi) & " (" & oyuncu(4).kacaldi & ")"
            If elialan = 2 Or elialan = 4 Then elialankacaldi = elialankacaldi + 1
            ListBox6.Items(0) = Val(ListBox6.Items(0)) + 1

        ElseIf geciciel = 3 Then
            oyuncu(3).kacaldi += 1
            _Label3_1.Text = (oyuncu(1).kacaldi + oyuncu(3).kacaldi) & " (" & oyuncu(3).kacaldi & ")"
            _Label1_1.Text = (oyuncu(1).kacaldi + oyuncu(3).kacaldi) & " (" & oyuncu(1).kacaldi & ")"
            If elialan = 1 Or elialan = 3 Then elialankacaldi = elialankacaldi + 1
            ListBox5.Items(0) = Val(ListBox5.Items(0)) + 1
        ElseIf geciciel = 4 Then
            oyuncu(4).kacaldi += 1
            _Label4_1.Text = (oyuncu(2).kacaldi + oyuncu(4).kacaldi) & " (" & oyuncu(4).kacaldi & ")"
            _Label2_1.Text = (oyuncu(2).kacaldi + oyuncu(4).kacaldi) & " (" & oyuncu(2).kacaldi & ")"
            If elialan = 2 Or elialan = 4 Then elialankacaldi = elialankacaldi + 1
            ListBox7.Items(0) = Val(ListBox7.Items(0)) + 1
        End If
        ' Hides every card already marked as played, which clears the table images of this trick.
        For kagits As Integer = 2 To 53
            If kagit(kagits).ciktimi = True Then kagitlar(kagits).Visible = False
        Next
        kacoldu += 1
        ' Thirteen tricks end a hand; skor may set king, and in that case dagit is called at once.
        If kacoldu = 13 Then
            skor()
            If king = True Then dagit()
        End If
        ' The trick winner leads the next trick.
        sirakimde = geciciel
        elikazanan = geciciel

        ' These resets must come after the winner is recorded. Otherwise the next trick would
        ' start with the old led suit, the old best trump and old cakabilir flags.
        ortayaatilankagit = 0
        herkezatti = 0
        For oyncc As Integer = 1 To 4
            oyuncu(oyncc).cakabilir = True
        Next
        oadeger = 0
        oacins = 0
        cakankozundegeri = 0

        For kgts As Integer = 1 To 4
            kagitlaroyun(kgts).Visible = False
        Next

        yukselt = False
    End Sub
    ''' <summary>
    ''' Plays a trump or the lowest discard for the seat in sirakimde. The card is placed at that
    ''' seat's table position, and the method leaves after one card through Exit Sub. If the seat
    ''' holds no card in slots 2 to 53, nothing is played.
    ''' </summary>
    Sub cak()

        Dim karty As Single
        Dim kartx As Single
        ' Table offsets by seat: seat 1 lower centre, seat 3 upper centre, seats 2 and 4 to the
        ' right and left. Any other value leaves both at 0.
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
        Dim gitsin As Integer
        ' gitsin is rewritten for every trump in the hand, so its final value comes from the last
        ' such card in index order. It is 5 when that card's deger beats cakankozundegeri, 1 when
        ' it does not, and 0 when the seat has no trump.
        For kagits As Integer = 2 To 53
            If kagit(kagits).koz = True And kagit(kagits).nerde = sirakimde Then
                gitsin = 1
                If kagit(kagits).deger > cakankozundegeri Then gitsin = 5

            End If
        Next
        If gitsin = 5 Then
            For kagits As Integer = 2 To 53
                If kagit(kagits).koz = True And kagit(kagits).nerde = sirakimde Then
                    ' Plays the lowest-indexed trump that beats the best trump so far. This seat
                    ' becomes geciciel, the current trick holder, and its value becomes the new
                    ' bar.
                    If kagit(kagits).deger > cakankozundegeri Then
                        geciciel = sirakimde
                        cakankozundegeri = kagit(kagits).deger

                        ' oadeger is set to 15 once a trump takes the trick.
                        oadeger = 15

                        kagitlaryan(kagits).Visible = False
                        kagitlar(kagits).Visible = True
                        kagitlar(kagits).BringToFront()
                        kagitlar(kagits).Top = karty
                        kagitlar(kagits).Left = kartx

                        kagit(kagits).nerde = 5
                        kagit(kagits).ciktimi = True
                        ' Records that this seat trumped the led suit oacins.
                        oyuncu(sirakimde).cakar(oacins) = True
                        kartsirala()
                        ' Pauses for the slider's value so the play can be seen.
                        Delay(Slider1.Value)
                        Exit Sub
                    End If
                End If
            Next
        ElseIf gitsin = 1 Then
            ' Plays the first trump found without taking over the trick, so geciciel and
            ' cakankozundegeri stay as they were.
            For kagits As Integer = 2 To 53
                If kagit(kagits).koz = True And kagit(kagits).nerde = sirakimde Then
                    kagitlaryan(kagits).Visible = False
                    kagitlar(kagits).Visible = True
                    kagitlar(kagits).BringToFront()
                    kagitlar(kagits).Top = karty
                    kagitlar(kagits).Left = kartx

                    kagit(kagits).nerde = 5
                    kagit(kagits).ciktimi = True
                    oyuncu(sirakimde).cakar(oacins) = True
                    kartsirala()
                    Delay(Slider1.Value)
                    Exit Sub

                End If
            Next
        End If


        ' Picks the lowest rank offset first across all four suit blocks. For example, offset 2
        ' checks slots 2, 15, 28 and 41 before offset 3 checks 3, 16, 29 and 42.
        For kagits As Integer = 2 To 14
            For kgt As Integer = 0 To 39 Step +13
                If kagit(kagits + kgt).nerde = sirakimde And kagit(kagits + kgt).koz = False Then
                    kagitlaryan(kagits + kgt).Visible = False
                    kagitlar(kagits + kgt).Visible = True
                    kagitlar(kagits + kgt).BringToFront()

                    kagitlar(kagits + kgt).Top = karty
                    kagitlar(kagits + kgt).Left = kartx
                    kagit(kagits + kgt).nerde = 5
                    kagit(kagits + kgt).ciktimi = True
                    ' A discard marks the seat as not trumping the led suit.
                    oyuncu(sirakimde).cakar(oacins) = False
                    kartsirala()
                    Delay(Slider1.Value)
                    Exit Sub
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Starts a hand. The order matters: counters are cleared before dagit deals, then
    ''' elkimeverildi, göster and siraylaoyna run on the dealt cards.
    ''' </summary>
    Sub elbaslat()
        Application.DoEvents()
        kacoldu = 0
        sirakimde = 0
        dagit()
        elkimeverildi()
        göster()
        siraylaoyna()
    End Sub
    ''' <summary>
    ''' Settles one hand. The team holding elialan is compared with the number in its _LabelN_2
    ''' text. If it falls short, it loses that number; otherwise it gains its trick count. The other
    ''' team always gains its own tricks.
    ''' </summary>
    Sub skor()
        Application.DoEvents()
        ' OLE colour 0 is black; this clears any highlighting left from the last hand.
        _Label1_0.ForeColor = ColorTranslator.FromOle(0)
        _Label2_0.ForeColor = ColorTranslator.FromOle(0)
        _Label3_0.ForeColor = ColorTranslator.FromOle(0)
        _Label4_0.ForeColor = ColorTranslator.FromOle(0)
        Text1.Text = ""
        ' Shows each team as the first letters of its two players' names, so those label texts
        ' must not be empty.
        Label11.Text = _Label1_0.Text.Chars(0) & "-" & _Label3_0.Text.Chars(0)
        Label12.Text = _Label2_0.Text.Chars(0) & "-" & _Label4_0.Text.Chars(0)
        If elialan = 1 Or elialan = 3 Then
            ' For example, with a bid of 8 and 6 tricks taken: ListBox2 gets "-8" and topskor1
            ' drops by 8. If the other team took 7 tricks, ListBox3 gets "7".
            If elialankacaldi < Val(_Label1_2.Text) Then
                If elialan = 1 Then ListBox4.Items(2) = _
                Val(ListBox4.Items(2)) - Val(_Label1_2.Text)
                If elialan = 3 Then ListBox5.Items(2) = _
                Val(ListBox5.Items(2)) - Val(_Label1_2.Text)
                ListBox2.Items.Add("-" & Val(_Label1_2.Text))
                topskor1 -= Val(_Label1_2.Text)
                ListBox3.Items.Add(CType((oyuncu(2).kacaldi + oyuncu(4).kacaldi), String))
                topskor2 = topskor2 + oyuncu(2).kacaldi + oyuncu(4).kacaldi
            ElseIf elialankacaldi >= Val(_Label1_2.Text) Then
                ' Meeting or beating the number credits every trick taken, so 9 tricks on a bid of
                ' 8 adds 9.
                If elialan = 1 Then ListBox4.Items(1) = _
                Val(ListBox4.Items(1)) + elialankacaldi
                If elialan = 3 Then ListBox5.Items(1) = _
                Val(ListBox5.Items(1)) + elialankacaldi
                ListBox2.Items.Add(CType(elialankacaldi, String))

                topskor1 += elialankacaldi
                ListBox3.Items.Add(CType((oyuncu(2).kacaldi + oyuncu(4).kacaldi), String))
                topskor2 = topskor2 + oyuncu(2).kacaldi + oyuncu(4).kacaldi
            End If
        End If
        If elialan = 2 Or elialan = 4 Then
            If elialankacaldi < Val(_Label2_2.Text) Then
                If elialan = 2 Then ListBox6.Items(2) = _
                Val(ListBox6.Items(2)) - Val(_Label2_2.Text)
                If elialan = 4 Then ListBox7.Items(2) = _
                Val(ListBox7.Items(2)) - Val(_Label2_2.Text)
                ListBox3.Items.Add("-" & Val(_Label2_2.Text))
                topskor2 -= Val(_Label2_2.Text)
                ListBox2.Items.Add(CType((oyuncu(1).kacaldi + oyuncu(3).kacaldi), String))
                topskor1 = topskor1 + oyuncu(1).kacaldi + oyuncu(3).kacaldi
            ElseIf elialankacaldi >= Val(_Label2_2.Text) Then
                If elialan = 2 Then ListBox6.Items(1) = _
                Val(ListBox6.Items(1)) + elialankacaldi
                If elialan = 4 Then ListBox7.Items(1) = _
                Val(ListBox7.Items(1)) + elialankacaldi
                ListBox3.Items.Add(CType(elialankacaldi, String))
                topskor2 += elialankacaldi
                ListBox2.Items.Add(CType((oyuncu(1).kacaldi + oyuncu(3).kacaldi), String))
                topskor1 = topskor1 + oyuncu(1).kacaldi + oyuncu(3).kacaldi
            End If
        End If
        Application.DoEvents()
        ' All 13 tricks to the team holding elialan sets king, and the totals labels are left
        ' unchanged. The message differs when geciciel is seat 1.
        If elialankacaldi = 13 Then
            If geciciel <> 1 Then MsgBox(oyuncu(elialan).ismi & " King yaptı!!! Artık oyun devam etmez!", MsgBoxStyle.Exclamation, "BaTTaK 2011")
            If geciciel = 1 Then MsgBox("Mükemmel oynadın ve king yaptın!!! Artık oyun devam etmez!", MsgBoxStyle.Exclamation, "BaTTaK 2011")
            king = True
        Else
            Label13.ForeColor = ColorTranslator.FromOle(0)
            Label14.ForeColor = ColorTranslator.FromOle(0)
            Label13.Text = CStr(topskor1)
            Label14.Text = CStr(topskor2)

            ' OLE colour 255 is red, which marks the leading team; on a tie both stay black.
            If topskor1 > topskor2 Then Label13.ForeColor = ColorTranslator.FromOle(255)
            If topskor1 < topskor2 Then Label14.ForeColor = ColorTranslator.FromOle(255)
        End If

    End Sub

End Class
