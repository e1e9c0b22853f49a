' Runs the table side of a four-seat card game whose 52 cards are indices 2 to 53 in four blocks
' of 13, with kagit(i).nerde holding the seat that owns each card. göster turns one seat's hand
' face up, chosen by elialan, and records the opposite seat in eliniacan. siraylaoyna steps
' sirakimde round the table, using elimdekartvarmi to learn whether that seat holds the led suit
' oacins, then lets kartat, neoynayayim or cak play for it. herkezatti counts the plays in a
' trick, and at four the trick is closed.
Option Compare Text

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each card is placed on the screen position of one face-down placeholder, and that
    ''' placeholder row is then hidden.
    ''' </summary>
    Sub göster()
        Dim aşağı, sirayi As Integer
        Dim i, ii As Integer
        ' Starts at 13 because it is incremented before use, so the first card of seat 4 lands on
        ' placeholder 14, the start of the 14 to 26 range.
        Dim aşağıya As Integer = 13

        Application.DoEvents()
        Dim sagakacisaç As Integer = 5

        For i = 2 To 53
            If elialan = 1 Or sagakacisaç = 1 Then 'Aşağı atıyorsak VVVVVVVVVVVVVVVVVVVVVVVVVVVV
                If kagit(i).nerde = 3 Then 'eli ise aşağı açacağız VVVVVVVVVVVVVVVVVVVVVVVVVVVV
                    aşağı = aşağı + 1
                    ' Slots fill from the end. The first seat-3 card found, which has the lowest
                    ' index, takes slot 13, the next takes slot 12, and so on.
                    kagitlar(i).Top = kagitlarkapalidik(14 - aşağı).Top
                    kagitlar(i).Left = kagitlarkapalidik(14 - aşağı).Left
                    kagitlar(i).Visible = True
                    kagitlar(i).BringToFront()
                    For ii = 1 To 13
                        kagitlarkapalidik(ii).Visible = False
                    Next
                End If
            End If
            ' elialan 4 lays out seat 2's hand on kagitlaryan slots 1 to 13 in ascending card
            ' order, because sirayi starts at 0.
            If elialan = 4 Or sagakacisaç = 1 Then 'Aşağı atıyorsak VVVVVVVVVVVVVVVVVVVVVVVVVVVV
                If kagit(i).nerde = 2 Then 'eli ise aşağı açacağız VVVVVVVVVVVVVVVVVVVVVVVVVVVV
                    sirayi = sirayi + 1
                    kagitlaryan(i).Top = kagitlarkapaliyan(sirayi).Top
                    kagitlaryan(i).Left = kagitlarkapaliyan(sirayi).Left
                    kagitlaryan(i).Visible = True
                    kagitlaryan(i).BringToFront()
                    For ii = 1 To 13
                        kagitlarkapaliyan(ii).Visible = False
                    Next
                End If
            End If

            If elialan = 2 Or sagakacisaç = 1 Then 'Yukarı atıyorsak ΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛ
                If kagit(i).nerde = 4 Then 'eli ise yukarıya açacağız ΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛΛ
                    aşağıya = aşağıya + 1
                    kagitlaryan(i).Top = kagitlarkapaliyan(aşağıya).Top
                    kagitlaryan(i).Left = kagitlarkapaliyan(aşağıya).Left
                    kagitlaryan(i).Visible = True
                    kagitlaryan(i).BringToFront()
                    For ii = 14 To 26
                        kagitlarkapaliyan(ii).Visible = False
                    Next
                End If
            End If
        Next

        ' The recorded seat is always the one across the table: 1 and 3 swap, and 2 and 4 swap.
        ' For elialan 3 no hand is laid out above, but eliniacan still becomes 1.
        If elialan = 1 Then eliniacan = 3
        If elialan = 2 Then eliniacan = 4
        If elialan = 3 Then eliniacan = 1
        If elialan = 4 Then eliniacan = 2
    End Sub

    ''' <summary>
    ''' Sets cakabilir to False when the current seat owns at least one card of suit oacins, and to
    ''' True when it owns none. For example, oacins 2 with seat 3 owning card 20 gives False. If
    ''' oacins is outside 1 to 4, the flag keeps its previous value.
    ''' </summary>
    Sub elimdekartvarmi()
        Application.DoEvents()
        Dim sayi As Object = 0
        Dim i As Object
        Select Case oacins
            Case 1
                For i = 2 To 14
                    If kagit(i).nerde = sirakimde Then oyuncu(sirakimde).cakabilir = False : sayi = 1
                Next
                If sayi = 0 Then oyuncu(sirakimde).cakabilir = True
                Application.DoEvents()
            Case 2
                For i = 15 To 27
                    If kagit(i).nerde = sirakimde Then oyuncu(sirakimde).cakabilir = False : sayi = 1
                Next
                If sayi = 0 Then oyuncu(sirakimde).cakabilir = True
            Case 3
                For i = 28 To 40
                    If kagit(i).nerde = sirakimde Then oyuncu(sirakimde).cakabilir = False : sayi = 1
                Next
                If sayi = 0 Then oyuncu(sirakimde).cakabilir = True
            Case 4
                For i = 41 To 53
                    If kagit(i).nerde = sirakimde Then oyuncu(sirakimde).cakabilir = False : sayi = 1
                Next
                If sayi = 0 Then oyuncu(sirakimde).cakabilir = True
        End Select
    End Sub

    Sub siraylaoyna()
        Dim i, i0 As Object
        ' With this in force, a call that fails is skipped and the next line runs.
        On Error Resume Next
        Application.DoEvents()
        Dim ikili As Int16 = 2
200:
        ' Each pass through label 200 turns all four names black, then paints only the seat to
        ' move in &HC0.
        _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        If sirakimde = 1 Then _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0)
        If sirakimde = 2 Then _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0)
        If sirakimde = 3 Then _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0)
        If sirakimde = 4 Then _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0)
        ' Seat 1 is handed back with yeni = True unless elialan is 3. In that case ikili drops to
        ' 1, so the loop below also plays seat 1, and ikili stays 1 for the rest of this call.
        If sirakimde = 1 And elialan <> 3 Then yeni = True : Exit Sub
        If sirakimde = 1 And elialan = 3 Then ikili = 1 'bu kisim biten eli açarken yapıyor..
        If elialan = 1 And sirakimde = 3 Then yeni = True : Exit Sub
        If eliniacan = sirakimde Then elacanoynadi = True
500:
        ' Only the pass where i equals sirakimde does anything. Seats below ikili are never played
        ' by this loop.
        For i = ikili To 4
            If sirakimde = i Then
                ' The trick's leader skips the check, so its cakabilir keeps the value last stored
                ' for it.
                If elikazanan <> i Then
                    elimdekartvarmi()
                End If

                ' False means the seat holds the led suit, so kartat plays within the bounds set
                ' in say. If ortayaatilankagit is outside 2 to 53, no line matches and nothing is
                ' played.
                If oyuncu(i).cakabilir = False Then
                    ' The suit bounds come from the card in the middle. For card 20 the range is
                    ' 15 to 27, so as is 27, bacak is 24 and ikili is 15.
                    If ortayaatilankagit > 1 And ortayaatilankagit < 15 Then _
       say.as = 14 : say.papaz = 13 : say.kiz = 12 : say.bacak = 11 : say.ikili = 2 : kartat()
                    If ortayaatilankagit > 14 And ortayaatilankagit < 28 Then _
       say.as = 27 : say.papaz = 26 : say.kiz = 25 : say.bacak = 24 : say.ikili = 15 : kartat()
                    If ortayaatilankagit > 27 And ortayaatilankagit < 41 Then _
       say.as = 40 : say.papaz = 39 : say.kiz = 38 : say.bacak = 37 : say.ikili = 28 : kartat()
                    If ortayaatilankagit > 40 And ortayaatilankagit < 54 Then _
       say.as = 53 : say.papaz = 52 : say.kiz = 51 : say.bacak = 50 : say.ikili = 41 : kartat()
                    herkezatti = herkezatti + 1
                    ' The fourth play closes the trick. After the 13th trick, the deal moves one
                    ' seat on, with 4 wrapping to 1, and elbaslat starts a new hand.
                    If herkezatti = 4 Then
                        kartsirala()
                        elikimaldi()
                        If kacoldu = 13 Then
                            If elkimde = 4 Then
                                elkimde = 1
                            Else
                                elkimde = elkimde + 1
                            End If
                            elbaslat()
                        End If
                        GoTo 150
                    Else
                        GoTo 60
                    End If
                Else
                    ' A non-leader reaching this branch has no card of the led suit, so cak plays
                    ' for it.
                    If elikazanan = sirakimde Then
                        neoynayayim()

                        kartsirala()

                        ' After the pause, all four suit markers are hidden and only the one for
                        ' the suit now led is shown again.
                        Delay(Slider1.Value)
                        For i0 = 1 To 4 : kagitlaroyun(i0).Visible = False : Next
                        ' oacins 0 means no suit was led. The call then ends before herkezatti is
                        ' counted.
                        If oacins = 0 Then Exit Sub
                        kagitlaroyun(oacins).Visible = True

                    Else
                        cak()
                    End If

                    herkezatti = herkezatti + 1
                    If herkezatti = 4 Then
                        kartsirala()
                        elikimaldi()
                        If kacoldu = 13 Then
                            If elkimde = 4 Then
                                elkimde = 1
                            Else
                                elkimde = elkimde + 1
                            End If
                            elbaslat()
                        End If
                        GoTo 150
                    Else
                        GoTo 60
                    End If
                End If
            End If
        Next
60:
        ' With elialan 1, reaching seat 3 moves the highlight to that seat and returns. Otherwise
        ' seat 5 wraps to 1 and play loops back to label 200.
        sirakimde = sirakimde + 1
        If elialan = 1 And sirakimde = 3 Then
            _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
            _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&HC0)
            Exit Sub
        End If
        If sirakimde > 4 Then sirakimde = 1
        GoTo 200
150:
        _Label1_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label2_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label3_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        _Label4_0.ForeColor = System.Drawing.ColorTranslator.FromOle(&H0)
        ' The trick's winner, set by elikimaldi, leads the next one.
        GoTo 200
    End Sub


End Class
