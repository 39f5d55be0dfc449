' Runs the tests through the program's own forms; a failed check ends the run with exit code 1.
Module Tests

    Sub Check(ByVal ok As Boolean, ByVal what As String)
        Console.WriteLine(If(ok, "ok   ", "FAIL ") & what)
        If Not ok Then Environment.Exit(1)
    End Sub

    Sub Main()
        Dim frame As New Project1.MainMDI
        frame.Show()
        Application.DoEvents()
        Check(frame.MdiChildren.Length = 1 AndAlso TypeOf frame.MdiChildren(0) Is Project1.StartApplication, "MainMDI shows StartApplication as its MDI child")
        Check(IO.File.Exists("C:\EasySelling\EasySelling.mdb"), "the database is created from the schema on first start")
        frame.Close()
    End Sub

End Module
