' Runs the bidding for a hand and then settles trump. Seats are asked in turn starting at elkimde:
' seat 1 answers through an InputBox, and seats 2 to 4 go through dusun. Each accepted bid raises
' the running high bid genel and records its seat in elialan, elikazanan and sirakimde. Another
' pass starts through GoTo basla while the first seat to bid is not the current high bidder,
' unless only one seat is still bidding. The winner's suit is then marked as trump on every card
' in kagit, the contract goes to the team labels, and a win by seat 3 may show that seat's hand.
Option Compare Text

Partial Class Form1
    Inherits System.Windows.Forms.Form

    Sub elkimeverildi()
        ' Any statement that raises an error, such as a failed conversion of InputBox text, is
        ' skipped and execution continues on the next line.
        On Error Resume Next
        ' Zero means nobody has bid yet; the test further down depends on this reset to detect a
        ' hand that nobody bid for.
        elialan = 0

        oyuncu(1).ismi = _Label1_0.Text
        oyuncu(2).ismi = _Label2_0.Text
        oyuncu(3).ismi = _Label3_0.Text
        oyuncu(4).ismi = _Label4_0.Text
        ' ben(1) to ben(4) is 1 while that seat is still bidding and 0 once it passes. kacapas
        ' counts the 1s. passayisi stores the first seat to make any bid and is not cleared when
        ' bidding restarts.
        Dim ben(4), kacapas As Byte, passayisi
        Dim istekli, odakla, fark, diagram, kapat
        ' False during the first pass, so every seat is asked; set True before each later pass so
        ' that only seats still bidding are asked.
        Dim kazan As Boolean
        ben(1) = 0
        ben(2) = 0
        ben(3) = 0
        ben(4) = 0

        ' Current highest bid; 0 while none has been made.
        Dim genel
        genel = 0

        passayisi = 0
        'arttirmaya gelen ilk kisiyi ortaye cikar
basla:
        ' Together with the loop over 1 to elkimde - 1, this asks each seat once per pass in table
        ' order, e.g. elkimde = 3 gives 3, 4, 1, 2.
        For istekli = elkimde To 4
            kacapas = ben(1) + ben(2) + ben(3) + ben(4)
            ' And binds tighter than Or, so this reads (kazan And ben(istekli) = 1 And kacapas >
            ' 1) Or Not kazan. In later passes a seat is asked only if it is still in and at least
            ' one other seat is too.
            If kazan And ben(istekli) = 1 And kazan And kacapas > 1 Or Not kazan Then
                If istekli = 1 Then _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                If istekli = 2 Then _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                If istekli = 3 Then _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                If istekli = 4 Then _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                WindowState = FormWindowState.Normal
                If istekli = 1 Then
kazan1:
                    ' A value over 13 is asked for again. A value not above genel offers to raise;
                    ' answering No keeps the low value, which the test below treats as a pass. An
                    ' entry of 0 also counts as a pass.
                    oyuncu(1).kacalır = InputBox("Lütfen alabileceğiniz el sayısını belirtiniz", "BaTTaK 2011", "")
                    If oyuncu(1).kacalır > 13 Then
                        oyuncu(1).kacalır = 0
                        MsgBox("13'den fazla el alamazsınız...Lütfen tekrar deneyin", MsgBoxStyle.Critical, "BaTTaK 2011")
                        GoTo kazan1
                    ElseIf oyuncu(1).kacalır > 0 And oyuncu(1).kacalır <= genel And genel > 0 Then
                        Dim cevap1
                        cevap1 = MsgBox("Eli almak istiyorsanız daha yüksek söylemelisiniz.Yükseltmek istiyor musunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "BaTTaK 2011")
                        If cevap1 = MsgBoxResult.Yes Then
                            GoTo kazan1
                        End If

                    End If
                End If
                ' Only computer seats get the pause, so their turns can be followed on screen.
                If istekli <> 1 Then
                    Delay(900)
                End If
                _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)

                ' The bid tested next is whatever oyuncu(istekli).kacalır holds after dusun
                ' returns.
                If istekli = 2 Or istekli = 3 Or istekli = 4 Then
                    dusun(istekli)
                End If
                ' A bid counts only if it beats genel and is at least 8; anything else is logged
                ' as a pass and takes the seat out.
                If oyuncu(istekli).kacalır > genel And oyuncu(istekli).kacalır > 7 Then

                    ben(istekli) = 1
                    ' Computer bids are capped: an opening bid at 8, and a later bid at one above
                    ' genel, e.g. genel 9 and a wish of 12 becomes 10. Seat 1 is never capped.
                    If genel = 0 And oyuncu(istekli).kacalır > 8 And istekli <> 1 Then oyuncu(istekli).kacalır = 8
                    If oyuncu(istekli).kacalır > genel + 1 And genel <> 0 And istekli <> 1 Then oyuncu(istekli).kacalır = genel + 1
                    ' When elkimde is 1, seat 4 speaks last in the pass and the same two caps are
                    ' applied again.
                    If elkimde = 1 And istekli = 4 And oyuncu(istekli).kacalır > genel And genel > 7 And istekli <> 1 Then oyuncu(istekli).kacalır = genel + 1
                    If elkimde = 1 And istekli = 4 And oyuncu(istekli).kacalır > 8 And genel < 8 And istekli <> 1 Then oyuncu(istekli).kacalır = 8
                    Text1.Text = oyuncu(istekli).ismi & " " & oyuncu(istekli).kacalır & " alırım dedi" & vbNewLine & Text1.Text
                    genel = oyuncu(istekli).kacalır
                    elialan = istekli
                    ' Set only on the first bid of the whole auction, because passayisi is never
                    ' reset back to 0.
                    If passayisi = 0 Then passayisi = istekli
                    elikazanan = istekli
                    sirakimde = istekli
                Else
                    ben(istekli) = 0
                    Text1.Text = oyuncu(istekli).ismi & " pas dedi" & vbNewLine & Text1.Text
                End If
            End If
        Next
        ' Wraps round to the seats before elkimde; there are none when elkimde is 1.
        If elkimde <> 1 Then
            For istekli = 1 To elkimde - 1
                kacapas = ben(1) + ben(2) + ben(3) + ben(4)
                If kazan And ben(istekli) = 1 And kazan And kacapas > 1 Or Not kazan Then
                    If istekli = 1 Then _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                    If istekli = 2 Then _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                    If istekli = 3 Then _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                    If istekli = 4 Then _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0&)
                    If istekli = 1 Then
kazan2:
                        oyuncu(1).kacalır = InputBox("Lütfen alabileceğiniz el sayısını belirtiniz", "BaTTaK 2011", "")
                        If oyuncu(1).kacalır > 13 Then
                            MsgBox("13'den fazla el alamazsınız...Lütfen tekrar deneyin", MsgBoxStyle.Critical, "BaTTaK 2011")
                            GoTo kazan2
                        ElseIf oyuncu(1).kacalır > 0 And oyuncu(1).kacalır <= genel And genel > 0 Then
                            Dim cevap2
                            cevap2 = MsgBox("Eli almak istiyorsanız daha yüksek söylemelisiniz.Yükseltmek istiyor musunuz?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "BaTTaK 2011")
                            If cevap2 = MsgBoxResult.Yes Then
                                GoTo kazan2
                            End If
                        End If
                    End If
                    If istekli <> 1 Then
                        Delay(900)
                    End If

                    _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                    _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                    _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                    _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0&)
                    If istekli = 2 Or istekli = 3 Or istekli = 4 Then
                        dusun(istekli)
                    End If
                    If oyuncu(istekli).kacalır > genel And oyuncu(istekli).kacalır > 7 Then
                        ben(istekli) = 1
                        If genel = 0 And oyuncu(istekli).kacalır > 8 And istekli <> 1 Then oyuncu(istekli).kacalır = 8
                        If oyuncu(istekli).kacalır > genel + 1 And genel <> 0 And istekli <> 1 Then oyuncu(istekli).kacalır = genel + 1
                        ' elkimde - 1 is the last seat of this pass, which gets the same caps as
                        ' seat 4 in the first loop.
                        If istekli = elkimde - 1 And oyuncu(istekli).kacalır > genel And genel > 7 And istekli <> 1 Then oyuncu(istekli).kacalır = genel + 1
                        If istekli = elkimde - 1 And oyuncu(istekli).kacalır > 8 And genel < 8 And istekli <> 1 Then oyuncu(istekli).kacalır = 8
                        Text1.Text = oyuncu(istekli).ismi & " " & oyuncu(istekli).kacalır & " alırım dedi" & vbNewLine & Text1.Text
                        genel = oyuncu(istekli).kacalır
                        elialan = istekli
                        If passayisi = 0 Then passayisi = istekli
                        elikazanan = istekli
                        sirakimde = istekli
                    Else
                        ben(istekli) = 0
                        Text1.Text = oyuncu(istekli).ismi & " pas dedi" & vbNewLine & Text1.Text
                    End If
                End If
            Next
        End If
        ' If exactly one seat is still bidding, passayisi is made equal to elialan so that no
        ' further pass is started.
        kacapas = ben(1) + ben(2) + ben(3) + ben(4)
        If kacapas = 1 Then passayisi = elialan
        Dim cevap
        ' The auction is replayed from basla while the first bidder is not the high bidder. If
        ' that first bidder is the human seat, it is asked instead, with No as the default button.
        If passayisi <> elialan And passayisi <> 1 Then
oynat:
            kazan = True
            GoTo basla
        ElseIf passayisi <> elialan And passayisi = 1 Then
            cevap = MsgBox(oyuncu(elialan).ismi & "" & " " & genel & " alırım dedi yülseltmek istiyor musunuz?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "BaTTaK 2011")
            If cevap = MsgBoxResult.Yes Then
                GoTo oynat
            End If
        End If
        Dim koz As Integer
        ' Nobody bid: the seat at elkimde takes the hand with 7. A computer seat shows its trump
        ' card. The jump skips storing genel, which is still 0.
        If elialan = 0 Then
            elialan = elkimde
            oyuncu(elialan).kacalır = 7
            elikazanan = elialan
            koz = oyuncu(elialan).kozu
            If elialan <> 1 Then
                kagitlarkoz(koz).Visible = True
            End If
            If elkimde = 1 Then MsgBox("Eli kimse almadığı için el size kaldı", MsgBoxStyle.Information, "BaTTaK 2011")
            GoTo kimyeverecek
        End If
        oyuncu(elialan).kacalır = genel
kimyeverecek:
        ' When seat 1 wins, the trump choices and Command1 are shown. Execution then waits here,
        ' processing UI events, until one of the four kagitlarkoz controls becomes visible.
        If elialan = 1 Then
            For odakla = 1 To 4
                kozsec(odakla).BorderStyle = BorderStyle.None
            Next
            _Image11_1.Visible = True
            _Image11_2.Visible = True
            _Image11_3.Visible = True
            _Image11_4.Visible = True
            Command1.Visible = True
            Do Until kagitlarkoz(1).Visible = True Or kagitlarkoz(2).Visible = True Or kagitlarkoz(3).Visible = True Or kagitlarkoz(4).Visible = True
                Application.DoEvents()
            Loop
        End If

        ' Runs whoever won. The human's trump is taken from the visible kagitlarkoz, and if
        ' several are visible the highest index wins.
        For odakla = 1 To 4
            If kagitlarkoz(odakla).Visible = True Then oyuncu(1).kozu = odakla
        Next
        For odakla = 1 To 4
            If elialan = odakla Then
                sirakimde = odakla
                koz = oyuncu(odakla).kozu
                kozuncinsi = koz
            End If
        Next
        ' Cards sit at kagit(2) to kagit(53). Each card whose cins matches the winning trump suit
        ' is flagged as trump, and that suit's trump image is brought to the front.
        For odakla = 1 To 4
            If koz = odakla Then
                For fark = 2 To 53
                    If kagit(fark).cins = odakla Then kagit(fark).koz = True
                Next
                kagitlarkoz(odakla).Visible = True
                kagitlarkoz(odakla).BringToFront()
            End If
        Next
        ' Seats 1 and 3 form one team and seats 2 and 4 the other, so the contract is written to
        ' both partners' labels.
        If elialan = 1 Or elialan = 3 Then
            _Label1_2.Text = oyuncu(elialan).kacalır
            _Label3_2.Text = oyuncu(elialan).kacalır
        ElseIf elialan = 2 Or elialan = 4 Then
            _Label2_2.Text = oyuncu(elialan).kacalır
            _Label4_2.Text = oyuncu(elialan).kacalır
        End If
        If elialan = 3 Then
            MsgBox("Eli ortağınız aldı. El sonuna kadar siz oynayamıyacaksınız", MsgBoxStyle.Information, "BaTTaK 2011")
            If CheckBox2.CheckState = CheckState.Checked Then
                Dim eh As Integer
                ' eh counts seat 3's cards, so the nth card found takes the position of the nth
                ' face-down image. All 13 face-down images are hidden again on every card moved.
                For diagram = 2 To 53
                    If kagit(diagram).nerde = 3 Then
                        eh = eh + 1
                        kagitlar(diagram).Top = kagitlarkapalidik(eh).Top
                        kagitlar(diagram).Left = kagitlarkapalidik(eh).Left
                        kagitlar(diagram).Visible = True
                        kagitlar(diagram).BringToFront()
                        For kapat = 1 To 13
                            kagitlarkapalidik(kapat).Visible = False
                        Next
                    End If
                Next
            End If
            ' Copies this form's slider value to Form4.Slider1, but only when seat 3 took the
            ' hand.
            Form4.Slider1.Value = Slider1.Value
        End If
    End Sub
End Class
