' Builds client documents from a local Jet database over one shared OLE DB connection: a
' competitor analysis sheet in a new Excel workbook, and a proposal in a new Word document copied
' from a template. The Proceed button picks a builder from the checked radio button. Each builder
' reads the current client's ID from StartApplication.ShareClass and opens and closes the
' connection around every query, so only one reader is open at a time. The proposal path fills
' tags such as <<CITY>> by calling findandreplace. findandreplace works on the Word instance
' stored in docApp, so it must run while ProposalCreation holds that instance. An error in either
' builder is shown in a message box and stops the rest of that document.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Public Class ClientDocuments
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Instance field initializers run right after MyBase.New, so ourConn already holds the
    ''' connection string when the connection is created in this constructor; the connection stays
    ''' closed until a builder opens it.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'The connection is created before the controls are built
        clientConnection = New OleDbConnection(ourConn)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The methods below read the shared members SharedClientName and SharedClientID through the type
    ''' name, not through this instance.
    ''' </summary>
    Dim varCompanyName As New StartApplication.ShareClass
    ''' <summary>
    ''' Jet OLE DB connection string with a fixed database file path; every query in this form goes
    ''' through it.
    ''' </summary>
    Dim ourConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;Persist Security Info=False"

    ''' <summary>
    ''' Shared by both builders: each query opens it, runs one reader and closes it again, because
    ''' Open on a connection that is already open raises an error.
    ''' </summary>
    Dim clientConnection As OleDbConnection
    ''' <summary>
    ''' Reused by every query; each builder overwrites these before use, so they carry no state from
    ''' one call to the next.
    ''' </summary>
    Dim clientCommand As OleDbCommand
    Dim clientDataReader As OleDbDataReader
    Dim strSqlStatement As String
    ''' <summary>
    ''' Set by ProposalCreation and read by findandreplace, which searches docApp.Selection; it is
    ''' set to Nothing when the proposal is done.
    ''' </summary>
    Dim docApp As Word.Application

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MainFormMDI As MainMDI = If(MdiParent, New MainMDI)
        MainFormMDI.Show()
        MainFormMDI.Activate()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three radio buttons share one group box, so at most one builder runs per click; none is
    ''' checked at start, so a click before a choice does nothing.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If radbAnalysis.Checked = True Then
            AnalysisReport()
        End If

        If radbProposal.Checked = True Then
            ProposalCreation()
        End If

        If radbPresentation.Checked = True Then
            PresentationCreation()
        End If

    End Sub

    ''' <summary>
    ''' Fills the first sheet of a new workbook with the client's spending per product from
    ''' tblProductUsageAndCompAnalysis, adds Excel formulas for the total and each product's share,
    ''' then leaves Excel visible for the user.
    ''' </summary>
    Friend Sub AnalysisReport()

        'declaring variables for excel, worksheet, and workbook
        Dim xlApp As Excel.Application
        Dim xlWorkBook As Excel.Workbook
        Dim xlWorkSheet As Excel.Worksheet

        'declaring variable for building sheet
        Dim IndustryName As String

        '***make a connection to the Excel application.

        Try

            '**create instance of Excel.
            xlApp = CreateObject("Excel.Application")

            '**Create a new workbook.
            xlWorkBook = xlApp.Workbooks.Add

            '**get a refernce to the first worksheet in the workbook.
            xlWorkSheet = xlWorkBook.Worksheets(1)

            '**add a title for column A
            xlWorkSheet.Cells(1, 1) = "This is Competitor Analysis Report for Customer: " & StartApplication.ShareClass.SharedClientName & "  Customer ID: " & StartApplication.ShareClass.SharedClientID

            'connecting to database
            clientConnection.Open()

            '***SQL statement for get data from tblProductUsageAndCompAnalysis using client id
            strSqlStatement = "SELECT * FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & StartApplication.ShareClass.SharedClientID

            clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
            ' Every matching row writes to the same cells, so with several rows the last one wins;
            ' with no rows only the title, the total label and the formulas are written, and the
            ' share formulas then divide by a zero total.
            clientDataReader = clientCommand.ExecuteReader()

            '***build analysis report
            Do While clientDataReader.Read = True

                'save industry name to build report
                IndustryName = clientDataReader.Item(1)

                xlWorkSheet.Cells(2, 1) = "Customer's Industry Type is: " & IndustryName

                'Build column head for analysis report
                xlWorkSheet.Cells(4, 1) = "Products"
                xlWorkSheet.Cells(4, 2) = "Order Value(in Dollars)"
                xlWorkSheet.Cells(4, 3) = "Current Provider"
                xlWorkSheet.Cells(4, 4) = "% of Total Order Value"

                'Build row head and display data
                xlWorkSheet.Cells(6, 1) = "Computer Paper"
                ' Each product reads a fixed pair of reader columns, with each pair four columns
                ' after the last: order value at 4, 8, 12, 16, 20, 24 and provider at 5, 9, 13,
                ' 17, 21, 25. A null value becomes 0 so the sums still add, and a null provider
                ' becomes NA.
                xlWorkSheet.Cells(6, 2) = IIf(IsDBNull(clientDataReader.Item(4)), 0, clientDataReader.Item(4))
                xlWorkSheet.Cells(6, 3) = IIf(IsDBNull(clientDataReader.Item(5)), "NA", clientDataReader.Item(5))

                xlWorkSheet.Cells(7, 1) = "Copy Paper"
                xlWorkSheet.Cells(7, 2) = IIf(IsDBNull(clientDataReader.Item(8)), 0, clientDataReader.Item(8))
                xlWorkSheet.Cells(7, 3) = IIf(IsDBNull(clientDataReader.Item(9)), "NA", clientDataReader.Item(9))

                xlWorkSheet.Cells(8, 1) = "Gel Ink Pen"
                xlWorkSheet.Cells(8, 2) = IIf(IsDBNull(clientDataReader.Item(12)), 0, clientDataReader.Item(12))
                xlWorkSheet.Cells(8, 3) = IIf(IsDBNull(clientDataReader.Item(13)), "NA", clientDataReader.Item(13))

                xlWorkSheet.Cells(9, 1) = "Highlighter"
                xlWorkSheet.Cells(9, 2) = IIf(IsDBNull(clientDataReader.Item(16)), 0, clientDataReader.Item(16))
                xlWorkSheet.Cells(9, 3) = IIf(IsDBNull(clientDataReader.Item(17)), "NA", clientDataReader.Item(17))

                xlWorkSheet.Cells(10, 1) = "Scotch Tape"
                xlWorkSheet.Cells(10, 2) = IIf(IsDBNull(clientDataReader.Item(20)), 0, clientDataReader.Item(20))
                xlWorkSheet.Cells(10, 3) = IIf(IsDBNull(clientDataReader.Item(21)), "NA", clientDataReader.Item(21))

                xlWorkSheet.Cells(11, 1) = "Glue Stic"
                xlWorkSheet.Cells(11, 2) = IIf(IsDBNull(clientDataReader.Item(24)), 0, clientDataReader.Item(24))
                xlWorkSheet.Cells(11, 3) = IIf(IsDBNull(clientDataReader.Item(25)), "NA", clientDataReader.Item(25))
            Loop

            ' close connnection and reader
            clientDataReader.Close()
            clientConnection.Close()

            'build total amount customer spend every month flied and percent for every product every month field
            xlWorkSheet.Cells(13, 1) = "Total Order Value is: "
            ' Bolding goes through Selection, so it applies to the active sheet, which is the
            ' sheet just created.
            xlWorkSheet.Range("A1:D13").Select()

            'Make the selected range bold
            xlApp.Selection.Font.Bold = True

            xlWorkSheet.Columns("A:A").ColumnWidth = 20

            xlWorkSheet.Columns("B:B").ColumnWidth = 25

            xlWorkSheet.Columns("C:C").ColumnWidth = 25

            xlWorkSheet.Range("B6:B13").Select()

            xlWorkSheet.Range("B13").Activate()
            ' R1C1 offsets are relative to B13: R[-7] to R[-1] covers rows 6 to 12, so the total
            ' adds the six product values and the blank row 12.
            xlApp.ActiveCell.FormulaR1C1 = "=SUM(R[-7]C:R[-1]C)"

            xlWorkSheet.Range("B13").Select()
            xlApp.Selection.Font.Bold = True


            'total % calculate
            xlWorkSheet.Range("D6").Select()
            ' RC[-2] is column B of the same row and R[7]C[-2] is B13, so D6 = B6 / B13 * 100;
            ' each later row lowers the row offset by one so it still points at B13. For example,
            ' B6 = 250 and B13 = 1000 give 25.00, and a zero total makes these cells show Excel's
            ' division error.
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[7]C[-2])*100"

            xlWorkSheet.Range("D7").Select()
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[6]C[-2])*100"

            xlWorkSheet.Range("D8").Select()
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[5]C[-2])*100"

            xlWorkSheet.Range("D9").Select()
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[4]C[-2])*100"

            xlWorkSheet.Range("D10").Select()
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[3]C[-2])*100"

            xlWorkSheet.Range("D11").Select()
            xlApp.ActiveCell.FormulaR1C1 = "=(RC[-2]/R[2]C[-2])*100"

            'Make analysis report more format
            xlWorkSheet.Range("D6:D11").Select()
            xlApp.Selection.NumberFormat = "0.00"

            xlWorkSheet.Range("D6:D13").Select()
            xlWorkSheet.Range("D13").Activate()
            ' Uses the same relative sum as B13, this time over D6:D12; when the total is nonzero
            ' the shares add up to 100.
            xlApp.ActiveCell.FormulaR1C1 = "=SUM(R[-7]C:R[-1]C)"

            xlWorkSheet.Range("B6:B13").Select()

            With xlApp.Selection
                .HorizontalAlignment = -4108
            End With

            'Select cell H1 before showing the spreadsheet.
            xlWorkSheet.Range("H1:H1").Select()

            'Make the Excel Spreadsheet visible to the user.
            xlWorkSheet.Application.Visible = True

            'Makes sure that the system releases the rest of the variables from memory.
            xlWorkSheet = Nothing
            xlWorkBook = Nothing
            ' Only this code's references are dropped; Excel stays open with the visible workbook
            ' for the user to keep or save.
            xlApp = Nothing

        Catch ex As Exception
            ' Any database or Excel failure is reported here and ends the report at the step that
            ' failed; closing the connection also closes an open reader.
            clientConnection.Close()
            MsgBox(Err.Description)

        End Try
    End Sub

    ''' <summary>
    ''' Copies the template's text into a new Word document, then replaces its tags with client,
    ''' sales rep, issue, solution, product and date text.
    ''' </summary>
    Friend Sub ProposalCreation()

        Dim newDoc As Word.Document
        '*make a connection to the Word application.

        Try
            docApp = CreateObject("Word.Application") ' If the document is already open use the GetObject Function

            '*Makes sure that the user can actually see the word document before updating it. 
            docApp.Visible = True

            Dim doc As Word.Document
            Dim documents As Word.Documents
            Dim strTemplatePath As String
            strTemplatePath = "c:\easyselling\ProposalTemplate.doc"


            'Open the existing template document and get the reference of the already opened document
            With docApp
                documents = .Application.Documents
                documents.Open(strTemplatePath)

                ' Add method by default take the template document which is the normal.dot
                'If the template already opened then select all and copy it !

                doc = docApp.ActiveDocument
                ' The template's whole story goes through the clipboard into a fresh document, so
                ' tags are replaced in the copy and the template file stays unchanged; whatever
                ' the clipboard held before is overwritten.
                docApp.Selection.WholeStory()
                docApp.Selection.Copy()

                ' Add method by default take the template document which is the normal.dot
                'Add a new document and paste it !

                newDoc = docApp.Documents.Add()
                ' Add made the new document active, so the paste and every later Selection-based
                ' search work on the copy.
                docApp.Selection.Paste()
                docApp.Selection.HomeKey(6)

                'find and replace information with values from database 

                clientConnection.Open()

                '***SQL statement for get data from tblClients using client id
                strSqlStatement = "SELECT * FROM tblClients WHERE Client_ID = " & StartApplication.ShareClass.SharedClientID

                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientDataReader = clientCommand.ExecuteReader()

                '***Get name and address from tblClients 
                Do While clientDataReader.Read = True

                    ' Each call replaces every place the tag appears, and the tag is then gone; if
                    ' the query returned several rows, only the first row's values would reach the
                    ' document.
                    findandreplace("<<CLIENT BUSINESS NAME>>", IIf(IsDBNull(clientDataReader.Item(1)), "NA", clientDataReader.Item(1)))

                    ' vbCr is a paragraph mark in Word, so the fields land on separate lines,
                    ' and a null field becomes NA.
                    findandreplace("<<ADDRESS LINE>>", IIf(IsDBNull(clientDataReader.Item(4)), "NA", clientDataReader.Item(4)) + vbCr + _
                    IIf(IsDBNull(clientDataReader.Item(5)), "NA", clientDataReader.Item(5)))

                    findandreplace("<<CITY>>", IIf(IsDBNull(clientDataReader.Item(6)), "NA", clientDataReader.Item(6)) + _
                    vbCr + IIf(IsDBNull(clientDataReader.Item(7)), "NA", clientDataReader.Item(7)) + vbCr + _
                    IIf(IsDBNull(clientDataReader.Item(8)), "NA", clientDataReader.Item(8)))

                Loop

                ' close connnection and reader
                clientDataReader.Close()
                clientConnection.Close()

                'get sales rep information
                clientConnection.Open()

                '***SQL statement for get data from tblSalesRep
                strSqlStatement = "SELECT * FROM tblSalesRep"

                ' tblSalesRep is read without a filter; the first row fills the tags, and later
                ' rows find nothing left to replace.
                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientDataReader = clientCommand.ExecuteReader()

                '***put salesrep into document 
                Do While clientDataReader.Read = True

                    findandreplace("<<SALESREP>>", IIf(IsDBNull(clientDataReader.Item(1)), "NA", clientDataReader.Item(1)))

                    findandreplace("<<OUR ADDRESS LINE>>", IIf(IsDBNull(clientDataReader.Item(3)), "NA", clientDataReader.Item(3)) + vbCr + _
                    IIf(IsDBNull(clientDataReader.Item(4)), "NA", clientDataReader.Item(4)))

                    findandreplace("<<OURCITY>>", IIf(IsDBNull(clientDataReader.Item(5)), "NA", clientDataReader.Item(5)) + vbCr + _
                    IIf(IsDBNull(clientDataReader.Item(6)), "NA", clientDataReader.Item(6)) + vbCr + _
                    IIf(IsDBNull(clientDataReader.Item(7)), "NA", clientDataReader.Item(7)))

                Loop

                ' close connnection and reader
                clientDataReader.Close()
                clientConnection.Close()

                'connect with clientexpectation table and gat the data where selected is True and put that into the document 
                clientConnection.Open()

                '***SQL statement for get data from tblClientExpectations; Select is True; Client_ID is equal to given Client_ID 
                strSqlStatement = "SELECT Expectation FROM tblClientExpectations WHERE selected = True AND Client_ID = " & StartApplication.ShareClass.SharedClientID

                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientDataReader = clientCommand.ExecuteReader()

                '***Get the data which are selected by the user 
                Dim strIssuesMentioned As String = "The Following Issues were discussed:" & vbCr & vbCr

                ' Each selected expectation is followed by a blank line. With rows A and B the
                ' text is the heading, a blank line, A, a blank line, B, a blank line; with no
                ' rows only the heading is inserted.
                Do While clientDataReader.Read = True

                    strIssuesMentioned = strIssuesMentioned + clientDataReader.Item(0) + vbCr + vbCr

                Loop

                ' close connnection and reader
                clientDataReader.Close()
                clientConnection.Close()

                ' Word accepts at most 255 characters in Find.Replacement.Text, so findandreplace
                ' types the text over each match instead.
                findandreplace("<<ISSUESMENTIONED>>", strIssuesMentioned)

                'connect with clientsolution table
                clientConnection.Open()

                '***SQL statement for get data from tblClientSolutions; Select is True; Client_ID is equal to given Client_ID 
                strSqlStatement = "SELECT solution FROM tblClientSolutions WHERE selected = True AND Client_ID = " & StartApplication.ShareClass.SharedClientID

                clientCommand = New OleDbCommand(strSqlStatement, clientConnection)
                clientDataReader = clientCommand.ExecuteReader()

                '***Get the data which are selected by the user 
                Dim strSuggestedSolutions As String = "The Following Solutions are Suggested:" & vbCr & vbCr

                ' Built the same way as the issues text, from the selected solutions of this
                ' client.
                Do While clientDataReader.Read = True

                    strSuggestedSolutions = strSuggestedSolutions + clientDataReader.Item(0) + vbCr + vbCr

                Loop

                ' close connnection and reader
                clientDataReader.Close()
                clientConnection.Close()

                findandreplace("<<SUGGESTEDSOLUTIONS>>", strSuggestedSolutions)

                'Manual selection of product(s) which need to be included in this proposal
                Dim strProducts As String = "This Proposal is offered for following product(s):" & vbCr

                ' For example, with Copy Paper and Glue Stic checked the text is the heading, an
                ' empty paragraph, Copy Paper, then Glue Stic; with nothing checked only the
                ' heading remains.
                If chkbCompPaper.Checked Then
                    strProducts = strProducts & vbCr & "Computer Paper"
                End If

                If chkbCopyPaper.Checked Then
                    strProducts = strProducts & vbCr & "Copy Paper"
                End If

                If chkbGelInkPen.Checked Then
                    strProducts = strProducts & vbCr & "Gel Ink Pen"
                End If

                If chkbHighlighter.Checked Then
                    strProducts = strProducts & vbCr & "HighLighter"
                End If

                If chkbScotchTape.Checked Then
                    strProducts = strProducts & vbCr & "Scotch Tape"
                End If

                If chkbGlueStic.Checked Then
                    strProducts = strProducts & vbCr & "Glue Stic"
                End If

                findandreplace("<<PRODUCTS>>", strProducts)

                ' Both dates go in exactly as typed; nothing parses or formats them.
                findandreplace("<<PDATE>>", ProposalDate.Text)
                findandreplace("<<EDATE>>", ExpiryDate.Text)

            End With

            ' set the reference to nothing
            doc = Nothing
            newDoc = Nothing
            ' Word and both documents stay open for the user; once docApp is Nothing,
            ' findandreplace can no longer run.
            docApp = Nothing

        Catch ex As Exception
            ' A failure leaves the new document partly filled, with tags not yet reached still in
            ' place.
            clientConnection.Close()
            MsgBox(Err.Description)

        End Try

    End Sub

    ''' <summary>
    ''' Builds a presentation for review: a title slide for the client, then the selected issues
    ''' and solutions, each on its own slide, and leaves PowerPoint visible for the user.
    ''' </summary>
    Friend Sub PresentationCreation()
        Dim pptApp As PowerPoint.Application
        Dim pptPresentation As PowerPoint.Presentation
        Try
            pptApp = CreateObject("PowerPoint.Application")
            pptPresentation = pptApp.Presentations.Add()
            pptPresentation.Slides.Add("Presentation for Review", StartApplication.ShareClass.SharedClientName)

            pptPresentation.Slides.Add("Issues Discussed", SelectedLines("SELECT Expectation FROM tblClientExpectations WHERE selected = True AND Client_ID = ?"))
            pptPresentation.Slides.Add("Suggested Solutions", SelectedLines("SELECT solution FROM tblClientSolutions WHERE selected = True AND Client_ID = ?"))

            pptApp.Visible = True
            pptPresentation = Nothing
            pptApp = Nothing
        Catch ex As Exception
            clientConnection.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The first column of each row that sql selects for the current client, one per line.
    ''' </summary>
    Private Function SelectedLines(ByVal sql As String) As String
        SelectedLines = ""
        clientConnection.Open()
        clientCommand = New OleDbCommand(sql, clientConnection)
        clientCommand.Parameters.AddWithValue("?", StartApplication.ShareClass.SharedClientID)
        clientDataReader = clientCommand.ExecuteReader()
        Do While clientDataReader.Read = True
            SelectedLines = SelectedLines + clientDataReader.Item(0) + vbCr
        Loop
        clientDataReader.Close()
        clientConnection.Close()
    End Function

    'this procedure find and replace product description if this product is selected by user
    Public Sub findandreplace(ByVal findtext As String, ByVal replacementText As String)

        ' Replaces every occurrence of findtext in the active Word document. It finds a match,
        ' replaces that single match, moves past it, and repeats until a search finds nothing;
        ' docApp must already hold the Word instance.
        'following word variable
        Dim find As Word.Find
        Dim findagain As Integer
        Dim blnFound As Boolean
        Dim selection As Word.Selection

        ' Clearing formatting keeps formatting left from an earlier search from narrowing this
        ' one.
        With docApp.Selection
            'clear word formation
            .Find.ClearFormatting()
            .Find.Replacement.ClearFormatting()
        End With

        With docApp.Selection.Find
            'you need to find what
            .Text = findtext
            .Forward = True
            ' With wrap set to continue, the search restarts from the top, so matches before the
            ' insertion point are still found.
            .Wrap = Word.WdFindWrap.wdFindContinue
            .Format = False
            .MatchCase = False
            .MatchWholeWord = False
            .MatchWildcards = False
            .MatchSoundsLike = False
            .MatchAllWordForms = False

        End With

        ' 1 keeps the loop running; it drops to 0 on the first search that finds nothing.
        findagain = 1

        'do loop through  the whole document
        While findagain = 1
            ' replacementText must not contain findtext: each replace would otherwise create a new
            ' match, and the loop would not end.
            find = docApp.Selection.Find
            'find the next match
            blnFound = find.Execute()

            ' Execute selects the match it finds; collapsing to the match's start and executing
            ' again selects just that match, and typing replaces it. Find.Replacement.Text would
            ' take at most 255 characters.
            If blnFound Then

                selection = docApp.Selection

                ' collase selection depend on the direction of search  
                ' true = collapse start and false = collapse end
                If selection.Find.Forward Then

                    selection.Collapse(1)

                Else
                    selection.Collapse(0)
                End If

                'replace this match
                selection.Find.Execute()
                selection.TypeText(replacementText)

                'collapse to the other end so find and replace for the next match
                If selection.Find.Forward Then
                    selection.Collapse(0)
                Else
                    selection.Collapse(1)
                End If
                selection = Nothing
            Else
                findagain = 0
            End If
        End While
    End Sub

End Class
