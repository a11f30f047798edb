' Stand-in for AxSHDocVw.AxWebBrowser, the interop wrapper of Internet Explorer's WebBrowser
' ActiveX control, which needs COM and that browser. It fetches nothing: it is a plain label that
' shows the address Navigate was given, so a person and the tests can read where the page would open.
Namespace AxSHDocVw
    Public Class AxWebBrowser
        Inherits System.Windows.Forms.Label
        Implements System.ComponentModel.ISupportInitialize

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public Sub Navigate(ByVal URL As String)
            Text = URL
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
