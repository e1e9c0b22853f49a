' Stand-in for AxShockwaveFlashObjects.AxShockwaveFlash, the Flash player's ActiveX (an ad
' banner), which can't be had here: a plain control that shows nothing.
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace AxShockwaveFlashObjects
    Public Class AxShockwaveFlash
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
