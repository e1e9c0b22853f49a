Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports BaTTaK

''' <summary>
''' These settings tests run on the shared UI thread through Run. In Finally, each puts back the
''' values other tests expect: names Ozan and Deniz, pattern 2, Maroon background and sliders at 0.
''' </summary>
Public Class AyarTests
    <Fact>
    Public Sub IsimlerMasayaAyrintiyaVeIhaleyeGecer()
        Run(Sub()
                Dim f = Tablo()
                ' The card-names menu item opens Form4 on its second tab (index 1). The name text
                ' boxes used below live there.
                f.makart.PerformClick()
                Try
                    Assert.True(Ayarlar().Visible)
                    Assert.Equal(1, Ayarlar().SSTab1.SelectedIndex)
                    Ayarlar().Text2.Text = "Kaan"
                    ' An empty name is ignored by Form4's handler, so seat 3 keeps the name Deniz.
                    Ayarlar().Text3.Text = ""
                    Assert.Equal("Kaan", f._Label2_0.Text)
                    Assert.Equal("Kaan", f.Label30.Text)
                    Assert.Equal("Deniz", f._Label3_0.Text)
                    Ayarlar().Close()
                    Mesajlar.Clear()
                    Masa.Cevap = AddressOf OlaganCevap
                    ' A new game writes every player's bid line into Text1 by name, so the renamed
                    ' seat 2 shows up there as Kaan.
                    f.moyeni.PerformClick()
                    Assert.Contains("Kaan pas dedi", f.Text1.Text)
                Finally
                    Ayarlar().Text2.Text = "Ozan"
                    Ayarlar().Text3.Text = "Deniz"
                    Ayarlar().Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub DesenVeZeminMasayaGecerKapatipAcincaKalir()
        Run(Sub()
                Dim f = Tablo()
                f.mazemin.PerformClick()
                Try
                    Assert.Equal(2, Ayarlar().SSTab1.SelectedIndex)
                    Ayarlar().HScroll1.Value = 1
                    ' Index 0 of both arrays is skipped. Every other face-down card, sideways and
                    ' upright, must show DarkRed, desenler(1). Any pixel would do because each
                    ' bitmap is a flat fill.
                    Assert.All(f.kagitlarkapaliyan.Skip(1).Concat(f.kagitlarkapalidik.Skip(1)),
                               Sub(p) Assert.Equal(Color.DarkRed.ToArgb(), CType(p.Image, Bitmap).GetPixel(5, 5).ToArgb()))
                    ' Adim runs on every timer tick. While the colour dialog is open, RenkSec
                    ' picks Olive and presses OK; then the normal koz-picking step is put back.
                    Masa.Adim = RenkSec(Color.Olive)
                    Ayarlar().Command6.PerformClick()
                    Masa.Adim = AddressOf KozSec
                    Assert.Equal(Color.Olive.ToArgb(), f.BackColor.ToArgb())
                    Assert.All(Boyali(f), Sub(c) Assert.Equal(Color.Olive.ToArgb(), c.BackColor.ToArgb()))
                    'kapatılan pencere gizlenir, yeniden açılınca değerler yerindedir
                    Ayarlar().Close()
                    Assert.False(Ayarlar().IsDisposed)
                    ' The game menu item shows the same hidden instance, this time on tab 0, with
                    ' the pattern, colour swatch and hand count still set.
                    f.maoyun.PerformClick()
                    Assert.True(Ayarlar().Visible)
                    Assert.Equal(0, Ayarlar().SSTab1.SelectedIndex)
                    Assert.Equal(1, Ayarlar().HScroll1.Value)
                    Assert.Equal(Color.Olive.ToArgb(), Ayarlar().Command6.BackColor.ToArgb())
                    Assert.Equal("1", Ayarlar().ComboBox1.Text)
                Finally
                    Masa.Adim = AddressOf KozSec
                    ' These are the saved defaults that BaslangicTests and later tests assume.
                    Ayarlar().HScroll1.Value = 2
                    Ayarlar().Command6.BackColor = Color.Maroon
                    f.BackColor = Color.Maroon
                    Ayarlar().Close()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub HizCubuklariBirbiriniIzler()
        Run(Sub()
                Dim f = Tablo()
                ' Setting Value in code raises no Scroll event, so the protected OnScroll is
                ' invoked through reflection, as a user drag would raise it.
                Dim kaydir = Sub(c As TrackBar) GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
                Try
                    f.Slider1.Value = 700
                    kaydir(f.Slider1)
                    ' Each slider's Scroll copies its value to the other, in both directions.
                    Assert.Equal(700, Ayarlar().Slider1.Value)
                    Ayarlar().Slider1.Value = 300
                    kaydir(Ayarlar().Slider1)
                    Assert.Equal(300, f.Slider1.Value)
                Finally
                    f.Slider1.Value = 0
                    Ayarlar().Slider1.Value = 0
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub MasaBoyutuSabitKalir()
        Run(Sub()
                Dim f = Tablo()
                f.Width = 500
                f.Height = 400
                ' Smaller Width and Height values must leave the table at its design size of 1000
                ' by 744.
                Assert.Equal(New Size(1000, 744), f.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub YardimSayfasiGostericiyeVerilir()
        Dim cikti = Path.Combine(Klasor, "gosterici.txt")
        Dim gosterici = Path.Combine(Klasor, "gosterici.sh")
        ' A small shell script is set as MONO_HELP_VIEWER. It writes $PWD/$1, the working
        ' directory and the page it was given, to gosterici.txt so the test can see which file was
        ' opened.
        File.WriteAllText(gosterici, "#!/bin/sh" & vbLf & "echo ""$PWD/$1"" > " & cikti & vbLf)
        Process.Start("chmod", "+x " & gosterici).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", gosterici)
        Run(Sub()
                Dim f = Tablo()
                'program kendi klasöründe çalışır
                Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
                Try
                    f.mynasil.PerformClick()
                    ' The viewer runs as a separate process. The loop polls up to 100 times, 100
                    ' ms apart, for about 10 seconds in all.
                    For k = 1 To 100
                        If File.Exists(cikti) Then Exit For
                        Threading.Thread.Sleep(100)
                    Next
                Finally
                    ' This restores Klasor as the working directory, which Tablo set and the other
                    ' tests rely on.
                    Directory.SetCurrentDirectory(Klasor)
                End Try
            End Sub)
        Dim sayfa = File.ReadAllText(cikti).Trim()
        ' The recorded path must end in yardim/yardim.html, and the file must contain the help
        ' title. This shows the page was resolved against the program folder set above.
        Assert.EndsWith("yardim/yardim.html", sayfa)
        Assert.Contains("Nasıl Oynanır?", File.ReadAllText(sayfa))
    End Sub

    <Fact>
    Public Sub HakkindaPenceresiAcilirKapanir()
        Run(Sub()
                Dim f = Tablo()
                f.mybattak.PerformClick()
                ' The form is read through its My.Forms default instance, the same one the menu
                ' item shows.
                Dim h = Global.BaTTaK.My.MyProject.Forms.Form6
                Assert.True(h.Visible)
                Assert.Equal("BaTTaK", h.Text)
                Assert.Contains("BaTTaK  2011", h.Label1.Text)
                Assert.Contains("2011 s1.1", h.Label1.Text)
                h.Command1.PerformClick()
                Assert.False(h.Visible)
            End Sub)
    End Sub
End Class
