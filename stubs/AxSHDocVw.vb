' Stand-in for AxSHDocVw.AxWebBrowser, the Internet Explorer ActiveX control (not to be had here):
' a plain read-only text box with the members the forms call, which shows the text of the local
' file that Navigate2 is given.
Imports System.ComponentModel

Namespace Global.AxSHDocVw

    Public Class AxWebBrowser
        Inherits TextBox
        Implements ISupportInitialize

        Public Property ContainingControl() As ContainerControl
        Public Property OcxState() As AxHost.State

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
            ScrollBars = ScrollBars.Vertical
        End Sub

        Public Sub Navigate2(ByVal url As Object)
            Text = IO.File.ReadAllText(CStr(url))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
