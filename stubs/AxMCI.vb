' Stand-in for AxMCI.AxMMControl, the interop wrapper of the ActiveX Multimedia (MCI) control,
' a sound device that can't be had here. It is a hidden control that keeps what it is told and
' plays nothing.
Namespace AxMCI
    Public Class AxMMControl
        Inherits System.Windows.Forms.Control

        Public Property Command As String
        Public Property FileName As String
        Public Property Wait As Boolean
    End Class
End Namespace
