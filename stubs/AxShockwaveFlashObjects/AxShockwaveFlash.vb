' Stand-in for the Shockwave Flash ActiveX control, a COM renderer that can't be had here.
' A plain control that keeps what frmMain hands it and plays nothing.
Public Class AxShockwaveFlash
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property Movie As String
    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
