' Stand-in for Axmscomctl.AxSlider, the ActiveX slider of Microsoft's common controls, which
' can't be had here: a working slider on WinForms' TrackBar. Its range is set by the form.
Imports System.Windows.Forms

Namespace Axmscomctl
    Public Class AxSlider
        Inherits TrackBar

        Public Event ClickEvent As EventHandler

        Public Property OcxState As AxHost.State

        Public Sub New()
            TickStyle = TickStyle.None
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickEvent(Me, e)
        End Sub
    End Class
End Namespace
