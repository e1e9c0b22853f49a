' Programı ayrı bir süreçte açıp kapatmak için: masanın kapanışı (Form1_FormClosed) programı bitirir.
Imports System.Reflection
Imports BaTTaK

Friend Module Cocuk
    <STAThread>
    Sub Main(ByVal args As String())
        Dim f = Global.BaTTaK.My.MyProject.Forms.Form1
        f.Show()
        ' DoEvents lets the shown form finish its Load and first paint before the scripted clicks
        ' start.
        Application.DoEvents()
        Select Case args(0)
            Case "kapat"
                'kullanıcı ayarları değiştirip masayı kapatır
                Zamanlayici()
                ' While the colour dialog that Command6 opens further down is up, each tick
                ' chooses Maroon and presses OK.
                Adim = RenkSec(Color.Maroon)
                f.maoyun.PerformClick()
                Ayarlar().ComboBox1.Text = "1"
                Ayarlar().Slider1.Value = 0
                ' Scroll is raised by hand so that Form4 copies 0 to Form1's slider, as a user
                ' drag would.
                GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ayarlar().Slider1, {EventArgs.Empty})
                f.makart.PerformClick()
                Ayarlar().Text1.Text = "Zeki"
                Ayarlar().Text2.Text = "Ozan"
                Ayarlar().Text3.Text = "Deniz"
                Ayarlar().Text4.Text = "Umut"
                f.mazemin.PerformClick()
                Ayarlar().HScroll1.Value = 2
                Ayarlar().Command6.PerformClick()
                Ayarlar().Close()
                ' The values set in this branch are the ones BaslangicTests expects to find
                ' restored on the next run.
                f.AxSlider1.Value = 2500
                f.CheckBox2.Checked = True
                f.Close()
            Case "son"
                'oyun seçilen el sayısı kadar oynanır; devam edilmezse program biter
                Zamanlayici()
                ' Every question gets the usual answer except the continue prompt, which gets No.
                ' After the chosen number of hands the program therefore exits on its own.
                Cevap = Function(soru) If(soru.Contains("devam etmek"), "No", OlaganCevap(soru))
                f.moyeni.PerformClick()
                ' The loop has no exit of its own. Each pass prints the trick count and plays the
                ' human's turn, until the program ends the process and the parent reads the exit
                ' code.
                Do
                    Console.WriteLine("el " & Alan(f, "kacoldu"))
                    KartAt(f, Sira(f))
                Loop
            Case "ac"
                ' Prints the restored settings and two image sizes as name=value lines for the
                ' parent, then exits with code 0 without closing the table.
                Console.WriteLine("Slider1=" & f.Slider1.Value)
                Console.WriteLine("AxSlider1=" & f.AxSlider1.Value)
                Console.WriteLine("CheckBox2=" & f.CheckBox2.CheckState)
                Console.WriteLine("adlar=" & f._Label1_0.Text & "," & f._Label2_0.Text & "," & f._Label3_0.Text & "," & f._Label4_0.Text)
                Console.WriteLine("zemin=" & f.BackColor.ToArgb())
                Console.WriteLine("desen=" & Ayarlar().HScroll1.Value)
                Console.WriteLine("elsayisi=" & Ayarlar().ComboBox1.Text)
                Console.WriteLine("resimler=" & String.Join(",", f.oyuncuresimleri.Skip(1)))
                Console.WriteLine("koltuk3=" & f.Image9.Image.Size.ToString() & " yer29=" & Resimler()._Image1_29.Image.Size.ToString())
                Environment.Exit(0)
        End Select
    End Sub
End Module
