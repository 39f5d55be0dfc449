' Stand-in for Microsoft Word (a host program not to be had here), made by
' CreateObject("Word.Application"): the members that ClientDocuments calls. A document is plain
' text; Documents.Open reads a file as text, and the selection, clipboard and Find/Replace move
' through that text. While the application is visible, each new document is written to
' Document<n>.txt in the working folder whenever its text changes.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Word

    Public Enum WdFindWrap
        wdFindStop = 0
        wdFindContinue = 1
        wdFindAsk = 2
    End Enum

    <ProgId("Word.Application")> Public Class Application
        Public ReadOnly Documents As New Documents(Me)
        Public ReadOnly Selection As New Selection(Me)
        Public ActiveDocument As Document
        Public Visible As Boolean
        Friend Clipboard As String = ""

        Public ReadOnly Property Application() As Application
            Get
                Return Me
            End Get
        End Property

        Friend Sub Activate(ByVal document As Document)
            ActiveDocument = document
            Selection.Start = 0
            Selection.End = 0
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly owner As Application
        Private count As Integer

        Friend Sub New(ByVal owner As Application)
            Me.owner = owner
        End Sub

        Public Function Open(ByVal fileName As Object) As Document
            Return Activate(New Document(IO.File.ReadAllText(CStr(fileName)), Nothing))
        End Function

        Public Function Add() As Document
            count += 1
            Return Activate(New Document("", "Document" & count & ".txt"))
        End Function

        Private Function Activate(ByVal document As Document) As Document
            owner.Activate(document)
            Return document
        End Function
    End Class

    Public Class Document
        Public Text As String
        Friend ReadOnly FileName As String

        Friend Sub New(ByVal text As String, ByVal fileName As String)
            Me.Text = text
            Me.FileName = fileName
        End Sub
    End Class

    ' The selected stretch [Start, End) of the active document's text.
    Public Class Selection
        Public ReadOnly Find As Find
        Friend Start, [End] As Integer
        Private ReadOnly owner As Application

        Friend Sub New(ByVal owner As Application)
            Me.owner = owner
            Find = New Find(Me)
        End Sub

        Friend ReadOnly Property Document() As Document
            Get
                Return owner.ActiveDocument
            End Get
        End Property

        Public Sub WholeStory()
            Start = 0
            [End] = Document.Text.Length
        End Sub

        Public Sub Copy()
            owner.Clipboard = Document.Text.Substring(Start, [End] - Start)
        End Sub

        Public Sub Paste()
            TypeText(owner.Clipboard)
            Start = [End]
        End Sub

        ' Replaces the selected text, which stays selected.
        Public Sub TypeText(ByVal text As String)
            Document.Text = Document.Text.Substring(0, Start) & text & Document.Text.Substring([End])
            [End] = Start + text.Length
            If owner.Visible And Document.FileName IsNot Nothing Then IO.File.WriteAllText(Document.FileName, Document.Text)
        End Sub

        ' 6 is the start of the whole story.
        Public Sub HomeKey(ByVal unit As Integer)
            Start = 0
            [End] = 0
        End Sub

        ' 1 collapses to the start, 0 to the end.
        Public Sub Collapse(ByVal direction As Integer)
            If direction = 1 Then [End] = Start Else Start = [End]
        End Sub
    End Class

    Public Class Find
        Public ReadOnly Replacement As New Replacement
        Public Text As String
        Public Forward As Boolean = True
        Public Wrap As WdFindWrap
        Public Format, MatchCase, MatchWholeWord, MatchWildcards, MatchSoundsLike, MatchAllWordForms As Boolean
        Private ReadOnly selection As Selection

        Friend Sub New(ByVal selection As Selection)
            Me.selection = selection
        End Sub

        Public Sub ClearFormatting()
        End Sub

        ' Selects the next match from the selection onwards, wrapping to the top when Wrap is
        ' wdFindContinue; with Replace 1 the match found is replaced and stays selected.
        Public Function Execute(Optional ByVal Replace As Integer = 0) As Boolean
            Dim comparison As StringComparison = If(MatchCase, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim at As Integer = selection.Document.Text.IndexOf(Text, selection.Start, comparison)
            If at < 0 And Wrap = WdFindWrap.wdFindContinue Then at = selection.Document.Text.IndexOf(Text, comparison)
            If at < 0 Then Return False
            selection.Start = at
            selection.End = at + Text.Length
            If Replace = 1 Then selection.TypeText(Replacement.Text)
            Return True
        End Function
    End Class

    Public Class Replacement
        Private replaceWith As String

        ' Word takes at most 255 characters here.
        Public Property Text() As String
            Get
                Return replaceWith
            End Get
            Set(ByVal value As String)
                If Len(value) > 255 Then Throw New ArgumentException("String parameter too long.")
                replaceWith = value
            End Set
        End Property

        Public Sub ClearFormatting()
        End Sub
    End Class

End Namespace
