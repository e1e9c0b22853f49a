Option Compare Text
Option Explicit On
'Hakkında penceresi: programın adı ve sürümü
Friend Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New System.Windows.Forms.Label
    Friend WithEvents Command1 As New System.Windows.Forms.Button

    ''' <summary>
    ''' The about box is built in code: a fixed, centred dialog with no minimise or maximise box and
    ''' no taskbar entry, a centred label across the top and a Tamam button under it.
    ''' </summary>
    Public Sub New()
        Me.Text = "BaTTaK"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ClientSize = New System.Drawing.Size(260, 110)
        Me.Label1.SetBounds(12, 12, 236, 44)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command1.SetBounds(92, 70, 75, 25)
        Me.Command1.Text = "Tamam"
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Command1)
    End Sub

    Private Sub Form6_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The text is built at Load, not in the constructor, from Form1's title and Label32 on two
        ' lines.
        Label1.Text = Form1.Text & vbNewLine & "Sürüm " & Form1.Label32.Text
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        ' Unlike Form4, this form has no FormClosing handler, so this close is not turned into a
        ' hide.
        Me.Close()
    End Sub
End Class
