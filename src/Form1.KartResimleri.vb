Option Compare Text

Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses that name these fields. Assigning a
    ''' new PictureBox to one of them detaches its handlers from the old control and attaches them
    ''' to the new one. Each card image is a separate field, not an array element, so code acting on
    ''' every card must name or enumerate each field. Renaming a field breaks any Handles clause or
    ''' outside reference that uses its name.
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
    ''' Being Public, this label can be read and written from outside the form. It follows the same
    ''' WithEvents and renaming rules as the card images.
    ''' </summary>
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
#End Region

End Class
