' Chooses and plays one card for the computer seat sirakimde: kartat follows the trick's suit
' oacins, and kozcek leads from the trump suit kozuncinsi. Both read the shared kagit array
' (deger, cins, owner seat nerde, played flag ciktimi) and the trick state ortayaatilankagit,
' oadeger and geciciel. Each play hides kagitlaryan(i), shows kagitlar(i) at a seat-dependent
' table spot, and sets nerde to 5, which no seat uses, and ciktimi to True. The code treats a suit
' c as 13 consecutive indices from c*13-11 to c*13+1, with deger rising by one per index. kartat
' tries a fixed order of rules and leaves after the first card it plays, while kozcek reports
' through oynamadim whether it played.
Option Compare Text
Partial Friend Class Form1

	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rules run from the most specific to the most general; herkezatti = 3 skips all of them and
	''' goes straight to sonkartlar.
	''' </summary>
	Sub kartat()
		Dim i As Integer
		Dim kartx As Single
		Dim karty As Single
		Dim bulsira As Boolean = False
		' The seat number picks the table spot the played card moves to; any other sirakimde
		' leaves both coordinates at 0.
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

		' sirakarsi is the other seat of the elialan/eliniacan pair when sirakimde is one of them,
		' and 0 otherwise; rules below use it to avoid overtaking that seat.
		Dim sirakarsi As Byte = 0
		If elialan = sirakimde Then
			sirakarsi = eliniacan
		ElseIf eliniacan = sirakimde Then
			sirakarsi = elialan
		End If

		oyuncu(sirakimde).cakar(oacins) = False

		' Walks suit oacins from the top down and stops at the highest unplayed card whose deger
		' is above both 4 and oadeger; say.ikili = i - deger + 2 is the suit's deger-2 card, e.g.
		' i = 27 with deger 14 gives 15. bulsira ends True only when no index matched, and then
		' say keeps its earlier values.
		For i = (oacins * 13 + 1) To oacins * 13 - 11 Step -1
			'2liklerin baslama indisi azalis
			If Not kagit(i).ciktimi And kagit(i).deger > 4 And kagit(i).deger > oadeger Then
				say.as = i
				say.papaz = i - 1
				say.kiz = i - 2
				say.bacak = i - 3
				say.ikili = i - kagit(say.as).deger + 2
				bulsira = False
				Exit For
			End If
			bulsira = True
		Next
		' When nothing can beat oadeger, or oadeger is 14 or 15, the lowest held card in the range
		' is dropped without touching ortayaatilankagit, oadeger or geciciel, so the current trick
		' leader stands.
		If bulsira Or oadeger = 14 Or oadeger = 15 Then
			For i = say.ikili To say.as
				If kagit(i).nerde = sirakimde Then
					kagitlaryan(i).Visible = False
					kagitlar(i).Visible = True
					kagitlar(i).BringToFront()
					kagitlar(i).Top = karty
					kagitlar(i).Left = kartx
					kagit(i).nerde = 5
					kagit(i).ciktimi = True
					kartsirala()
					Delay(Slider1.Value)
					Exit Sub
				End If
				Application.DoEvents()
			Next
		End If
		If herkezatti <> 3 Then
			'önce karşıya atılan hayat kartları görmek için önce as sonra papan
			If kagit(say.as).nerde = sirakimde And kagit(say.papaz).nerde = sirakarsi And herkezatti = 1 Then
				For i = ortayaatilankagit To say.as
					If kagit(i).nerde = sirakimde Then
						ortayaatilankagit = i
						oadeger = kagit(i).deger
						geciciel = sirakimde
						kagitlaryan(i).Visible = False
						kagitlar(i).Visible = True
						kagitlar(i).BringToFront()
						kagitlar(i).Top = karty
						kagitlar(i).Left = kartx
						kagit(i).nerde = 5
						kagit(i).ciktimi = True
						kartsirala()
						Delay(Slider1.Value)
						Exit Sub
					End If
				Next
			End If
			'eğer rakibin elinde hayat yoksa
			If kagit(say.as).nerde = sirakimde And kagit(say.kiz).nerde <> sirakimde And oadeger < 6 And kagit(say.as).deger = 14 And sirakarsi = 0 And herkezatti = 1 Then
				' rastgele starts in 0..10, and the card is played only if it beats acmasiyuksek,
				' which rises with the number of own cards in the range (3 gives 4.5, 4 gives 6.5,
				' 5 gives 11, which Rnd()*10 never exceeds).
				Dim rastgele As Single
				Randomize()
				rastgele = Rnd() * 10
				Dim sivribu As Byte = 0
				Dim sirakacmasi As Byte = 0
				Dim neredeki As Byte = 0
				Dim sirakacmayok As Byte = 0
				Dim elacandaki As Byte = 0
				Dim acmasiyuksek As Single = 3.5
				For i = say.ikili To say.as
					If Not kagit(i).ciktimi Then
						sivribu += 1
					End If
					If kagit(i).nerde = sirakimde Then
						'sirada olanın boy attığı kartları tespit ediyor
						sirakacmasi += 1
					End If
					If kagit(i).nerde = eliniacan And elacanoynadi Then
						'elde kalan kartları görmek için eliniacandaki kartlarına bakıyor
						elacandaki += 1
					End If
					If kagit(i).nerde = eliniacan And Not elacanoynadi And kagit(i).deger < 10 Then
						'sirada olmayanın elindeki sirada olan kartlaya sırasına göre  atıyor bylm.
						'neredeki yukardaki stamenta bir kart bulup onu saklıyor 
						neredeki = i
						sirakacmayok += 1
					End If
				Next
				elacandaki += sirakacmasi
				' Forcing 4 passes only the default 3.5 threshold, and sirakacmayok = 1 forces 0,
				' which blocks the play in every case; e.g. sirakacmasi 3 with rastgele 5.2 beats
				' 4.5 and plays.
				If sirakacmasi = 2 Or kagit(neredeki).deger < 9 Then
					rastgele = 4
				End If
				If sirakacmayok = 1 Then    'sirada olmayanın sirada olan kartı 1 se sırasına göre karşıya atır
					rastgele = 0
				End If
				If sirakacmasi = 3 Then	'sirada kaç tane kart varsa ortaya atacağı deger adna göre artar
					acmasiyuksek = 4.5
				End If
				If sirakacmasi = 4 Then
					acmasiyuksek = 6.5
				End If
				If sirakacmasi = 5 Then
					acmasiyuksek = 11
				End If
				' Besides the random test, it needs more than 11 unplayed cards between say.ikili
				' and say.as.
				If rastgele > acmasiyuksek And sivribu > 11 Then
					' Plays the lowest held card from ortayaatilankagit upward and sets yukselt,
					' which the later queen rule needs before it can fire.
					For i = ortayaatilankagit To say.as
						If kagit(i).nerde = sirakimde Then
							ortayaatilankagit = i
							oadeger = kagit(i).deger
							geciciel = sirakimde
							kagitlaryan(i).Visible = False
							kagitlar(i).Visible = True
							kagitlar(i).BringToFront()
							kagitlar(i).Top = karty
							kagitlar(i).Left = kartx
							kagit(i).nerde = 5
							kagit(i).ciktimi = True
							yukselt = True
							kartsirala()
							Delay(Slider1.Value)
							Exit Sub
						End If
					Next
				End If
			End If

			' Only when eliniacan sits right after sirakimde (4 wraps to 1). Each card eliniacan
			' holds resets the value, and the last one met is the highest, so it ends as 0 for
			' none, as that card's deger if it beats oadeger, and as 1 otherwise.
			Dim ortayadushmankarti As Byte = 0
			'sıradaki oyuncu diğeri tarafından tutulmuş kartlardann ortaya atıyor
			If eliniacan = sirakimde + 1 Or (sirakimde = 4 And eliniacan = 1) Then
				For i = say.ikili To say.as
					If kagit(i).nerde = eliniacan Then
						ortayadushmankarti = 1
						If kagit(i).deger > oadeger Then
							ortayadushmankarti = kagit(i).deger
						End If
					End If
					Application.DoEvents()
				Next

				If ortayadushmankarti = 0 Then
					'ra hiçSK karşı karta karşı cikmayacak koscek için
					For i = 2 To 53
						If kagit(i).nerde = eliniacan And kagit(i).koz Then
							GoTo sonkartlar
						End If
					Next
				End If
				If ortayadushmankarti = 0 Then ortayadushmankarti = 1 'ilk önce üstünlğü göremek için1 değerini verdik
				' With ortayadushmankarti 1, the lowest held card from ortayaatilankagit is played
				' even if it does not beat oadeger; otherwise the card must top eliniacan's best,
				' e.g. 11 needs 12 or more.
				For i = ortayaatilankagit To say.as
					If kagit(i).nerde = sirakimde And (ortayadushmankarti > 1 And kagit(i).deger > ortayadushmankarti Or ortayadushmankarti = 1) Then
						ortayaatilankagit = i
						oadeger = kagit(i).deger
						geciciel = sirakimde
						kagitlaryan(i).Visible = False
						kagitlar(i).Visible = True
						kagitlar(i).BringToFront()
						kagitlar(i).Top = karty
						kagitlar(i).Left = kartx
						kagit(i).nerde = 5
						kagit(i).ciktimi = True
						kartsirala()
						Delay(Slider1.Value)
						Exit Sub
					Else
						Application.DoEvents()
					End If
				Next
				' If nothing was played and eliniacan's card still beats oadeger, the remaining
				' rules are skipped in favour of sonkartlar.
				If oadeger < ortayadushmankarti Then GoTo sonkartlar
			End If
			Dim kartpassmi As Byte = 0
			Dim bunupass As Byte = 0
			'sikintiya düştü bu yüzden ortasya atıyor
			If eliniacan = sirakimde - 1 Or (sirakimde = 1 And eliniacan = 4) Then
				For i = say.ikili To say.as
					If kagit(i).nerde = eliniacan And kagit(i).deger > oadeger Then
						bunupass = i
					End If
					Application.DoEvents()
				Next
				'eliniacanın dusmani kartı varsa onu ortaya atar ve off.et odeğerini eliniza gore ver
				For i = ortayaatilankagit To say.as
					If i <> ortayaatilankagit And kagit(i).nerde <> sirakimde And kagit(i).nerde <> eliniacan And Not kagit(i).ciktimi Then
						kartpassmi = i
					End If
					Application.DoEvents()
				Next
				'passlediği kart indisini bulamış olduğu iin dusmanların ben yukarıdaki passlyorumdan kurtulamadım
				'sırada olmayanın passlediği dusmanın elindeki kart la aynı anda passldığı
				'kartları elinda varmı diye ksmaya gidildi iken elindeki kartlardan ilkini ortaya atarsa
				'hiçbirşey olmadı bunun sonuca bağlayalım diye burayı yaptık
				If kartpassmi <> 0 Then
					' Plays the lowest held card above oadeger at or after kartpassmi, so held
					' cards below that outstanding card are passed over.
					For i = kartpassmi To say.as
						If kagit(i).nerde = sirakimde And kagit(i).deger > oadeger Then
							ortayaatilankagit = i
							oadeger = kagit(i).deger
							geciciel = sirakimde
							kagitlaryan(i).Visible = False
							kagitlar(i).Visible = True
							kagitlar(i).BringToFront()
							kagitlar(i).Top = karty
							kagitlar(i).Left = kartx
							kagit(i).nerde = 5
							kagit(i).ciktimi = True
							kartsirala()
							Delay(Slider1.Value)
							Exit Sub
						End If
					Next
				End If
				' With no such outstanding card but with eliniacan able to beat oadeger, the
				' lowest held card above oadeger from ortayaatilankagit is played.
				If kartpassmi = 0 And bunupass <> 0 Then
					For i = ortayaatilankagit To say.as
						If kagit(i).nerde = sirakimde And kagit(i).deger > oadeger Then
							ortayaatilankagit = i
							oadeger = kagit(i).deger
							geciciel = sirakimde
							kagitlaryan(i).Visible = False
							kagitlar(i).Visible = True
							kagitlar(i).BringToFront()
							kagitlar(i).Top = karty
							kagitlar(i).Left = kartx
							kagit(i).nerde = 5
							kagit(i).ciktimi = True
							kartsirala()
							Delay(Slider1.Value)
							Exit Sub
						End If
					Next
				End If
			End If
			'sirada olanın Elinde bacaklı vur yoo krzkes vur 12 ve Ası varsa vurur
			If oadeger < 12 And kagit(say.as).nerde = sirakimde And kagit(say.as).deger = 14 And kagit(say.papaz).nerde <> sirakarsi And kagit(say.kiz).nerde = sirakimde And (kagit(say.papaz).nerde <> eliniacan Or elacanoynadi) Then
				' rastgele is Rnd()*10 plus herkezatti, but it is forced to 1 until yukselt is
				' set, so it cannot pass 4.8 before then; e.g. Rnd() 0.3 with herkezatti 2 gives 5
				' and plays say.kiz as oadeger 12.
				Dim rastgele As Single
				Randomize()
				rastgele = Rnd() * 10 + herkezatti
				If Not yukselt Then
					rastgele = 1
				End If
				If rastgele > 4.8 Then
					ortayaatilankagit = say.kiz
					oadeger = 12
					geciciel = sirakimde
					kagitlaryan(say.kiz).Visible = False
					kagitlar(say.kiz).Visible = True
					kagitlar(say.kiz).BringToFront()
					kagitlar(say.kiz).Top = karty
					kagitlar(say.kiz).Left = kartx
					kagit(say.kiz).nerde = 5
					kagit(say.kiz).ciktimi = True
					yukselt = True
					kartsirala()
					Delay(Slider1.Value)
					Exit Sub
				End If
			End If
			' say.as is played whenever it is held, unless sirakarsi holds say.papaz and
			' herkezatti is at most 1.
			If kagit(say.as).nerde = sirakimde And (kagit(say.papaz).nerde <> sirakarsi Or (kagit(say.papaz).nerde = sirakarsi And herkezatti > 1)) Then
				ortayaatilankagit = say.as
				oadeger = kagit(say.as).deger
				geciciel = sirakimde
				kagitlaryan(say.as).Visible = False
				kagitlar(say.as).Visible = True
				kagitlar(say.as).BringToFront()
				kagitlar(say.as).Top = karty
				kagitlar(say.as).Left = kartx
				kagit(say.as).nerde = 5
				kagit(say.as).ciktimi = True
				kartsirala()
				Delay(Slider1.Value)
				Exit Sub
			End If
			' Holding say.papaz while say.as is still out and not with sirakarsi, it keeps both
			' and plays its highest held card from say.bacak down, but only if that index is above
			' ortayaatilankagit.
			If kagit(say.papaz).nerde = sirakimde And Not kagit(say.as).ciktimi And kagit(say.as).nerde <> sirakarsi Then
				For i = say.bacak To say.ikili Step -1
					If kagit(i).nerde = sirakimde Then
						If i > ortayaatilankagit Then
							ortayaatilankagit = i
							oadeger = kagit(i).deger
							geciciel = sirakimde
							kagitlaryan(i).Visible = False
							kagitlar(i).Visible = True
							kagitlar(i).BringToFront()
							kagitlar(i).Top = karty
							kagitlar(i).Left = kartx
							kagit(i).nerde = 5
							kagit(i).ciktimi = True
							yukselt = True
							kartsirala()
							Delay(Slider1.Value)
							Exit Sub
						End If
					End If
					Application.DoEvents()
				Next
			ElseIf kagit(say.papaz).nerde = sirakimde And (kagit(say.as).ciktimi Or (kagit(say.as).nerde = sirakarsi And herkezatti > 1)) Then
				kagitlaryan(say.papaz).Visible = False
				kagitlar(say.papaz).Visible = True
				ortayaatilankagit = say.papaz
				oadeger = kagit(say.papaz).deger
				geciciel = sirakimde
				kagitlar(say.papaz).BringToFront()
				kagitlar(say.papaz).Top = karty
				kagitlar(say.papaz).Left = kartx
				kagit(say.papaz).nerde = 5
				kagit(say.papaz).ciktimi = True
				kartsirala()
				Delay(Slider1.Value)
				Exit Sub
			ElseIf kagit(say.kiz).nerde = sirakimde And kagit(say.papaz).ciktimi And kagit(say.as).ciktimi Then
				kagitlaryan(say.kiz).Visible = False
				kagitlar(say.kiz).Visible = True
				ortayaatilankagit = say.kiz
				oadeger = kagit(say.kiz).deger
				geciciel = sirakimde
				kagitlar(say.kiz).BringToFront()
				kagitlar(say.kiz).Top = karty
				kagitlar(say.kiz).Left = kartx
				kagit(say.kiz).nerde = 5
				kagit(say.kiz).ciktimi = True
				kartsirala()
				Delay(Slider1.Value)
				Exit Sub
			ElseIf kagit(say.kiz).nerde = sirakimde And (Not kagit(say.papaz).ciktimi Or Not kagit(say.as).ciktimi) Then
				For i = say.bacak To say.ikili Step -1
					If kagit(i).nerde = sirakimde Then
						If kagit(i).deger > oadeger Then
							oadeger = kagit(i).deger
							ortayaatilankagit = i
							geciciel = sirakimde
							kagitlaryan(i).Visible = False
							kagitlar(i).Visible = True
							kagitlar(i).BringToFront()
							kagitlar(i).Top = karty
							kagitlar(i).Left = kartx
							kagit(i).nerde = 5
							kagit(i).ciktimi = True
							yukselt = True
							kartsirala()
							Delay(Slider1.Value)
							Exit Sub
						End If
					End If
					Application.DoEvents()
				Next
			End If
			' say.bacak is played only when all three cards above it are out and it beats oadeger.
			If kagit(say.bacak).nerde = sirakimde And kagit(say.kiz).ciktimi And kagit(say.papaz).ciktimi And kagit(say.as).ciktimi Then
				If kagit(say.bacak).deger > oadeger Then
					ortayaatilankagit = say.bacak
					oadeger = kagit(say.bacak).deger
					geciciel = sirakimde
					kagitlaryan(say.bacak).Visible = False
					kagitlar(say.bacak).Visible = True
					kagitlar(say.bacak).BringToFront()
					kagitlar(say.bacak).Top = karty
					kagitlar(say.bacak).Left = kartx
					kagit(say.bacak).nerde = 5
					kagit(say.bacak).ciktimi = True
					kartsirala()
					Delay(Slider1.Value)
					Exit Sub
				End If
			End If
		End If
' The lowest held card beating oadeger takes the trick here; failing that, the next loop drops the
' lowest held card of the range without changing the trick state, and if neither finds a card
' nothing is played.
sonkartlar:
		For i = ortayaatilankagit To say.as
			If kagit(i).nerde = sirakimde And kagit(i).deger > oadeger Then
				ortayaatilankagit = i
				oadeger = kagit(i).deger
				geciciel = sirakimde
				kagitlaryan(i).Visible = False
				kagitlar(i).Visible = True
				kagitlar(i).BringToFront()
				kagitlar(i).Top = karty
				kagitlar(i).Left = kartx
				kagit(i).nerde = 5
				kagit(i).ciktimi = True
				kartsirala()
				Delay(Slider1.Value)
				Exit Sub
			End If
			Application.DoEvents()
		Next
		For i = say.ikili To say.as
			If kagit(i).nerde = sirakimde Then
				kagitlaryan(i).Visible = False
				kagitlar(i).Visible = True
				kagitlar(i).BringToFront()
				kagitlar(i).Top = karty
				kagitlar(i).Left = kartx
				kagit(i).nerde = 5
				kagit(i).ciktimi = True
				kartsirala()
				Delay(Slider1.Value)
				Exit Sub
			End If
			Application.DoEvents()
		Next
	End Sub
	''' <summary>
	''' Leads a trump for sirakimde against the seat karsi, comparing kalankoz with small
	''' thresholds. oynamadim stays True if none of the three rules plays. Unlike kartat, it sets
	''' oacins to the card's cins and does not call kartsirala or Delay.
	''' </summary>
	Sub kozcek(ByVal karsi As Byte, ByVal kalankoz As Byte)
		'sıra onda ise kozu cekiyo
		Dim i As Integer = 0
		Dim k As Object
		Dim kartx As Single
		Dim karty As Single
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
		' Starts at the top index of suit kozuncinsi and steps down to its highest unplayed card;
		' if all 13 are played, it stays on the top index.
		Dim bulunankoz As Byte = (kozuncinsi * 13 + 1)
		oynamadim = True
		For i = bulunankoz To bulunankoz - 12 Step -1
			If Not kagit(i).ciktimi Then
				bulunankoz = i
				Exit For
			End If
		Next
		Dim rastgele As Byte
		' Int(Rnd()*4) gives 0..3, and the loop repeats until it gets 1 or 2, so the kalankoz test
		' uses 1 or 2.
		Do
			Randomize()
			rastgele = Int(Rnd() * 4)
		Loop Until rastgele > 0 And rastgele < 3

		' When the top trump and the next one are each held or gone, or kalankoz is at most
		' rastgele, the highest held card among the top four indices is led.
		If (kagit(bulunankoz).nerde = sirakimde Or kagit(bulunankoz).ciktimi) And (kagit(bulunankoz - 1).nerde = sirakimde Or kagit(bulunankoz - 1).ciktimi Or kalankoz <= rastgele) Then
			'eğer en bükük kart sirada geliyorsa cekmeye cok gerek olmadan cekiyor aaa geliyor ya
			'eğer en bukugun onceki kartı da sirada gelirse buda cekmesi gereksz bırkması iin
			For k = bulunankoz To bulunankoz - 3 Step -1
				If kagit(k).nerde = sirakimde Then
					ortayaatilankagit = k
					oadeger = kagit(k).deger
					oacins = kagit(k).cins
					geciciel = sirakimde
					kagitlaryan(k).Visible = False
					kagitlar(k).Visible = True
					kagitlar(k).BringToFront()
					kagitlar(k).Top = karty
					kagitlar(k).Left = kartx
					kagit(k).nerde = 5
					kagit(k).ciktimi = True
					oynamadim = False
					Exit Sub
				End If
			Next
		End If
		'eğer onceki kart dusmanysa cekmeye cok gerek yok çekiyor ne olmus yani na olucaksa oturdun
		If kagit(bulunankoz).nerde = karsi Or (kagit(bulunankoz).nerde = sirakimde And kagit(bulunankoz - 1).nerde = karsi) Then
			' karsi holds the top trump, or holds the next one below a held top, so it leads its
			' highest card from bulunankoz-4 down to the deger-2 card; e.g. top index 40 with
			' deger 14 scans 36 down to 28.
			For k = bulunankoz - 4 To bulunankoz - kagit(bulunankoz).deger + 2 Step -1
				If kagit(k).nerde = sirakimde Then
					ortayaatilankagit = k
					oadeger = kagit(k).deger
					oacins = kagit(k).cins
					geciciel = sirakimde
					kagitlaryan(k).Visible = False
					kagitlar(k).Visible = True
					kagitlar(k).BringToFront()
					kagitlar(k).Top = karty
					kagitlar(k).Left = kartx
					kagit(k).nerde = 5
					kagit(k).ciktimi = True
					oynamadim = False
					Exit Sub
				End If
			Next
		End If
		' i defaults to the index just under the top trump and bounds the final loop.
		i = bulunankoz - 1
		If kalankoz < 5 And kacoldu < 3 And Not kagit(bulunankoz).nerde = sirakimde Then
			'Hemen yanındaki kart senin dusmanındı onu bulduk
			'eğer dusmansa sıradaki kartı onun değeri kadar artır ve kartayaatıp aynı anda ben des çekiyorum 
			For k = bulunankoz - 1 To bulunankoz - kagit(bulunankoz).deger + 2 Step -1
				If kagit(k).nerde = karsi Then
					i = k
				End If
				If Not kagit(k).ciktimi And Not kagit(k).nerde = sirakimde And Not kagit(k).nerde = karsi Then Exit For
			Next
			' rastgele is reused as the loop index, and the lowest held card from the deger-2 card
			' up to i is led; e.g. top 40 with deger 14, 39 with karsi, 38 held and 37 elsewhere
			' gives i = 39 and scans 28 to 39.
			For rastgele = bulunankoz - kagit(bulunankoz).deger + 2 To i
				If kagit(rastgele).nerde = sirakimde Then
					ortayaatilankagit = rastgele
					oadeger = kagit(rastgele).deger
					oacins = kagit(rastgele).cins
					geciciel = sirakimde
					kagitlaryan(rastgele).Visible = False
					kagitlar(rastgele).Visible = True
					kagitlar(rastgele).BringToFront()
					kagitlar(rastgele).Top = karty
					kagitlar(rastgele).Left = kartx
					kagit(rastgele).nerde = 5
					kagit(rastgele).ciktimi = True
					oynamadim = False
					Exit Sub
				End If
			Next
		End If
	End Sub
End Class
