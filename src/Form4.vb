Option Compare Text
Option Explicit On
'oyun ayarları, oyuncu isimleri, kart deseni ve zemin rengi
Friend Class Form4
    Inherits System.Windows.Forms.Form

    'HScroll1'in seçtiği kart arkası desenleri
    Private desenler() As Color = {Color.Navy, Color.DarkRed, Color.DarkGreen, Color.Purple}

    ''' <summary>
    ''' Only a close the user starts is turned into a hide. A close for any other CloseReason still
    ''' goes through and disposes the form.
    ''' </summary>
    Private Sub Form4_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'kapatılınca gizlenir, değerler sonraki açılışa ve ayar.dat'a kalır
        If eventArgs.CloseReason = CloseReason.UserClosing Then
            ' Cancelling keeps the same instance alive, which is why the tests find Ayarlar() not
            ' disposed after Close and see the same values when it is shown again.
            eventArgs.Cancel = True
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' This runs only on Scroll, which the user's drag raises. Setting Value in code raises no
    ''' Scroll, so the tests invoke OnScroll through reflection to reach this copy to Form1.Slider1.
    ''' </summary>
    Private Sub Slider1_Scroll(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Slider1.Scroll
        Form1.Slider1.Value = Slider1.Value
    End Sub

    ''' <summary>
    ''' One handler serves all four name boxes, and sender.Text is read late-bound, so every handled
    ''' control must expose Text.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged, Text2.TextChanged, Text3.TextChanged, Text4.TextChanged
        'boş isim oyuncunun adını değiştirmez
        If sender.Text = "" Then Exit Sub
        ' The Name picks which two Form1 labels change, and the pairing is not in order. For
        ' example, typing "Kaan" in Text2 sets _Label2_0 and Label30, while Text3 goes to Label29.
        Select Case sender.Name
            Case "Text1" : Form1._Label1_0.Text = sender.Text : Form1.Label28.Text = sender.Text
            Case "Text2" : Form1._Label2_0.Text = sender.Text : Form1.Label30.Text = sender.Text
            Case "Text3" : Form1._Label3_0.Text = sender.Text : Form1.Label29.Text = sender.Text
            Case "Text4" : Form1._Label4_0.Text = sender.Text : Form1.Label31.Text = sender.Text
        End Select
    End Sub

    ''' <summary>
    ''' HScroll1.Value indexes desenler directly, so it must stay within 0 to 3. Any other value
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub HScroll1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScroll1.ValueChanged
        Dim i As Integer
        ' Each bitmap is a single flat fill. Every face-down card of one orientation then shares
        ' the same Bitmap instance.
        Dim dik As New Bitmap(71, 96), yan As New Bitmap(96, 71)
        Graphics.FromImage(dik).Clear(desenler(HScroll1.Value))
        Graphics.FromImage(yan).Clear(desenler(HScroll1.Value))
        ' Indexes start at 1. All 26 sideways backs are updated, but only the first 14 upright
        ' ones.
        For i = 1 To 26
            If i <= 14 Then Form1.kagitlarkapalidik(i).Image = dik
            Form1.kagitlarkapaliyan(i).Image = yan
        Next
    End Sub

    Private Sub Command6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command6.Click
        ' The dialog starts on the current swatch colour. Cancel leaves both the button and
        ' Form1's background as they were.
        ColorDialog1.Color = Command6.BackColor
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            Command6.BackColor = ColorDialog1.Color
            Form1.BackColor = ColorDialog1.Color
        End If
    End Sub
End Class
