Partial Class Form1
	Inherits System.Windows.Forms.Form
	
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Image3_1 As System.Windows.Forms.PictureBox
End Class
