' Settings dialog where the player picks a character picture from 29 image boxes, can load a
' custom picture into one of four slots, and saves the game settings to disk. Clicking an image
' stores its index in res, and a link label stores a slot number in kul before it opens the file
' dialog, whose FileOk handler reads that number. The save button collects the chosen picture and
' the speeds, names, colour, pattern and count from controls on Form1 and Form4 into one ayarlar
' record. It then writes that record to ayar.dat in the current directory. Form1.resim tells which
' seat's picture is being changed.
Option Compare Text
Option Explicit On
Friend Class Form8
    Inherits System.Windows.Forms.Form

    'bir diğer oyuncuların karakterlerini değiştirmek için
    'oyunculara isim vermek için
    'oyuncular resim seçmek için zeminin rengini seçmek için yapılır.
    Private Structure ayarlar
        Dim hizlar() As Short
        Dim ad1 As String
        Dim ad2 As String
        Dim ad3 As String
        Dim ad4 As String
        Dim desen As Byte
        Dim zemin As String 'vb renk yapısını bizim kullanacağımız RGB yapsına dönüştürülecek
        Dim oyuncular() As Byte
        Dim elsayisi As String
        ''' <summary>
        ''' Sizes hizlar to indices 0..3 and oyuncular to 0..4, but only 1..3 and 1..4 are filled.
        ''' </summary>
        Sub Initialize()
            ReDim hizlar(3)
            ReDim oyuncular(4)
        End Sub
    End Structure
    ''' <summary>
    ''' Rebuilt from the controls on every save, so it never keeps values from an earlier save.
    ''' </summary>
    Dim ayar As ayarlar
    ''' <summary>
    ''' res is 0 until an image is clicked, and kul is 0 until a link label sets it to a slot from 1
    ''' to 4.
    ''' </summary>
    Dim res, kul As Byte
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

        ' The structure's arrays start as Nothing, so this must run before any element is
        ' assigned.
        ayar.Initialize()
        ' Seats 1 to 4 map to Image10, Image8, Image9 and Image7, and any other resim value
        ' changes no seat.
        If Form1.resim = 1 Then
            Form1.Image10.Image = Form1.tumoyuncuresimler(res).Image
            ayar.oyuncular(1) = res
            Form1.oyuncuresimleri(1) = res

        End If

        If Form1.resim = 2 Then
            Form1.Image8.Image = Form1.tumoyuncuresimler(res).Image
            ayar.oyuncular(2) = res
            Form1.oyuncuresimleri(2) = res
        End If
        If Form1.resim = 3 Then
            Form1.Image9.Image = Form1.tumoyuncuresimler(res).Image
            ayar.oyuncular(3) = res
            Form1.oyuncuresimleri(3) = res
        End If
        If Form1.resim = 4 Then
            Form1.Image7.Image = Form1.tumoyuncuresimler(res).Image
            ayar.oyuncular(4) = res
            Form1.oyuncuresimleri(4) = res
        End If
        'öbür koltukların resimleri de Form1_FormClosed'daki gibi yazılır
        For i As Integer = 1 To 4
            ayar.oyuncular(i) = Form1.oyuncuresimleri(i)
        Next

        ' CheckState stores 0, 1 or 2 in slot 3.
        ayar.hizlar(1) = Form1.Slider1.Value
        ayar.hizlar(2) = Form1.AxSlider1.Value
        ayar.hizlar(3) = Form1.CheckBox2.CheckState
        ayar.ad1 = Form4.Text1.Text
        ayar.ad2 = Form4.Text2.Text
        ayar.ad3 = Form4.Text3.Text
        ayar.ad4 = Form4.Text4.Text
        ' ToOle gives an Integer, which is stored in the String field as its decimal text through
        ' implicit conversion.
        ayar.zemin = ColorTranslator.ToOle(Form4.Command6.BackColor)
        ayar.desen = Form4.HScroll1.Value
        ayar.elsayisi = Form4.ComboBox1.Text
        ' Random mode with record 1 writes the whole structure at the start of the file, and each
        ' save replaces the earlier one.
        FileOpen(1, CurDir() + "\ayar.dat", OpenMode.Random, RecordLength:=1024)
        Try
            FilePut(1, ayar, 1) 'dosyaya yazma
        Finally
            ' Called without arguments, it closes every file opened with FileOpen.
            FileClose() 'dosyayı kapat
        End Try
        ' Hiding instead of closing keeps the form's res and kul values for the next time it is
        ' shown.
        Me.Hide()
    End Sub

    Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
        Me.Hide()
    End Sub

    Private Sub Form8_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Object
        Try

            ' If setting a border throws, the empty Catch stops the loop, and the form still
            ' loads.
            For i = 1 To 29
                Form1.tumoyuncuresimler(i).BorderStyle = System.Windows.Forms.BorderStyle.None
            Next
        Catch

        End Try
    End Sub

    Private Sub Image1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Image1_8.Click, _Image1_6.Click, _Image1_29.Click, _Image1_28.Click, _Image1_27.Click, _Image1_26.Click, _Image1_25.Click, _Image1_24.Click, _Image1_23.Click, _Image1_22.Click, _Image1_21.Click, _Image1_20.Click, _Image1_19.Click, _Image1_18.Click, _Image1_17.Click, _Image1_16.Click, _Image1_15.Click, _Image1_14.Click, _Image1_13.Click, _Image1_12.Click, _Image1_11.Click, _Image1_10.Click, _Image1_9.Click, _Image1_7.Click, _Image1_5.Click, _Image1_4.Click, _Image1_3.Click, _Image1_2.Click, _Image1_1.Click
        Dim i As Object, dizi() As String
        'Sender, hangi kontrolün kullanıldığını belirtir.
        'Burada şekillerdeki dörtgen çerçeveyi görünür yapmak için sender kullandık.
        dizi = sender.name.Split("_")
        For i = 1 To 29
            Form1.tumoyuncuresimler(i).BorderStyle = System.Windows.Forms.BorderStyle.None
        Next
        Form1.tumoyuncuresimler(dizi(2)).BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ' Implicit conversion turns "12" into Byte 12, and Command1_Click reads it later.
        res = dizi(2)

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Slot 1 maps to Form1.tumoyuncuresimler(26), _Image1_26 and resim1.jpg, and slots 2 to 4
        ' follow in the same way.
        kul = 1
        OpenFileDialog1.Filter = "Tüm Dosyalar|*.*|Jpeg Resimler|*.jpeg|Gif Resimler|*.gif|Bmp Resimler|*.bmp"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Any failure in the steps below goes to the single message in Catch.
        Try
         
      
        Dim dosya As String
        dosya = OpenFileDialog1.FileName
        ' A file that isn't a picture fails here, before any slot's picture is released.
        Image.FromFile(dosya).Dispose()
        ' The old picture object is kept so that seats still showing it can be found by reference
        ' after it is replaced.
        Dim eski As Image = Form1.tumoyuncuresimler(25 + kul).Image
        If kul = 1 Then
            ' Image.FromFile keeps its file open until the image is disposed, so the slot's
            ' picture is released before its resimN.jpg is deleted or overwritten.
            _Image1_26.Image.Dispose()
        End If

        ' Dir returns an empty string when the file is missing, so Kill runs only on an existing
        ' file.
        If kul = 1 And Dir(CurDir() + "\resim1.jpg") <> "" Then
            Kill(CurDir() + "\resim1.jpg")
        End If
        If kul = 1 Then
            FileCopy(dosya, CurDir() + "\resim1.jpg")
        End If
            If kul = 1 Then
                _Image1_26.Image.Dispose()
            End If
        If kul = 2 Then
            _Image1_27.Image.Dispose()
        End If
        If kul = 2 And Dir(CurDir() + "\resim2.jpg") <> "" Then
            Kill(CurDir() + "\resim2.jpg")
        End If
        If kul = 2 Then
            FileCopy(dosya, CurDir() + "\resim2.jpg")
        End If
            If kul = 2 Then
                _Image1_27.Image.Dispose()
            End If
        If kul = 3 Then
            _Image1_28.Image.Dispose()
        End If
        If kul = 3 And Dir(CurDir() + "\resim3.jpg") <> "" Then
            Kill(CurDir() + "\resim3.jpg")
        End If
        If kul = 3 Then
            FileCopy(dosya, CurDir() + "\resim3.jpg")
        End If
            If kul = 3 Then
                _Image1_28.Image.Dispose()
            End If

        If kul = 4 Then
            _Image1_29.Image.Dispose()
        End If
        If kul = 4 And Dir(CurDir() + "\resim4.jpg") <> "" Then
            Kill(CurDir() + "\resim4.jpg")
        End If
        If kul = 4 Then
            FileCopy(dosya, CurDir() + "\resim4.jpg")
        End If
            If kul = 4 Then
                _Image1_29.Image.Dispose()
            End If

        ' The box loads the copy in the current directory, not the user's file, so the chosen file
        ' is not held open.
        If kul = 1 And Dir(CurDir() + "\resim1.jpg") <> "" Then
            _Image1_26.Image = Image.FromFile(IO.Path.Combine(CurDir(), "resim1.jpg"))
        End If
        If kul = 2 And Dir(CurDir() + "\resim2.jpg") <> "" Then
            _Image1_27.Image = Image.FromFile(IO.Path.Combine(CurDir(), "resim2.jpg"))
        End If
        If kul = 3 And Dir(CurDir() + "\resim3.jpg") <> "" Then
            _Image1_28.Image = Image.FromFile(IO.Path.Combine(CurDir(), "resim3.jpg"))
        End If
        If kul = 4 And Dir(CurDir() + "\resim4.jpg") <> "" Then
            _Image1_29.Image = Image.FromFile(IO.Path.Combine(CurDir(), "resim4.jpg"))
        End If
        'atılan eski resmi gösteren koltuk yerin yeni resmini alır
        For Each koltuk As PictureBox In New PictureBox() {Form1.Image10, Form1.Image8, Form1.Image9, Form1.Image7}
            ' Is compares object references, so only seats that held the replaced picture get the
            ' new one.
            If koltuk.Image Is eski Then koltuk.Image = Form1.tumoyuncuresimler(25 + kul).Image
        Next
        Catch
            ' Shown for any exception in the handler.
            MsgBox("Lütfen geçerli bir resim türü seçiniz. Önerilen *.jpg,*.gif,*.bmp")
        End Try
    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        kul = 2
        OpenFileDialog1.Filter = "Tüm Dosyalar|*.*|Jpeg Resimler|*.jpeg|Gif Resimler|*.gif|Bmp Resimler|*.bmp"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        kul = 3
        OpenFileDialog1.Filter = "Tüm Dosyalar|*.*|Jpeg Resimler|*.jpeg|Gif Resimler|*.gif|Bmp Resimler|*.bmp"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        kul = 4
        OpenFileDialog1.Filter = "Tüm Dosyalar|*.*|Jpeg Resimler|*.jpeg|Gif Resimler|*.gif|Bmp Resimler|*.bmp"
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub LineShape13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineShape13.Click

    End Sub
End Class
