Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports BaTTaK

''' <summary>
''' Tests for picking seat pictures on the picture form. Each test drives the table form inside Run:
''' double-clicking a seat image opens the picture form, clicking a thumbnail marks it, Command1
''' confirms and Command2 closes. DosyaSec uses reflection to stand in for the file dialog when the
''' form's links are used. After Run, AyriSurec("ac") starts a separate process, and the settings
''' and images that survived saving are checked in its text output.
''' </summary>
Public Class ResimTests
    ' Değiştir bağlantısı dosya penceresini açar; dosya seçilip Aç'a basılmış gibi FileOk olur.
    ' (Mono'nun dosya penceresi, küçük resim iş parçacığı yüzünden test altında kilitlenebiliyor.)
    Private Shared Sub DosyaSec(ByVal bag As LinkLabel, ByVal dosya As String)
        ' The dialog belongs to the picture form, so the file name set later and the raised FileOk
        ' reach that form's own handler.
        Dim d As FileDialog = Resimler().OpenFileDialog1
        Dim acildi = False
        ' Masa.Adim is swapped for this callback while the link click runs. It reads
        ' CommonDialog's non-public "form" field, records that the window became visible, and
        ' cancels it so the click returns.
        Masa.Adim = Sub()
                        Dim pencere As Form = GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(d)
                        If pencere IsNot Nothing AndAlso pencere.Visible Then
                            acildi = True
                            pencere.DialogResult = DialogResult.Cancel
                        End If
                    End Sub
        ' OnLinkClicked is protected, so it is invoked by reflection with the first link, just as
        ' a real click on the link would raise it.
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bag, {New LinkLabelLinkClickedEventArgs(bag.Links(0))})
        ' KozSec is restored so that later steps of the test are not cancelled as dialogs.
        Masa.Adim = AddressOf KozSec
        ' Without this check, a link that opened no dialog would still pass, because FileOk is
        ' raised by hand below.
        Assert.True(acildi)
        d.FileName = dosya
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d, {New ComponentModel.CancelEventArgs()})
    End Sub

    <Fact>
    Public Sub SecilenResimOyuncununOlurVeKaydedilir()
        Run(Sub()
                Dim f = Tablo()
                CiftTikla(f.Image8)
                Assert.True(Resimler().Visible)
                Tikla(Resimler()._Image1_7)
                Tikla(Resimler()._Image1_5)
                ' Clicking slot 7 and then slot 5 must leave exactly one raised border among slots
                ' 1–29, so the highlight moves rather than adds.
                Assert.Equal({5}, Enumerable.Range(1, 29).Where(Function(i) f.tumoyuncuresimler(i).BorderStyle = BorderStyle.Fixed3D).ToArray())
                'ad soyadıyla yazılmış isimler de kaydedilir
                Dim isimler = {Ayarlar().Text1, Ayarlar().Text2, Ayarlar().Text3, Ayarlar().Text4}
                ' The extra words are appended before confirming and stripped afterwards, so the
                ' full names in the separate process's output can only come from what Command1
                ' saved.
                For Each t In isimler : t.Text &= " Can Karaosmanoglu" : Next
                Resimler().Command1.PerformClick()
                For Each t In isimler : t.Text = t.Text.Split(" "c)(0) : Next
                Assert.False(Resimler().Visible)
                Assert.Same(f.tumoyuncuresimler(5).Image, f.Image8.Image)
                ' Image8 is the second seat: its pick "5" is stored at index 2, matching the
                ' second field of "resimler=0,5,…" below.
                Assert.Equal("5", f.oyuncuresimleri(2))
            End Sub)
        'bir sonraki açılış aynı resmi ve ayarları yükler
        Dim acilis = AyriSurec("ac")
        Assert.Matches("resimler=0,5,\d+,0", acilis)
        Assert.Contains("elsayisi=1", acilis)
        Assert.Contains("adlar=Zeki Can Karaosmanoglu,Ozan Can Karaosmanoglu,Deniz Can Karaosmanoglu,Umut Can Karaosmanoglu", acilis)
        Assert.Contains("desen=2", acilis)
        Assert.Contains("AxSlider1=2500", acilis)
    End Sub

    <Fact>
    Public Sub DegistirOburKoltuklarinResimleriniSilmez()
        Run(Sub()
                Dim f = Tablo()
                CiftTikla(f.Image9)
                Tikla(Resimler()._Image1_11)
                Resimler().Command1.PerformClick()
                CiftTikla(f.Image8)
                Tikla(Resimler()._Image1_12)
                Resimler().Command1.PerformClick()
            End Sub)
        'bir sonraki açılışta iki koltuk da kendi resmini bulur
        Assert.Contains("resimler=0,12,11,0", AyriSurec("ac"))
    End Sub

    <Fact>
    Public Sub KendiResmiYenidenAcilistaKalirYenisiKoltugaGecer()
        Dim secim = Directory.CreateDirectory(Path.Combine(Klasor, "secim")).FullName
        ' The helper writes a blank JPEG of the given size and returns its path. The size then
        ' identifies which file a slot or seat shows.
        Dim resim = Function(ad As String, boyut As Size) As String
                        Using b As New Bitmap(boyut.Width, boyut.Height)
                            b.Save(Path.Combine(secim, ad), Imaging.ImageFormat.Jpeg)
                        End Using
                        Return Path.Combine(secim, ad)
                    End Function
        Run(Sub()
                Dim f = Tablo()
                CiftTikla(f.Image9)
                DosyaSec(Resimler().LinkLabel4, resim("ilk.resim", New Size(30, 12)))
                Tikla(Resimler()._Image1_29)
                Resimler().Command1.PerformClick()
                ' Seat Image9 shares the very Image object of slot 29, not a copy.
                Assert.Same(Resimler()._Image1_29.Image, f.Image9.Image)
            End Sub)
        'programı yeniden açan kullanıcı resmi koltukta ve yerinde bulur
        Assert.Contains("koltuk3={Width=30, Height=12} yer29={Width=30, Height=12}", AyriSurec("ac"))
        'koltuğun gösterdiği yere yeni resim yüklenince koltuk da onu gösterir
        Run(Sub()
                Dim f = Tablo()
                CiftTikla(f.Image9)
                ' Loading a new file into slot 29, which the seat already shows, updates the seat
                ' at once (14×28) before any confirm. Command2 then closes the form.
                DosyaSec(Resimler().LinkLabel4, resim("yeni.resim", New Size(14, 28)))
                Assert.Equal(New Size(14, 28), Resimler()._Image1_29.Image.Size)
                Assert.Same(Resimler()._Image1_29.Image, f.Image9.Image)
                Resimler().Command2.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub KendiResmiYuklenirResimOlmayanReddedilir()
        Run(Sub()
                Dim f = Tablo()
                CiftTikla(f.Image7)
                'seçilen dosyalar resim uzantısız durur: dosya penceresi küçük resim yapmaya kalkmasın
                Dim secim = Directory.CreateDirectory(Path.Combine(Klasor, "secim")).FullName
                Dim dosya = Path.Combine(secim, "benim.resim")
                Using b As New Bitmap(20, 10)
                    b.Save(dosya, Imaging.ImageFormat.Png)
                End Using
                DosyaSec(Resimler().LinkLabel2, dosya)
                ' A file loaded through LinkLabel2 is stored as resim2.jpg in Klasor and shown in
                ' slot 27; the 20×10 size proves it is the chosen file.
                Assert.True(File.Exists(Path.Combine(Klasor, "resim2.jpg")))
                Assert.Equal(New Size(20, 10), Resimler()._Image1_27.Image.Size)

                Dim yazi = Path.Combine(secim, "yazi.txt")
                File.WriteAllText(yazi, "resim degil")
                ' Messages are cleared so that only the rejection message is compared.
                Mesajlar.Clear()
                ' All 29 images are taken before the text file is chosen, to prove afterwards that
                ' rejecting it replaced none of them.
                Dim onceki = Enumerable.Range(1, 29).Select(Function(i) f.tumoyuncuresimler(i).Image).ToArray()
                DosyaSec(Resimler().LinkLabel3, yazi)
                Assert.Equal({"Lütfen geçerli bir resim türü seçiniz. Önerilen *.jpg,*.gif,*.bmp"}, Mesajlar)
                Assert.Equal(onceki, Enumerable.Range(1, 29).Select(Function(i) f.tumoyuncuresimler(i).Image).ToArray())
                Resimler().Command2.PerformClick()
                Assert.False(Resimler().Visible)
            End Sub)
    End Sub
End Class
