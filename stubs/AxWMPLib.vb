' Stand-in for Windows Media Player's ActiveX control (AxWMPLib), which can't be had here.
' It is a plain control with the one member that FrmGame's designer sets beyond Control's own;
' it plays nothing, and the game screen keeps it hidden.
Namespace Global.AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
