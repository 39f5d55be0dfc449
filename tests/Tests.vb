' Runs the tests through the program's own forms, opened from MainMDI as a user would; a failed
' check ends the run with exit code 1. Each message box the code shows is answered from a queue
' (OK when it is empty) and its caption is kept, so a test can tell which message came up.
Module Tests

    ''' <summary>
    ''' The main window made in Main; Open compares its MDI children before and after a click.
    ''' </summary>
    Dim frame As Project1.MainMDI
    ''' <summary>
    ''' Consumed in order by AnswerBoxes, so an answer must be queued before the click that shows
    ''' its box.
    ''' </summary>
    ReadOnly answers As New Queue(Of DialogResult)
    ReadOnly captions As New List(Of String)

    ''' <summary>
    ''' Exiting at once stops the run at the first failure, so later tests never run on state a
    ''' failed step left behind.
    ''' </summary>
    Sub Check(ByVal ok As Boolean, ByVal what As String)
        Console.WriteLine(If(ok, "ok   ", "FAIL ") & what)
        If Not ok Then Environment.Exit(1)
    End Sub

    ''' <summary>
    ''' Runs on each 50 ms timer tick, which still fires while a message box waits modally. Setting
    ''' DialogResult closes that box, and only one box is handled per tick.
    ''' </summary>
    Sub AnswerBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                captions.Add(f.Text)
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
                Exit For
            End If
        Next
    End Sub

    ' Whether a message box with this caption came up since the previous call.
    Function Shown(ByVal caption As String) As Boolean
        ' Clearing here means each check sees only the boxes shown since the previous Shown or
        ' OnlyShown call, or since an explicit captions.Clear.
        Shown = captions.Contains(caption)
        captions.Clear()
    End Function

    ' Whether every message box since the previous call had one of these captions.
    Function OnlyShown(ByVal ParamArray allowed() As String) As Boolean
        ' With no captions given, this is true only when no box came up at all, because All over
        ' an empty list is true. An example is OnlyShown() after reopening the customer form.
        OnlyShown = captions.All(Function(caption) allowed.Contains(caption))
        captions.Clear()
    End Function

    Function Ctl(ByVal form As Form, ByVal name As String) As Object
        ' Searches nested containers too and takes the first match, so a missing name throws
        ' instead of returning Nothing.
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Raises a control's event through its On... method, as the user's action on it does.
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        ' The method is looked up on Control, but Invoke still dispatches to the target's own
        ' override. DoEvents then lets the handlers' queued work finish before the next check.
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {args})
        Application.DoEvents()
    End Sub

    Sub Click(ByVal form As Form, ByVal name As String)
        Raise(Ctl(form, name), "OnClick", EventArgs.Empty)
    End Sub

    ' Clicks one of MainMDI's picture buttons and returns the child screen it opened, if any.
    Function Open(ByVal button As String) As Form
        ' The newest child is taken as the screen just opened. Nothing means the click was
        ' refused, as when no customer is selected.
        Dim before As Integer = frame.MdiChildren.Length
        Click(frame, button)
        Return If(frame.MdiChildren.Length > before, frame.MdiChildren(frame.MdiChildren.Length - 1), Nothing)
    End Function

    Function Scalar(ByVal sql As String) As Object
        ' A separate SQLite connection on the program's database file, so each check reads what
        ' the forms committed. It returns the first column of the first row, or Nothing for an
        ' UPDATE or DELETE.
        Using db As New Mono.Data.Sqlite.SqliteConnection("Data Source=C:\EasySelling\EasySelling.mdb")
            db.Open()
            Return New Mono.Data.Sqlite.SqliteCommand(sql, db).ExecuteScalar()
        End Using
    End Function

    Sub Main()
        ' Started before MainMDI is shown, so a box raised during startup is answered too.
        Dim boxTimer As New Timer With {.Interval = 50}
        AddHandler boxTimer.Tick, AddressOf AnswerBoxes
        boxTimer.Start()
        frame = New Project1.MainMDI
        frame.Show()
        Application.DoEvents()
        Check(frame.MdiChildren.Length = 1 AndAlso TypeOf frame.MdiChildren(0) Is Project1.StartApplication, "MainMDI shows StartApplication as its MDI child")
        Check(IO.File.Exists("C:\EasySelling\EasySelling.mdb"), "the database is created from the schema on first start")
        Dim start As Form = frame.MdiChildren(0)
        Check(Ctl(start, "Panel2").Controls(0).Text.Contains("<html"), "the help tab shows help.html")

        ' Order matters. SalesRep needs the first-run state, Customer adds Acme, whose data
        ' Documents reads, and Delete removes customers last.
        SalesRep(start)
        Customer(start)
        IssuesAndSolutions()
        Documents()
        Delete(start)
        frame.Close()
    End Sub

    Sub SalesRep(ByVal start As Form)
        Dim tabs As TabControl = Ctl(start, "TabStart")
        ' SelectedIndex is set in code rather than by clicking the tab, so the welcome must come
        ' from the tab-change handling.
        tabs.SelectedIndex = 1
        Check(Shown("Welcome to EasySelling"), "the About You tab welcomes a first-time user, also when reached by keyboard")
        Click(start, "btnUpdate")
        Check(Shown("Information Missing") AndAlso Scalar("SELECT count(*) FROM tblSalesRep") = 0, "the sales rep's save refuses an empty name")
        ' Each entry is a control name and a value joined by a colon, so a value cannot itself
        ' contain a colon.
        For Each field As String In {"editName:Rita Rep", "editPhoneNumber:555-0100", "editEmailAddress:rita@example.com", "editCompany:Paper Co", "editAddress_Line1:1 Mill Road", "editCity:Springfield"}
            Ctl(start, field.Split(":"c)(0)).Text = field.Split(":"c)(1)
        Next
        Click(start, "btnUpdate")
        Check(Shown("Record Saved") AndAlso Scalar("SELECT SalesRep_Name FROM tblSalesRep") = "Rita Rep" AndAlso Scalar("SELECT First_Time FROM tblInstallDecide") = "N", "the sales rep's details are saved and the first run is over")
        Ctl(start, "editCity").Text = "Shelbyville"
        Click(start, "btnUpdate")
        ' Leaving the tab and coming back repeats the entry into About You, checking that no
        ' welcome appears once the first run is over.
        tabs.SelectedIndex = 0
        tabs.SelectedIndex = 1
        Check(Not Shown("Welcome to EasySelling") AndAlso Scalar("SELECT count(*) FROM tblSalesRep") = 1 AndAlso Scalar("SELECT city FROM tblSalesRep") = "Shelbyville", "a second save edits the sales rep's row, and a later visit has no welcome")
        tabs.SelectedIndex = 0
    End Sub

    Sub Customer(ByVal start As Form)
        Dim info As Form = Open("PictureBox2")
        Ctl(info, "editClientName").Text = "Acme"
        Ctl(info, "editCity").Text = "Ogdenville"
        CType(Ctl(info, "chkbComPaper"), CheckBox).Checked = True
        Ctl(info, "cmbComPaperOrderValue").Text = "250"
        Ctl(info, "cmbComPaperCurrPro").Text = "Rival Inc"
        ' Each numeric field is given text, validated as if the user tabbed away, and then
        ' restored, so the typed values survive for the save.
        For Each field As String In {"cmbAnnualTurnOver", "cmbComPaperOrderValue"}
            Dim leaving As New ComponentModel.CancelEventArgs
            Dim typed As String = Ctl(info, field).Text
            Ctl(info, field).Text = "lots"
            Raise(Ctl(info, field), "OnValidating", leaving)
            Check(leaving.Cancel AndAlso Shown("Incorrect DataType"), field & ": a value that is not a number keeps the focus")
            Ctl(info, field).Text = typed
        Next
        Ctl(info, "cmbAnnualTurnOver").Text = "1000"
        Click(info, "btnUpdate")
        ' Saving a new customer must create exactly three expectation rows and three solution
        ' rows.
        Check(Shown("New Record Saved") AndAlso Scalar("SELECT ComPaperOrdValue FROM tblProductUsageAndCompAnalysis") = 250 AndAlso Scalar("SELECT count(*) FROM tblClientExpectations") = 3 AndAlso Scalar("SELECT count(*) FROM tblClientSolutions") = 3, "a new customer is saved with its usage, expectation and solution rows")
        info.Close()
        info = Open("PictureBox2")
        Ctl(info, "editClientName").Text = "Heron"
        Click(info, "btnUpdate")
        Check(Shown("New Record Saved") AndAlso Scalar("SELECT count(*) FROM tblClientExpectations JOIN tblClients USING (Client_ID) WHERE Client_Name = 'Heron'") = 3, "after an add, the next blank customer form adds its own customer")
        info.Close()

        Dim list As ListBox = Ctl(start, "lstExistingCustomers")
        Click(start, "btnRefreshList")
        Check(list.Items.Count = 2 AndAlso list.Items(0) = "Acme", "the refreshed customer list shows the new customer")
        list.SelectedIndex = 0
        Check(Project1.StartApplication.ShareClass.SharedClientName = "Acme" AndAlso Project1.StartApplication.ShareClass.SharedClientID = Scalar("SELECT Client_ID FROM tblClients"), "selecting a customer shares its name and ID")

        ' Nulling these columns makes the next read of the record meet empty product columns.
        ' Check 808 then expects the empty value to be saved back as 0.
        Scalar("UPDATE tblProductUsageAndCompAnalysis SET Is_CopyPaper_Used = NULL, CopyPaperOrdValue = NULL")
        ' Cleared so OnlyShown() below judges only the boxes raised while opening the form.
        captions.Clear()
        info = Open("PictureBox2")
        Check(OnlyShown() AndAlso Ctl(info, "editCity").Text = "Ogdenville" AndAlso Ctl(info, "cmbComPaperOrderValue").Text = "250" AndAlso Ctl(info, "cmbAnnualTurnOver").Text = "1000", "the selected customer's record is shown, empty product columns too")
        Ctl(info, "editCity").Text = "North Haverbrook"
        Click(info, "btnUpdate")
        info.Close()
        info = Open("PictureBox2")
        Check(Shown("Record Saved") AndAlso Ctl(info, "editCity").Text = "North Haverbrook" AndAlso Scalar("SELECT CopyPaperOrdValue FROM tblProductUsageAndCompAnalysis") = 0, "an edited customer is saved and shown again")
        info.Close()
    End Sub

    Sub IssuesAndSolutions()
        ' Each entry pairs the picture button that opens a screen with the name of its list view.
        For Each screen As String In {"PictureBox3:lstvIssues", "PictureBox4:lstvSolutions"}
            Dim parts() As String = screen.Split(":"c)
            Dim form As Form = Open(parts(0))
            Dim list As ListView = Ctl(form, parts(1))
            ' Items 0 and 2 are ticked and item 1 is left clear, so the reload checks both states.
            list.Items(0).Checked = True
            list.Items(2).Checked = True
            Click(form, "btnUpdate")
            form.Close()
            form = Open(parts(0))
            list = Ctl(form, parts(1))
            Check(Shown("Record Saved") AndAlso list.Items.Count = 3 AndAlso list.Items(0).Checked AndAlso Not list.Items(1).Checked AndAlso list.Items(2).Checked, parts(1) & ": two ticked rows are saved and shown ticked again")
            form.Close()
        Next
    End Sub

    Sub Documents()
        Dim docs As Form = Open("PictureBox5")
        CType(Ctl(docs, "radbAnalysis"), RadioButton).Checked = True
        Click(docs, "btnUpdate")
        Dim book As String = IO.File.ReadAllText("Book1.txt")
        Check(book.Contains("Customer: Acme") AndAlso book.Contains("250") AndAlso book.Contains("Rival Inc"), "the analysis workbook holds the customer's order values and providers")

        ' With the industry type nulled, this second analysis run is the failed one, and the
        ' proposal below must still work after it.
        Scalar("UPDATE tblProductUsageAndCompAnalysis SET Type_Of_Industry = NULL")
        Click(docs, "btnUpdate")
        ' Marks every expectation selected and lengthens it; the doubled quote escapes the
        ' apostrophe in SQL.
        Scalar("UPDATE tblClientExpectations SET selected = 1, Expectation = Expectation || ' on every order from each of the customer''s offices, stores and warehouses'")
        CType(Ctl(docs, "radbProposal"), RadioButton).Checked = True
        CType(Ctl(docs, "chkbCompPaper"), CheckBox).Checked = True
        Click(docs, "btnUpdate")
        ' Takes the Document*.txt name that sorts last as text, meant as the proposal just
        ' written.
        Dim proposal As String = IO.File.ReadAllText(IO.Directory.GetFiles(".", "Document*.txt").Max())
        ' Returns the first selected expectation, whose full text the proposal and slides must
        ' contain.
        Dim issue As String = Scalar("SELECT Expectation FROM tblClientExpectations WHERE selected")
        ' No "<<" may remain, so every tag in the template must have been replaced.
        Check(proposal.Contains("Acme") AndAlso proposal.Contains("North Haverbrook") AndAlso proposal.Contains("Rita Rep") AndAlso proposal.Contains(issue) AndAlso proposal.Contains("Computer Paper") AndAlso Not proposal.Contains("<<"), "after a failed analysis, the proposal's tags are replaced by the customer's, rep's, long issues' and products' text")

        CType(Ctl(docs, "radbPresentation"), RadioButton).Checked = True
        Click(docs, "btnUpdate")
        Dim slides As String = IO.File.ReadAllText("Presentation1.txt")
        Check(slides.Contains("Acme") AndAlso slides.Contains(issue) AndAlso slides.Contains(Scalar("SELECT solution FROM tblClientSolutions WHERE selected")), "the presentation holds the customer and its selected issues and solutions")
        Click(docs, "Button1")
        Check(docs.IsDisposed AndAlso frame.Visible AndAlso Application.OpenForms.OfType(Of Project1.MainMDI).Count = 1, "Close returns to the one main window")
    End Sub

    Sub Delete(ByVal start As Form)
        Dim list As ListBox = Ctl(start, "lstExistingCustomers")
        Click(start, "btnDeselectAll")
        ' With the selection cleared, Open must return Nothing because the issues screen refuses
        ' to open.
        Check(list.SelectedIndex = -1 AndAlso Open("PictureBox3") Is Nothing AndAlso Shown("No Customer Selected"), "with no customer selected the issues screen does not open")
        Click(start, "btnDeleteCust")
        Check(Shown("No Customer Selected") AndAlso Scalar("SELECT count(*) FROM tblClients") = 2, "delete asks for a customer first")
        Dim info As Form = Open("PictureBox2")
        ' The trailing space must not let a second Acme through.
        Ctl(info, "editClientName").Text = "Acme "
        Click(info, "btnUpdate")
        Check(Shown("Duplicate Record") AndAlso Scalar("SELECT count(*) FROM tblClients") = 2, "a customer's name cannot be added twice, with a trailing space either")
        Ctl(info, "editClientName").Text = "Beta "
        Click(info, "btnUpdate")
        ' Rows found under 'Beta' show the name is stored without its trailing space.
        Check(Shown("New Record Saved") AndAlso Scalar("SELECT count(*) FROM tblClientExpectations JOIN tblClients USING (Client_ID) WHERE Client_Name = 'Beta'") = 3, "a name typed with a trailing space gets its own rows")
        info.Close()
        Click(start, "btnRefreshList")
        ' After the refresh, the third entry is the customer just added. Deleting its usage row
        ' makes its edit fail.
        list.SelectedIndex = 2
        Scalar("DELETE FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & Project1.StartApplication.ShareClass.SharedClientID)
        info = Open("PictureBox2")
        Click(info, "btnUpdate")
        ' The second save checks that the failed first one left nothing open that blocks a retry.
        Click(info, "btnUpdate")
        ' Contains is used first, so the captions survive for the Shown call that follows.
        Check(Not captions.Contains("Problem with Database Open") AndAlso Not Shown("Record Saved"), "a failed edit can be tried again")
        info.Close()
        ' Acme's ID is kept before the delete so its rows in every table can be counted
        ' afterwards.
        Dim acme As Long = Scalar("SELECT Client_ID FROM tblClients WHERE Client_Name = 'Acme'")
        list.SelectedIndex = 0
        ' The No answers the delete's confirmation box.
        answers.Enqueue(DialogResult.No)
        Click(start, "btnDeleteCust")
        Check(Scalar("SELECT count(*) FROM tblClients") = 3, "a delete that is not confirmed keeps the customer")
        captions.Clear()
        answers.Enqueue(DialogResult.Yes)
        Click(start, "btnDeleteCust")
        ' The four counts sum to 0 only if the customer's row and every dependent row are gone.
        Check(OnlyShown("Confirmation") AndAlso list.Items.Count = 2 AndAlso list.Items(1) = "Beta" AndAlso Scalar("SELECT (SELECT count(*) FROM tblClients WHERE Client_ID = " & acme & ") + (SELECT count(*) FROM tblClientExpectations WHERE Client_ID = " & acme & ") + (SELECT count(*) FROM tblClientSolutions WHERE Client_ID = " & acme & ") + (SELECT count(*) FROM tblProductUsageAndCompAnalysis WHERE Client_ID = " & acme & ")") = 0, "a confirmed delete removes the customer and its rows and lists the others")
    End Sub

End Module
