' Declares, as one part of a partial form class, the fields behind a client-record window. These
' are the Windows Forms controls for contact details, remarks and the per-product supplier,
' order-frequency and order-value choices, plus two separate data-access sets: one built on
' ADO.NET OLE DB objects and one on ADODB COM objects. Every control field is Friend WithEvents,
' so other parts of the class can attach handlers through Handles clauses. The data-access fields
' live at class level, so a connection, reader or recordset opened in one member stays visible to
' the others until it is closed or replaced.
Imports System.Data.OleDb

Partial Public Class ClientInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Stays Nothing until assigned; disposing the container releases every component added to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning another control to a WithEvents field moves any Handles-clause handlers from the
    ''' old control to the new one, so replace these fields only deliberately.
    ''' </summary>
    Friend WithEvents cmbIndustryType As System.Windows.Forms.ComboBox
    Friend WithEvents editContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents editClientName As System.Windows.Forms.TextBox
    Friend WithEvents editAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents editAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each product check box pairs with the CurrPro, OrdFreq and OrderValue combo boxes of the
    ''' same prefix, e.g. chkbGlueStic with cmbGlueSticCurrPro, cmbGlueSticOrdFreq and
    ''' cmbGlueSticOrderValue.
    ''' </summary>
    Friend WithEvents chkbGlueStic As System.Windows.Forms.CheckBox
    Friend WithEvents chkbScotchTape As System.Windows.Forms.CheckBox
    Friend WithEvents chkbHighLighter As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkbGelInkPen As System.Windows.Forms.CheckBox
    Friend WithEvents chkbCopyPaper As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblLabelFormDes As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblClient_Name As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' chkbComPaper and its three cmbComPaper combo boxes form a sixth product set beside the five
    ''' check boxes declared above.
    ''' </summary>
    Friend WithEvents chkbComPaper As System.Windows.Forms.CheckBox
    Friend WithEvents cmbComPaperOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbComPaperOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbComPaperCurrPro As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCopyPaperOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbCopyPaperOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents editZipCode As System.Windows.Forms.TextBox
    Friend WithEvents editTitle As System.Windows.Forms.TextBox
    Friend WithEvents editState As System.Windows.Forms.TextBox
    Friend WithEvents editRemarks As System.Windows.Forms.TextBox
    Friend WithEvents editPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents editFax As System.Windows.Forms.TextBox
    Friend WithEvents editEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents editCity As System.Windows.Forms.TextBox
    Friend WithEvents editCellPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblContact_Person As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents lblCellPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblAddress_Line2 As System.Windows.Forms.Label
    Friend WithEvents lblAddress_Line1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The free-text boxes use a txt prefix while the contact boxes use edit, so a search by prefix
    ''' must cover both.
    ''' </summary>
    Friend WithEvents txtPastExp As System.Windows.Forms.TextBox
    Friend WithEvents txtGeneralComments As System.Windows.Forms.TextBox
    Friend WithEvents cmbAnnualTurnOver As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGlueSticOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGlueSticCurrPro As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGlueSticOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScotchTapeCurrPro As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScotchTapeOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbScotchTapeOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHighLighterOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHighLighterOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbHighLighterCurrPro As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGelInkPenCurrPro As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGelInkPenOrdFreq As System.Windows.Forms.ComboBox
    Friend WithEvents cmbGelInkPenOrderValue As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCopyPaperCurrPro As System.Windows.Forms.ComboBox
#End Region


    Dim clientCommand As OleDb.OleDbCommand
    Dim clientDataReader As OleDb.OleDbDataReader
    ''' <summary>
    ''' As a field, the SQL text outlives each call, so every query should set it afresh rather than
    ''' rely on what an earlier member left.
    ''' </summary>
    Dim strSqlStatement As String
    '______________________________________________________________
    ''' <summary>
    ''' Long is 64-bit and holds 0 until assigned, so this field alone cannot tell 0 apart from an
    ''' unset ID.
    ''' </summary>
    Dim clientID As Long

    'Declerations for recordset
End Class
