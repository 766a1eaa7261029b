' Stand-in for the Internet Explorer ActiveX web browser control (AxSHDocVw.AxWebBrowser), which
' has no COM host here. It fetches and renders nothing: Navigate shows the address it was sent to
' and raises NavigateError when that address is not a well-formed absolute URL.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class AxWebBrowser
    Inherits Label
    Implements ISupportInitialize

    Public Event NavigateError(ByVal sender As Object, ByVal e As DWebBrowserEvents2_NavigateErrorEvent)

    Public Property ContainingControl As ContainerControl
    Public Property OcxState As AxHost.State

    Public Sub Navigate(ByVal URL As String)
        Text = URL
        If Not Uri.IsWellFormedUriString(URL, UriKind.Absolute) Then
            RaiseEvent NavigateError(Me, New DWebBrowserEvents2_NavigateErrorEvent)
        End If
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

' What NavigateError hands on; Form1 reads none of its members.
Public Class DWebBrowserEvents2_NavigateErrorEvent
    Inherits EventArgs
End Class
