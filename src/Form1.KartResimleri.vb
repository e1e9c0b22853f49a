Option Compare Text

Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' Each PictureBox field below is declared WithEvents, so a method can subscribe to its events
    ''' with a Handles clause, and Public, so code outside the form can reach it directly. The
    ''' declaration only creates the field, which holds Nothing until a control is assigned to it,
    ''' so any use before that assignment throws a NullReferenceException.
    ''' </summary>
    Public WithEvents _Image1_51 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_50 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_49 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_48 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_47 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_46 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_45 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_44 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_43 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_42 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_41 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_40 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_39 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_38 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_37 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_36 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_35 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_34 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_33 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_32 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_31 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_30 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_29 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_28 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_27 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_26 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_25 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_24 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_23 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_22 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_21 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_20 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_19 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_18 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_17 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_16 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_15 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_14 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_13 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_12 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_11 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_9 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_8 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_7 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_6 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_5 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_4 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_3 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' This is a Label rather than a PictureBox, but it is declared the same way, Public and
    ''' WithEvents.
    ''' </summary>
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
#End Region

End Class
