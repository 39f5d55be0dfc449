' Stand-in for Microsoft PowerPoint (a host program not to be had here), made by
' CreateObject("PowerPoint.Application"): the members that ClientDocuments calls. When the
' application is made visible, each presentation's slides are written as text to
' Presentation<n>.txt in the working folder.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.PowerPoint

    <ProgId("PowerPoint.Application")> Public Class Application
        Public ReadOnly Presentations As New Presentations

        Public WriteOnly Property Visible() As Boolean
            Set(ByVal value As Boolean)
                If value Then
                    For n As Integer = 0 To Presentations.Items.Count - 1
                        IO.File.WriteAllText("Presentation" & (n + 1) & ".txt", String.Join(vbCrLf & vbCrLf, Presentations.Items(n).Slides.Items))
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Presentations
        Friend ReadOnly Items As New List(Of Presentation)

        Public Function Add() As Presentation
            Add = New Presentation
            Items.Add(Add)
        End Function
    End Class

    Public Class Presentation
        Public ReadOnly Slides As New Slides
    End Class

    ' Each slide is held as its title and body text.
    Public Class Slides
        Friend ReadOnly Items As New List(Of String)

        Public Sub Add(ByVal title As String, ByVal body As String)
            Items.Add(title & vbCrLf & body)
        End Sub
    End Class

End Namespace
