' Yardımcılar: bütün formlar tek bir arayüz iş parçacığında çalışır; MsgBox ve InputBox
' pencerelerini bir zamanlayıcı kullanıcı gibi cevaplar.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports BaTTaK

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Masa
    ''' <summary>
    ''' Each test process gets its own temp folder. The child process runs there and the table is
    ''' later shown from it.
    ''' </summary>
    Public ReadOnly Klasor As String = Path.Combine(Path.GetTempPath(), "battak-test-" & Process.GetCurrentProcess().Id)
    ' İhale sorusuna ve mesajlara verilecek cevap: "Yes", "No", "OK" ya da yazılacak sayı
    Public Cevap As Func(Of String, String) = AddressOf OlaganCevap
    ' Her tıkta çalışır: koz seçimi gibi bekleyen işler için
    Public Adim As Action = AddressOf KozSec
    ''' <summary>
    ''' This is the suit KozSec clicks. Tests that change it set it back to 2.
    ''' </summary>
    Public Koz As Integer = 2
    ''' <summary>
    ''' Holds the text of every message box and input box the timer answered, in order. Tests clear
    ''' it before the step they check.
    ''' </summary>
    Public ReadOnly Mesajlar As New List(Of String)
    ''' <summary>
    ''' Work queue for the UI thread: Run adds items and Dongu consumes them one at a time.
    ''' </summary>
    Private ReadOnly isler As New BlockingCollection(Of Action)
    ''' <summary>
    ''' Remembers forms already answered, so a dialog still open on the next tick is not recorded or
    ''' answered twice.
    ''' </summary>
    Private ReadOnly cevaplanan As New HashSet(Of Form)
    Private arayuz As Thread

    Public Function OlaganCevap(ByVal soru As String) As String
        ' With this answerer, "13" becomes OK in Tik after being typed into the input box. Any
        ' question that is neither a bid nor a continue prompt gets No.
        If soru.Contains("el sayısını") Then Return "13"
        If soru.Contains("devam etmek") Then Return "Yes"
        Return "No"
    End Function

    ' Seçili kozun resmine tıklar, sonra Tamam'a basar.
    Public Sub KozSec()
        Dim f = Global.BaTTaK.My.MyProject.Forms.Form1
        ' This only acts while Command1 is visible, so it does nothing on ticks when no trump
        ' choice is pending.
        If f.Command1.Visible Then
            Tikla(f.kozsec(Koz))
            f.Command1.PerformClick()
        End If
    End Sub

    ' İşi arayüz iş parçacığında çalıştırır ve bitmesini bekler.
    Public Sub Run(ByVal isi As Action)
        ' The UI thread is created lazily, once, as an STA background thread. It is needed by
        ' WinForms dialogs, and being a background thread it does not keep the test process alive.
        If arayuz Is Nothing Then
            arayuz = New Thread(AddressOf Dongu) With {.IsBackground = True}
            arayuz.SetApartmentState(ApartmentState.STA)
            arayuz.Start()
        End If
        Dim hata As Exception = Nothing
        Using bitti As New ManualResetEventSlim()
            ' The exception is caught inside the work item so Dongu keeps serving later tests. It
            ' is rethrown on the caller through ExceptionDispatchInfo, which keeps its stack
            ' trace.
            isler.Add(Sub()
                          Try
                              isi()
                          Catch ex As Exception
                              hata = ex
                          End Try
                          bitti.Set()
                      End Sub)
            ' A test still running after 10 minutes fails with TimeoutException.
            If Not bitti.Wait(TimeSpan.FromMinutes(10)) Then Throw New TimeoutException()
        End Using
        If hata IsNot Nothing Then ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    Private Sub Dongu()
        ' The timer belongs to this thread, so ticks arrive only while a work item pumps messages,
        ' as a modal dialog or DoEvents does. Between items the thread blocks in
        ' GetConsumingEnumerable.
        Zamanlayici()
        For Each isi In isler.GetConsumingEnumerable()
            isi()
        Next
    End Sub

    Public Sub Zamanlayici()
        Dim zaman As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler zaman.Tick, AddressOf Tik
        zaman.Start()
    End Sub

    Private Sub Tik(ByVal sender As Object, ByVal e As EventArgs)
        ' The ToArray snapshot matters because setting DialogResult closes forms while the loop is
        ' running.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If cevaplanan.Contains(f) Then Continue For
            ' Any form whose type declares a private instance field named msgbox_text is treated
            ' as a message box.
            Dim alan = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If alan IsNot Nothing Then
                Dim yazi As String = alan.GetValue(f)
                Mesajlar.Add(yazi)
                cevaplanan.Add(f)
                ' Cevap's reply maps to Yes or No, and anything else to OK. For example,
                ' OlaganCevap on a continue prompt gives Yes.
                Select Case Cevap(yazi)
                    Case "Yes" : f.DialogResult = DialogResult.Yes
                    Case "No" : f.DialogResult = DialogResult.No
                    Case Else : f.DialogResult = DialogResult.OK
                End Select
            ElseIf f.GetType() Is GetType(Form) AndAlso f.Controls.OfType(Of TextBox)().Any() Then
                ' The question is all its labels joined with spaces. The answer goes into the
                ' first TextBox before OK closes the dialog.
                Dim soru = String.Join(" ", f.Controls.OfType(Of Label)().Select(Function(l) l.Text))
                Mesajlar.Add(soru)
                cevaplanan.Add(f)
                f.Controls.OfType(Of TextBox)().First().Text = Cevap(soru)
                f.DialogResult = DialogResult.OK
            End If
        Next
        ' Adim runs after the dialog scan on every tick, whether or not any dialog was open.
        If Adim IsNot Nothing Then Adim()
    End Sub

    ' Önceki bir çalışmanın kaydettiği ayarlarla açılan masa (programın açtığı Form1).
    Public Function Tablo() As Form1
        ' On the first call only, the child run with "kapat" leaves the previous-run settings in
        ' Klasor, and the table is then shown from that folder. Later calls return the same Form1,
        ' so the first call must come from the UI thread.
        Static acildi As Boolean
        If Not acildi Then
            acildi = True
            Directory.CreateDirectory(Klasor)
            AyriSurec("kapat")
            ' This is set after the child run, so relative paths the program opens resolve to
            ' Klasor.
            Directory.SetCurrentDirectory(Klasor)
            Global.BaTTaK.My.MyProject.Forms.Form1.Show()
            Application.DoEvents()
        End If
        Return Global.BaTTaK.My.MyProject.Forms.Form1
    End Function

    Public Function Ayarlar() As Form4
        Return Global.BaTTaK.My.MyProject.Forms.Form4
    End Function

    Public Function Resimler() As Form8
        Return Global.BaTTaK.My.MyProject.Forms.Form8
    End Function

    ' Bu test programını, programın kendisi gibi ayrı bir süreçte çalıştırır (Cocuk.Main).
    Public Function AyriSurec(ByVal ParamArray args As String()) As String
        ' Runs this test assembly under mono with the given arguments, inside Klasor.
        Dim bilgi As New ProcessStartInfo("mono", """" & GetType(Masa).Assembly.Location & """ " & String.Join(" ", args)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Klasor}
        Using p = Process.Start(bilgi)
            ' Standard output is read asynchronously while waiting, so a full pipe cannot stall
            ' the child.
            Dim cikti = p.StandardOutput.ReadToEndAsync()
            ' After 3 minutes the child is killed and "bitmedi" is returned. Otherwise the result
            ' is the output followed by cikis= and the exit code, for example "...cikis=0".
            If Not p.WaitForExit(180000) Then p.Kill() : Return "bitmedi"
            Return cikti.Result & "cikis=" & p.ExitCode
        End Using
    End Function

    Public Function Alan(ByVal f As Form1, ByVal ad As String) As Object
        ' Reads a private instance field of Form1 by name. A misspelt name makes GetField return
        ' Nothing, and GetValue then throws.
        Return GetType(Form1).GetField(ad, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ' Renk penceresinde rengi seçip Tamam'a basar.
    Public Function RenkSec(ByVal renk As Color) As Action
        Return Sub()
                   For Each d As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                       ' Any open form whose type is named DialogForm is taken as the colour
                       ' dialog. The colour is set on ColorDialog1 directly, so Command6_Click
                       ' reads it once ShowDialog returns OK.
                       If d.GetType().Name = "DialogForm" Then
                           Ayarlar().ColorDialog1.Color = renk
                           d.DialogResult = DialogResult.OK
                       End If
                   Next
               End Sub
    End Function

    ' Tasarımda masanın renginde boyanmış çerçeve ve etiketler
    Public Function Boyali(ByVal f As Form1) As Control()
        ' The names are Frame1, Label5 to Label7 and the twelve labels _Label1_0 to _Label4_2
        ' (four seats times indexes 0 to 2). They are searched through the whole control tree, and
        ' Find(...)(0) throws if any name is missing.
        Return {"Frame1", "Label5", "Label6", "Label7"}.Concat(From a In {1, 2, 3, 4} From b In {0, 1, 2} Select "_Label" & a & "_" & b) _
            .Select(Function(ad) f.Controls.Find(ad, True)(0)).ToArray()
    End Function

    Public Sub Ata(ByVal f As Form1, ByVal ad As String, ByVal deger As Object)
        Dim alan = GetType(Form1).GetField(ad, BindingFlags.NonPublic Or BindingFlags.Instance)
        ' Convert.ChangeType lets callers pass an Integer for fields of another type, as in Ata(f,
        ' "sirakimde", 1).
        alan.SetValue(f, Convert.ChangeType(deger, alan.FieldType))
    End Sub

    Public Sub Tikla(ByVal c As Control)
        ' OnClick is protected, so it is invoked by reflection to raise Click as a user click
        ' would, with no mouse input.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Public Sub CiftTikla(ByVal c As Control)
        ' OnDoubleClick is raised the same way. The table handles playing a card on it.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Oyuncunun (1 ya da eli ortak alınmışsa 3) kartlarına sırayla çift tıklar; uyarı almayan ilk kartı döndürür.
    Public Function KartAt(ByVal f As Form1, ByVal kim As Integer) As Integer
        ' A card counts as accepted when its double-click adds no new refusal warning, found by
        ' comparing the warning count before and after. If no card of seat kim is accepted, the
        ' result is 0.
        For i = 2 To 53
            If f.kagit(i).nerde = kim Then
                Dim red = Mesajlar.Where(Function(m) m = "Lütfen doğru kağıt atınız!!!").Count()
                CiftTikla(f.kagitlar(i))
                If Mesajlar.Where(Function(m) m = "Lütfen doğru kağıt atınız!!!").Count() = red Then Return i
            End If
        Next
        Return 0
    End Function

    ' Sıra insandaysa hangi koltuğun kartını oynayacağı, değilse 0.
    Public Function Sira(ByVal f As Form1) As Integer
        Dim kim As Integer = Alan(f, "sirakimde")
        ' Returns 1 on seat 1's turn unless seat 3 holds the bid. Returns 3 on seat 3's turn when
        ' seat 1 holds it, since the human then plays the partner's hand.
        If kim = 1 And Alan(f, "elialan") <> 3 Then Return 1
        If kim = 3 And Alan(f, "elialan") = 1 Then Return 3
        Return 0
    End Function

    Public Function Eldeki(ByVal f As Form1, ByVal kim As Integer) As Integer
        ' Counts the cards among 2 to 53 whose nerde equals kim.
        Return Enumerable.Range(2, 52).Count(Function(i) f.kagit(i).nerde = kim)
    End Function
End Module
