Imports System.Linq
Imports BaTTaK

''' <summary>
''' These tests check the table as Tablo first opens it, after the child run with "kapat" has set
''' and saved the settings.
''' </summary>
Public Class BaslangicTests
    <Fact>
    Public Sub MasaKartlariIsimleriVePuaniylaAcilir()
        Run(Sub()
                Dim f = Tablo()
                Assert.True(f.Visible)
                Assert.Equal("BaTTaK  2011", f.Text)
                ' Card images use indexes 2 to 53, covering the 52 cards. Every card needs both an
                ' upright and a sideways face image.
                For i = 2 To 53
                    Assert.NotNull(f.kagitlar(i).Image)
                    Assert.NotNull(f.kagitlaryan(i).Image)
                Next
                Assert.All(f.kagitlarkapaliyan.Skip(1), Sub(p) Assert.NotNull(p.Image))
                Assert.All(f.tumoyuncuresimler.Skip(1), Sub(p) Assert.NotNull(p.Image))
                Assert.Equal({"Zeki", "Ozan", "Deniz", "Umut"}, {f._Label1_0.Text, f._Label2_0.Text, f._Label3_0.Text, f._Label4_0.Text})
                ' Team labels join the initials of seats 1 and 3 (Zeki, Deniz) and of seats 2 and
                ' 4 (Ozan, Umut). The score starts at 0.
                Assert.Equal("Z-D", f.Label11.Text)
                Assert.Equal("O-U", f.Label12.Text)
                Assert.Equal("0", f.Label13.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub OncekiCalismaninAyarlariGeriYuklenir()
        Run(Sub()
                Dim f = Tablo()
                ' These are exactly the values Cocuk's "kapat" branch set before closing the
                ' table. Matching them shows the previous run's settings were read back.
                Assert.Equal(0, f.Slider1.Value)
                Assert.Equal(0, Ayarlar().Slider1.Value)
                Assert.Equal(2500, f.AxSlider1.Value)
                Assert.True(f.CheckBox2.Checked)
                Assert.Equal(Color.Maroon.ToArgb(), f.BackColor.ToArgb())
                Assert.All(Boyali(f), Sub(c) Assert.Equal(Color.Maroon.ToArgb(), c.BackColor.ToArgb()))
                Assert.Equal(2, Ayarlar().HScroll1.Value)
                Assert.Equal("1", Ayarlar().ComboBox1.Text)
                Assert.Equal("Deniz", f.Label29.Text)
            End Sub)
    End Sub
End Class
