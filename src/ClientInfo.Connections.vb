' Defines the client-information form as a partial class, which keeps a Jet OLE DB connection to a
' fixed local Access database, a separate ADODB connection and recordset, and a
' StartApplication.ShareClass instance. All of these are created when the form object is
' constructed, and none is opened here. The constructor runs the base Form setup and then
' InitializeComponent. Dispose releases the designer's component container before handing off to
' the base class. Friend WithEvents fields expose the combo boxes, text boxes, labels, panels,
' group boxes and tab pages that the form's event handlers work with.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Imports Microsoft
Imports Microsoft.Office
Imports System.IO


Partial Public Class ClientInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the Jet 4.0 provider with an absolute database path, so moving the .mdb file means
    ''' editing this string. Persist Security Info=False stops the connection from returning
    ''' credentials in its ConnectionString once opened. Instance fields initialize in declaration
    ''' order, so this string must stay above clientConnection, or the connection would be built
    ''' from Nothing.
    ''' </summary>
    Private ourConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\EasySelling\EasySelling.mdb;" +
                                "Persist Security Info=False"
    ' This variable used to establish connection to database using given connection info.
    ' C:\EasySelling\EasySelling.mdb refer to path of database file
    Dim clientConnection As OleDbConnection = New OleDbConnection(ourConn)
    ''' <summary>
    ''' A new ShareClass is created for every ClientInfo instance as a field initializer.
    ''' </summary>
    Dim varCompanyName As New StartApplication.ShareClass

    ''' <summary>
    ''' This ADODB connection is independent of clientConnection, and constructing it does not open
    ''' it.
    ''' </summary>
    Dim adoConn As New ADODB.Connection 'ADO Connection object
    ''' <summary>
    ''' The recordset is created unopened and is tied to no connection yet.
    ''' </summary>
    Dim rsClient As New ADODB.Recordset 'ADO Recordset object

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' In VB, the base constructor runs first, then field initializers, then
        ' InitializeComponent. Until InitializeComponent returns, every control field below is
        ' Nothing.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call; the finalizer path
        ' skips them.
        If disposing Then
            ' components stays Nothing when the designer added no non-visual components, so this
            ' check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both paths so the Form can release its window handle.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
