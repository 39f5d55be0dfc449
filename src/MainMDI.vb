' Serves as the program's MDI frame: Main runs the message loop on it, and its Load handler opens
' the start screen as a child. Four picture buttons each open a new child screen at the same
' position and swap the button images, so the pressed button shows its selected picture and the
' others their default ones. The issues, solutions and output screens open only when
' StartApplication.ShareClass already holds a customer name and ID, so the start or customer
' screen must set those first. Activating the frame puts all four buttons back to their default
' images.
Option Strict Off
Option Explicit On 
Public Class MainMDI

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    Private varCompanyName As New StartApplication.ShareClass

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; Application.Run blocks
    ''' here until the frame closes, and that ends the program.
    ''' </summary>
    <STAThread()> Shared Sub Main()
        Application.Run(New MainMDI)
    End Sub

    Private Sub MainMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim varStartApplication As New StartApplication

        ' Setting MdiParent before Show makes the screen open inside the frame rather than as a
        ' separate window.
        varStartApplication.MdiParent = Me
        varStartApplication.Show()
        ' The position is set after Show, and every child is placed 110 pixels from the left edge
        ' at the top of the frame's client area.
        varStartApplication.Left = 110
        varStartApplication.Top = 0
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim varClientInfo As New ClientInfo

        varClientInfo.MdiParent = Me
        varClientInfo.Show()
        varClientInfo.Left = 110
        varClientInfo.Top = 0
        ' Image.FromFile throws if a picture file is missing, and nothing in this handler catches
        ' it.
        PictureBox2.Image = Image.FromFile("c:\easyselling\Customers_sel.jpg")
        PictureBox3.Image = Image.FromFile("c:\easyselling\Issues_def.jpg")
        PictureBox4.Image = Image.FromFile("c:\easyselling\solutions_def.jpg")
        PictureBox5.Image = Image.FromFile("c:\easyselling\outputs_def.jpg")
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, without closing the open screens through their normal
    ''' Close path.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        End
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Or evaluates both sides, and the screen opens only when the customer name is not blank
        ' and the ID is not zero; for example, a name with ID 0 is still refused.
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
            MsgBox("Select a Customer from the List", MsgBoxStyle.Information, "No Customer Selected")
            Exit Sub
        End If
        Dim varClientIssues As New ClientIssues
        varClientIssues.MdiParent = Me
        varClientIssues.Show()
        varClientIssues.Left = 110
        varClientIssues.Top = 0
        PictureBox3.Image = Image.FromFile("c:\easyselling\Issues_sel.jpg")
        PictureBox2.Image = Image.FromFile("c:\easyselling\customers_def.jpg")
        PictureBox4.Image = Image.FromFile("c:\easyselling\solutions_def.jpg")
        PictureBox5.Image = Image.FromFile("c:\easyselling\outputs_def.jpg")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
            MsgBox("Select a Customer from the List", MsgBoxStyle.Information, "No Customer Selected")
            Exit Sub
        End If
        Dim varClientSolutions As New ClientSolutions
        varClientSolutions.MdiParent = Me
        varClientSolutions.Show()
        varClientSolutions.Left = 110
        varClientSolutions.Top = 0
        PictureBox4.Image = Image.FromFile("c:\easyselling\solutions_sel.jpg")
        PictureBox2.Image = Image.FromFile("c:\easyselling\customers_def.jpg")
        PictureBox3.Image = Image.FromFile("c:\easyselling\Issues_def.jpg")
        PictureBox5.Image = Image.FromFile("c:\easyselling\outputs_def.jpg")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
            MsgBox("Select a Customer from the List", MsgBoxStyle.Information, "No Customer Selected")
            Exit Sub
        End If
        Dim varClientDocuments As New ClientDocuments
        varClientDocuments.MdiParent = Me
        varClientDocuments.Show()
        varClientDocuments.Left = 110
        varClientDocuments.Top = 0
        PictureBox5.Image = Image.FromFile("c:\easyselling\outputs_sel.jpg")
        PictureBox2.Image = Image.FromFile("c:\easyselling\customers_def.jpg")
        PictureBox3.Image = Image.FromFile("c:\easyselling\Issues_def.jpg")
        PictureBox4.Image = Image.FromFile("c:\easyselling\solutions_def.jpg")
    End Sub

    ''' <summary>
    ''' This runs each time the frame gains activation, so the selected image that a click set is
    ''' replaced by the default set.
    ''' </summary>
    Private Sub MainMDI_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        PictureBox2.Image = Image.FromFile("c:\easyselling\customers_def.jpg")
        PictureBox3.Image = Image.FromFile("c:\easyselling\Issues_def.jpg")
        PictureBox4.Image = Image.FromFile("c:\easyselling\solutions_def.jpg")
        PictureBox5.Image = Image.FromFile("c:\easyselling\outputs_def.jpg")
    End Sub
End Class
