' Stand-in for Microsoft Excel (a host program not to be had here), made by
' CreateObject("Excel.Application"): the members that ClientDocuments calls. Each sheet keeps its
' cells, values and formulas alike; when the application is made visible, every sheet is written
' as tab-separated rows to Book<n>.txt in the working folder.
Imports System.Runtime.InteropServices

Namespace Global.Microsoft.Office.Interop.Excel

    <ProgId("Excel.Application")> Public Class Application
        Public ReadOnly Workbooks As New Workbooks(Me)
        Public Selection As Range
        Public ActiveCell As Range
        Private shown As Boolean

        Public Property Visible() As Boolean
            Get
                Return shown
            End Get
            Set(ByVal value As Boolean)
                shown = value
                If value Then
                    For Each book As Workbook In Workbooks.Items
                        book.Save()
                    Next
                End If
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Items As New List(Of Workbook)
        Private ReadOnly owner As Application

        Friend Sub New(ByVal owner As Application)
            Me.owner = owner
        End Sub

        Public Function Add() As Workbook
            Dim book As New Workbook(owner, "Book" & (Items.Count + 1) & ".txt")
            Items.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sheets As New List(Of Worksheet)
        Private ReadOnly fileName As String

        Friend Sub New(ByVal owner As Application, ByVal fileName As String)
            Me.fileName = fileName
            sheets.Add(New Worksheet(owner))
        End Sub

        Public ReadOnly Property Worksheets(ByVal index As Integer) As Worksheet
            Get
                Return sheets(index - 1)
            End Get
        End Property

        Friend Sub Save()
            Dim text As New Text.StringBuilder
            For Each sheet As Worksheet In sheets
                For row As Integer = 1 To sheet.LastRow
                    Dim line As New List(Of String)
                    For column As Integer = 1 To sheet.LastColumn
                        ' A cell holding a formula is written out as its formula text, where Excel
                        ' would show the value it computes.
                        line.Add(CStr(sheet.Cells(row, column)))
                    Next
                    text.AppendLine(String.Join(vbTab, line))
                Next
            Next
            IO.File.WriteAllText(fileName, text.ToString())
        End Sub
    End Class

    Public Class Worksheet
        Public ReadOnly Application As Application
        Private ReadOnly values As New Dictionary(Of Drawing.Point, Object)
        Friend LastRow, LastColumn As Integer

        Friend Sub New(ByVal owner As Application)
            Application = owner
        End Sub

        Public Property Cells(ByVal row As Integer, ByVal column As Integer) As Object
            Get
                Dim value As Object = Nothing
                values.TryGetValue(New Drawing.Point(column, row), value)
                Return value
            End Get
            Set(ByVal value As Object)
                values(New Drawing.Point(column, row)) = value
                LastRow = Math.Max(LastRow, row)
                LastColumn = Math.Max(LastColumn, column)
            End Set
        End Property

        Public Function Range(ByVal address As String) As Range
            Return New Range(Me, address)
        End Function

        Public Function Columns(ByVal address As String) As Range
            Return Range(address)
        End Function
    End Class

    ' A block of cells named in A1 style; only its first cell takes a formula.
    Public Class Range
        Public ReadOnly Font As New Font
        ''' <summary>
        ''' These formatting values are stored but never reach the saved text, whereas Excel applies
        ''' them to the cells.
        ''' </summary>
        Public ColumnWidth, NumberFormat, HorizontalAlignment As Object
        Private ReadOnly sheet As Worksheet
        Private ReadOnly address As String

        Friend Sub New(ByVal sheet As Worksheet, ByVal address As String)
            Me.sheet = sheet
            Me.address = address
        End Sub

        Public Sub [Select]()
            sheet.Application.Selection = Me
            Activate()
        End Sub

        Public Sub Activate()
            sheet.Application.ActiveCell = Me
        End Sub

        Public Property FormulaR1C1() As Object
            Get
                Return sheet.Cells(FirstRow, FirstColumn)
            End Get
            Set(ByVal value As Object)
                sheet.Cells(FirstRow, FirstColumn) = value
            End Set
        End Property

        Private ReadOnly Property FirstColumn() As Integer
            Get
                ' Only the address's first letter is read as the column, so a cell in column AA or
                ' beyond lands in a one-letter column here, whereas Excel reads columns of any
                ' letter count.
                Return Asc(address.ToUpper()(0)) - Asc("A") + 1
            End Get
        End Property

        Private ReadOnly Property FirstRow() As Integer
            Get
                Return CInt(Val(address.Substring(1)))
            End Get
        End Property
    End Class

    Public Class Font
        Public Bold As Object
    End Class

End Namespace
