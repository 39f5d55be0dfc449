Partial Public Class ClientInfo
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button1 = New System.Windows.Forms.Button
        Me.cmbIndustryType = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblLabelFormDes = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.lblAddress_Line1 = New System.Windows.Forms.Label
        Me.lblAddress_Line2 = New System.Windows.Forms.Label
        Me.lblCellPhoneNumber = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblClient_Name = New System.Windows.Forms.Label
        Me.lblContact_Person = New System.Windows.Forms.Label
        Me.editAddressLine1 = New System.Windows.Forms.TextBox
        Me.editAddressLine2 = New System.Windows.Forms.TextBox
        Me.editCellPhoneNumber = New System.Windows.Forms.TextBox
        Me.editCity = New System.Windows.Forms.TextBox
        Me.editClientName = New System.Windows.Forms.TextBox
        Me.editContactPerson = New System.Windows.Forms.TextBox
        Me.lblEmailAddress = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblPhoneNumber = New System.Windows.Forms.Label
        Me.lblRemarks = New System.Windows.Forms.Label
        Me.lblState = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.editEmailAddress = New System.Windows.Forms.TextBox
        Me.editFax = New System.Windows.Forms.TextBox
        Me.editPhoneNumber = New System.Windows.Forms.TextBox
        Me.editRemarks = New System.Windows.Forms.TextBox
        Me.editState = New System.Windows.Forms.TextBox
        Me.editTitle = New System.Windows.Forms.TextBox
        Me.editZipCode = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmbHighLighterCurrPro = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbHighLighterOrderValue = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmbHighLighterOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.chkbHighLighter = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbGelInkPenCurrPro = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbGelInkPenOrderValue = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbGelInkPenOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkbGelInkPen = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmbCopyPaperCurrPro = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbCopyPaperOrderValue = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmbCopyPaperOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkbCopyPaper = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmbComPaperCurrPro = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbComPaperOrderValue = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbComPaperOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkbComPaper = New System.Windows.Forms.CheckBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtGeneralComments = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtPastExp = New System.Windows.Forms.TextBox
        Me.cmbAnnualTurnOver = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.cmbGlueSticCurrPro = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbGlueSticOrderValue = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.cmbGlueSticOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.chkbGlueStic = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.cmbScotchTapeCurrPro = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmbScotchTapeOrderValue = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.cmbScotchTapeOrdFreq = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.chkbScotchTape = New System.Windows.Forms.CheckBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.TabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(8, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(544, 417)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1})
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(536, 390)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Profile"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button1, Me.cmbIndustryType, Me.Label1, Me.lblLabelFormDes, Me.btnUpdate, Me.lblAddress_Line1, Me.lblAddress_Line2, Me.lblCellPhoneNumber, Me.lblCity, Me.lblClient_Name, Me.lblContact_Person, Me.editAddressLine1, Me.editAddressLine2, Me.editCellPhoneNumber, Me.editCity, Me.editClientName, Me.editContactPerson, Me.lblEmailAddress, Me.lblFax, Me.lblPhoneNumber, Me.lblRemarks, Me.lblState, Me.lblTitle, Me.lblZipCode, Me.editEmailAddress, Me.editFax, Me.editPhoneNumber, Me.editRemarks, Me.editState, Me.editTitle, Me.editZipCode})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 390)
        Me.Panel1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(437, 341)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 24)
        Me.Button1.TabIndex = 74
        Me.Button1.Text = "&Close"
        '
        'cmbIndustryType
        '
        Me.cmbIndustryType.BackColor = System.Drawing.Color.LightCyan
        Me.cmbIndustryType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbIndustryType.Items.AddRange(New Object() {"Software", "Legal Services", "Placement Agency", "Automobile Service"})
        Me.cmbIndustryType.Location = New System.Drawing.Point(370, 280)
        Me.cmbIndustryType.Name = "cmbIndustryType"
        Me.cmbIndustryType.Size = New System.Drawing.Size(158, 21)
        Me.cmbIndustryType.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(271, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Industry Type:"
        '
        'lblLabelFormDes
        '
        Me.lblLabelFormDes.Font = New System.Drawing.Font("Tahoma", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLabelFormDes.Location = New System.Drawing.Point(9, 38)
        Me.lblLabelFormDes.Name = "lblLabelFormDes"
        Me.lblLabelFormDes.Size = New System.Drawing.Size(159, 24)
        Me.lblLabelFormDes.TabIndex = 71
        Me.lblLabelFormDes.Text = "Customer's Information:"
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(341, 342)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(88, 24)
        Me.btnUpdate.TabIndex = 44
        Me.btnUpdate.Text = "&Save"
        '
        'lblAddress_Line1
        '
        Me.lblAddress_Line1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress_Line1.Location = New System.Drawing.Point(8, 182)
        Me.lblAddress_Line1.Name = "lblAddress_Line1"
        Me.lblAddress_Line1.Size = New System.Drawing.Size(96, 23)
        Me.lblAddress_Line1.TabIndex = 45
        Me.lblAddress_Line1.Text = "Address Line 1:"
        '
        'lblAddress_Line2
        '
        Me.lblAddress_Line2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress_Line2.Location = New System.Drawing.Point(8, 214)
        Me.lblAddress_Line2.Name = "lblAddress_Line2"
        Me.lblAddress_Line2.Size = New System.Drawing.Size(96, 23)
        Me.lblAddress_Line2.TabIndex = 46
        Me.lblAddress_Line2.Text = "Address Line 2:"
        '
        'lblCellPhoneNumber
        '
        Me.lblCellPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellPhoneNumber.Location = New System.Drawing.Point(271, 182)
        Me.lblCellPhoneNumber.Name = "lblCellPhoneNumber"
        Me.lblCellPhoneNumber.Size = New System.Drawing.Size(75, 23)
        Me.lblCellPhoneNumber.TabIndex = 47
        Me.lblCellPhoneNumber.Text = "Phone(cell):"
        '
        'lblCity
        '
        Me.lblCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(8, 246)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(72, 23)
        Me.lblCity.TabIndex = 48
        Me.lblCity.Text = "City:"
        '
        'lblClient_Name
        '
        Me.lblClient_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient_Name.Location = New System.Drawing.Point(8, 86)
        Me.lblClient_Name.Name = "lblClient_Name"
        Me.lblClient_Name.Size = New System.Drawing.Size(88, 23)
        Me.lblClient_Name.TabIndex = 49
        Me.lblClient_Name.Text = "Client Name:"
        '
        'lblContact_Person
        '
        Me.lblContact_Person.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact_Person.Location = New System.Drawing.Point(8, 118)
        Me.lblContact_Person.Name = "lblContact_Person"
        Me.lblContact_Person.Size = New System.Drawing.Size(96, 23)
        Me.lblContact_Person.TabIndex = 50
        Me.lblContact_Person.Text = "Contact Person:"
        '
        'editAddressLine1
        '
        Me.editAddressLine1.BackColor = System.Drawing.Color.LightCyan
        Me.editAddressLine1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddressLine1.Location = New System.Drawing.Point(106, 182)
        Me.editAddressLine1.Name = "editAddressLine1"
        Me.editAddressLine1.Size = New System.Drawing.Size(158, 21)
        Me.editAddressLine1.TabIndex = 3
        Me.editAddressLine1.Text = ""
        '
        'editAddressLine2
        '
        Me.editAddressLine2.BackColor = System.Drawing.Color.LightCyan
        Me.editAddressLine2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddressLine2.Location = New System.Drawing.Point(106, 214)
        Me.editAddressLine2.Name = "editAddressLine2"
        Me.editAddressLine2.Size = New System.Drawing.Size(158, 21)
        Me.editAddressLine2.TabIndex = 4
        Me.editAddressLine2.Text = ""
        '
        'editCellPhoneNumber
        '
        Me.editCellPhoneNumber.BackColor = System.Drawing.Color.LightCyan
        Me.editCellPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCellPhoneNumber.Location = New System.Drawing.Point(371, 182)
        Me.editCellPhoneNumber.Name = "editCellPhoneNumber"
        Me.editCellPhoneNumber.Size = New System.Drawing.Size(157, 21)
        Me.editCellPhoneNumber.TabIndex = 10
        Me.editCellPhoneNumber.Text = ""
        '
        'editCity
        '
        Me.editCity.BackColor = System.Drawing.Color.LightCyan
        Me.editCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCity.Location = New System.Drawing.Point(106, 246)
        Me.editCity.Name = "editCity"
        Me.editCity.Size = New System.Drawing.Size(158, 21)
        Me.editCity.TabIndex = 5
        Me.editCity.Text = ""
        '
        'editClientName
        '
        Me.editClientName.BackColor = System.Drawing.Color.LightCyan
        Me.editClientName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editClientName.Location = New System.Drawing.Point(106, 86)
        Me.editClientName.Name = "editClientName"
        Me.editClientName.Size = New System.Drawing.Size(158, 21)
        Me.editClientName.TabIndex = 0
        Me.editClientName.Text = ""
        '
        'editContactPerson
        '
        Me.editContactPerson.BackColor = System.Drawing.Color.LightCyan
        Me.editContactPerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editContactPerson.Location = New System.Drawing.Point(106, 118)
        Me.editContactPerson.Name = "editContactPerson"
        Me.editContactPerson.Size = New System.Drawing.Size(158, 21)
        Me.editContactPerson.TabIndex = 1
        Me.editContactPerson.Text = ""
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddress.Location = New System.Drawing.Point(271, 118)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(91, 23)
        Me.lblEmailAddress.TabIndex = 57
        Me.lblEmailAddress.Text = "Email Address:"
        '
        'lblFax
        '
        Me.lblFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(271, 214)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(35, 23)
        Me.lblFax.TabIndex = 58
        Me.lblFax.Text = "Fax:"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneNumber.Location = New System.Drawing.Point(271, 150)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Size = New System.Drawing.Size(99, 23)
        Me.lblPhoneNumber.TabIndex = 59
        Me.lblPhoneNumber.Text = "Phone Number:"
        '
        'lblRemarks
        '
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.Location = New System.Drawing.Point(271, 246)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(59, 23)
        Me.lblRemarks.TabIndex = 60
        Me.lblRemarks.Text = "Remarks:"
        '
        'lblState
        '
        Me.lblState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(8, 278)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(88, 23)
        Me.lblState.TabIndex = 61
        Me.lblState.Text = "State:"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 150)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(88, 23)
        Me.lblTitle.TabIndex = 62
        Me.lblTitle.Text = "Title:"
        '
        'lblZipCode
        '
        Me.lblZipCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZipCode.Location = New System.Drawing.Point(271, 86)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(59, 23)
        Me.lblZipCode.TabIndex = 63
        Me.lblZipCode.Text = "Zip Code:"
        '
        'editEmailAddress
        '
        Me.editEmailAddress.BackColor = System.Drawing.Color.LightCyan
        Me.editEmailAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEmailAddress.Location = New System.Drawing.Point(371, 118)
        Me.editEmailAddress.Name = "editEmailAddress"
        Me.editEmailAddress.Size = New System.Drawing.Size(157, 21)
        Me.editEmailAddress.TabIndex = 8
        Me.editEmailAddress.Text = ""
        '
        'editFax
        '
        Me.editFax.BackColor = System.Drawing.Color.LightCyan
        Me.editFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFax.Location = New System.Drawing.Point(371, 214)
        Me.editFax.Name = "editFax"
        Me.editFax.Size = New System.Drawing.Size(157, 21)
        Me.editFax.TabIndex = 11
        Me.editFax.Text = ""
        '
        'editPhoneNumber
        '
        Me.editPhoneNumber.BackColor = System.Drawing.Color.LightCyan
        Me.editPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPhoneNumber.Location = New System.Drawing.Point(371, 150)
        Me.editPhoneNumber.Name = "editPhoneNumber"
        Me.editPhoneNumber.Size = New System.Drawing.Size(157, 21)
        Me.editPhoneNumber.TabIndex = 9
        Me.editPhoneNumber.Text = ""
        '
        'editRemarks
        '
        Me.editRemarks.BackColor = System.Drawing.Color.LightCyan
        Me.editRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editRemarks.Location = New System.Drawing.Point(371, 246)
        Me.editRemarks.Name = "editRemarks"
        Me.editRemarks.Size = New System.Drawing.Size(157, 21)
        Me.editRemarks.TabIndex = 12
        Me.editRemarks.Text = ""
        '
        'editState
        '
        Me.editState.BackColor = System.Drawing.Color.LightCyan
        Me.editState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editState.Location = New System.Drawing.Point(106, 278)
        Me.editState.Name = "editState"
        Me.editState.Size = New System.Drawing.Size(158, 21)
        Me.editState.TabIndex = 6
        Me.editState.Text = ""
        '
        'editTitle
        '
        Me.editTitle.BackColor = System.Drawing.Color.LightCyan
        Me.editTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTitle.Location = New System.Drawing.Point(106, 150)
        Me.editTitle.Name = "editTitle"
        Me.editTitle.Size = New System.Drawing.Size(158, 21)
        Me.editTitle.TabIndex = 2
        Me.editTitle.Text = ""
        '
        'editZipCode
        '
        Me.editZipCode.BackColor = System.Drawing.Color.LightCyan
        Me.editZipCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editZipCode.Location = New System.Drawing.Point(371, 86)
        Me.editZipCode.Name = "editZipCode"
        Me.editZipCode.Size = New System.Drawing.Size(157, 21)
        Me.editZipCode.TabIndex = 7
        Me.editZipCode.Text = ""
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel2})
        Me.TabPage2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(536, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Product Usage and Competitors - I"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox4, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(536, 390)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbHighLighterCurrPro, Me.Label11, Me.cmbHighLighterOrderValue, Me.Label12, Me.cmbHighLighterOrdFreq, Me.Label13, Me.chkbHighLighter})
        Me.GroupBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(7, 279)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox4.TabIndex = 57
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "HighLighter"
        '
        'cmbHighLighterCurrPro
        '
        Me.cmbHighLighterCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbHighLighterCurrPro.Enabled = False
        Me.cmbHighLighterCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHighLighterCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbHighLighterCurrPro.Location = New System.Drawing.Point(344, 44)
        Me.cmbHighLighterCurrPro.Name = "cmbHighLighterCurrPro"
        Me.cmbHighLighterCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbHighLighterCurrPro.TabIndex = 29
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(240, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Current Provider:"
        '
        'cmbHighLighterOrderValue
        '
        Me.cmbHighLighterOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbHighLighterOrderValue.Enabled = False
        Me.cmbHighLighterOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHighLighterOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbHighLighterOrderValue.Location = New System.Drawing.Point(344, 20)
        Me.cmbHighLighterOrderValue.Name = "cmbHighLighterOrderValue"
        Me.cmbHighLighterOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbHighLighterOrderValue.TabIndex = 27
        Me.cmbHighLighterOrderValue.Text = "0"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(191, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(157, 16)
        Me.Label12.TabIndex = 75
        Me.Label12.Text = "Annual Order Value (in $):"
        '
        'cmbHighLighterOrdFreq
        '
        Me.cmbHighLighterOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbHighLighterOrdFreq.Enabled = False
        Me.cmbHighLighterOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbHighLighterOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbHighLighterOrdFreq.Location = New System.Drawing.Point(112, 44)
        Me.cmbHighLighterOrdFreq.Name = "cmbHighLighterOrdFreq"
        Me.cmbHighLighterOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbHighLighterOrdFreq.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(104, 16)
        Me.Label13.TabIndex = 55
        Me.Label13.Text = "Order Frequency:"
        '
        'chkbHighLighter
        '
        Me.chkbHighLighter.Location = New System.Drawing.Point(8, 20)
        Me.chkbHighLighter.Name = "chkbHighLighter"
        Me.chkbHighLighter.Size = New System.Drawing.Size(160, 16)
        Me.chkbHighLighter.TabIndex = 26
        Me.chkbHighLighter.Text = "Uses HighLighter"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbGelInkPenCurrPro, Me.Label8, Me.cmbGelInkPenOrderValue, Me.Label9, Me.cmbGelInkPenOrdFreq, Me.Label10, Me.chkbGelInkPen})
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(7, 183)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(520, 84)
        Me.GroupBox3.TabIndex = 56
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Gel Ink Pen"
        '
        'cmbGelInkPenCurrPro
        '
        Me.cmbGelInkPenCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGelInkPenCurrPro.Enabled = False
        Me.cmbGelInkPenCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGelInkPenCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbGelInkPenCurrPro.Location = New System.Drawing.Point(344, 45)
        Me.cmbGelInkPenCurrPro.Name = "cmbGelInkPenCurrPro"
        Me.cmbGelInkPenCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbGelInkPenCurrPro.TabIndex = 25
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(240, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "Current Provider:"
        '
        'cmbGelInkPenOrderValue
        '
        Me.cmbGelInkPenOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGelInkPenOrderValue.Enabled = False
        Me.cmbGelInkPenOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGelInkPenOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbGelInkPenOrderValue.Location = New System.Drawing.Point(344, 21)
        Me.cmbGelInkPenOrderValue.Name = "cmbGelInkPenOrderValue"
        Me.cmbGelInkPenOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbGelInkPenOrderValue.TabIndex = 23
        Me.cmbGelInkPenOrderValue.Text = "0"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(191, 21)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(157, 16)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Annual Order Value (in $):"
        '
        'cmbGelInkPenOrdFreq
        '
        Me.cmbGelInkPenOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGelInkPenOrdFreq.Enabled = False
        Me.cmbGelInkPenOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGelInkPenOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbGelInkPenOrdFreq.Location = New System.Drawing.Point(112, 45)
        Me.cmbGelInkPenOrdFreq.Name = "cmbGelInkPenOrdFreq"
        Me.cmbGelInkPenOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbGelInkPenOrdFreq.TabIndex = 24
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 45)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Order Frequency:"
        '
        'chkbGelInkPen
        '
        Me.chkbGelInkPen.Location = New System.Drawing.Point(8, 21)
        Me.chkbGelInkPen.Name = "chkbGelInkPen"
        Me.chkbGelInkPen.Size = New System.Drawing.Size(160, 16)
        Me.chkbGelInkPen.TabIndex = 22
        Me.chkbGelInkPen.Text = "Uses Gel Ink Pen"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbCopyPaperCurrPro, Me.Label5, Me.cmbCopyPaperOrderValue, Me.Label6, Me.cmbCopyPaperOrdFreq, Me.Label7, Me.chkbCopyPaper})
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(7, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Copy Paper"
        '
        'cmbCopyPaperCurrPro
        '
        Me.cmbCopyPaperCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbCopyPaperCurrPro.Enabled = False
        Me.cmbCopyPaperCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCopyPaperCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbCopyPaperCurrPro.Location = New System.Drawing.Point(344, 45)
        Me.cmbCopyPaperCurrPro.Name = "cmbCopyPaperCurrPro"
        Me.cmbCopyPaperCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbCopyPaperCurrPro.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(240, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Current Provider:"
        '
        'cmbCopyPaperOrderValue
        '
        Me.cmbCopyPaperOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbCopyPaperOrderValue.Enabled = False
        Me.cmbCopyPaperOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCopyPaperOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbCopyPaperOrderValue.Location = New System.Drawing.Point(344, 21)
        Me.cmbCopyPaperOrderValue.Name = "cmbCopyPaperOrderValue"
        Me.cmbCopyPaperOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbCopyPaperOrderValue.TabIndex = 19
        Me.cmbCopyPaperOrderValue.Text = "0"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(191, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(157, 16)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "Annual Order Value (in $):"
        '
        'cmbCopyPaperOrdFreq
        '
        Me.cmbCopyPaperOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbCopyPaperOrdFreq.Enabled = False
        Me.cmbCopyPaperOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbCopyPaperOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbCopyPaperOrdFreq.Location = New System.Drawing.Point(112, 45)
        Me.cmbCopyPaperOrdFreq.Name = "cmbCopyPaperOrdFreq"
        Me.cmbCopyPaperOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbCopyPaperOrdFreq.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 55
        Me.Label7.Text = "Order Frequency:"
        '
        'chkbCopyPaper
        '
        Me.chkbCopyPaper.Location = New System.Drawing.Point(8, 21)
        Me.chkbCopyPaper.Name = "chkbCopyPaper"
        Me.chkbCopyPaper.Size = New System.Drawing.Size(160, 16)
        Me.chkbCopyPaper.TabIndex = 18
        Me.chkbCopyPaper.Text = "Uses Copy Paper"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbComPaperCurrPro, Me.Label4, Me.cmbComPaperOrderValue, Me.Label3, Me.cmbComPaperOrdFreq, Me.Label2, Me.chkbComPaper})
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(520, 72)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Computer Paper"
        '
        'cmbComPaperCurrPro
        '
        Me.cmbComPaperCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbComPaperCurrPro.Enabled = False
        Me.cmbComPaperCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComPaperCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbComPaperCurrPro.Location = New System.Drawing.Point(344, 42)
        Me.cmbComPaperCurrPro.Name = "cmbComPaperCurrPro"
        Me.cmbComPaperCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbComPaperCurrPro.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(240, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "Current Provider:"
        '
        'cmbComPaperOrderValue
        '
        Me.cmbComPaperOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbComPaperOrderValue.Enabled = False
        Me.cmbComPaperOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComPaperOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbComPaperOrderValue.Location = New System.Drawing.Point(344, 18)
        Me.cmbComPaperOrderValue.Name = "cmbComPaperOrderValue"
        Me.cmbComPaperOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbComPaperOrderValue.TabIndex = 15
        Me.cmbComPaperOrderValue.Text = "0"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(191, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(157, 16)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Annual Order Value (in $):"
        '
        'cmbComPaperOrdFreq
        '
        Me.cmbComPaperOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbComPaperOrdFreq.Enabled = False
        Me.cmbComPaperOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbComPaperOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbComPaperOrdFreq.Location = New System.Drawing.Point(112, 42)
        Me.cmbComPaperOrdFreq.Name = "cmbComPaperOrdFreq"
        Me.cmbComPaperOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbComPaperOrdFreq.TabIndex = 16
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Order Frequency:"
        '
        'chkbComPaper
        '
        Me.chkbComPaper.Location = New System.Drawing.Point(8, 18)
        Me.chkbComPaper.Name = "chkbComPaper"
        Me.chkbComPaper.Size = New System.Drawing.Size(160, 16)
        Me.chkbComPaper.TabIndex = 14
        Me.chkbComPaper.Text = "Uses Computer Paper"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3})
        Me.TabPage3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(536, 390)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Product Usage and Competitors - II"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label16, Me.txtGeneralComments, Me.Label15, Me.txtPastExp, Me.cmbAnnualTurnOver, Me.Label14, Me.GroupBox7, Me.GroupBox8})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(536, 390)
        Me.Panel3.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(7, 299)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(192, 16)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "Summarize:"
        '
        'txtGeneralComments
        '
        Me.txtGeneralComments.BackColor = System.Drawing.Color.LightCyan
        Me.txtGeneralComments.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGeneralComments.Location = New System.Drawing.Point(7, 320)
        Me.txtGeneralComments.Multiline = True
        Me.txtGeneralComments.Name = "txtGeneralComments"
        Me.txtGeneralComments.Size = New System.Drawing.Size(520, 56)
        Me.txtGeneralComments.TabIndex = 40
        Me.txtGeneralComments.Text = ""
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(7, 216)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(222, 16)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "Past Experience with Our Products:"
        '
        'txtPastExp
        '
        Me.txtPastExp.BackColor = System.Drawing.Color.LightCyan
        Me.txtPastExp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPastExp.Location = New System.Drawing.Point(7, 237)
        Me.txtPastExp.Multiline = True
        Me.txtPastExp.Name = "txtPastExp"
        Me.txtPastExp.Size = New System.Drawing.Size(520, 56)
        Me.txtPastExp.TabIndex = 39
        Me.txtPastExp.Text = ""
        '
        'cmbAnnualTurnOver
        '
        Me.cmbAnnualTurnOver.BackColor = System.Drawing.Color.LightCyan
        Me.cmbAnnualTurnOver.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAnnualTurnOver.Items.AddRange(New Object() {"1000000", "2000000", "3000000", "7000000", "8000000", "10000000", "40000000", "60000000"})
        Me.cmbAnnualTurnOver.Location = New System.Drawing.Point(154, 176)
        Me.cmbAnnualTurnOver.Name = "cmbAnnualTurnOver"
        Me.cmbAnnualTurnOver.Size = New System.Drawing.Size(135, 21)
        Me.cmbAnnualTurnOver.TabIndex = 38
        Me.cmbAnnualTurnOver.Text = "0"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(7, 178)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(145, 16)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Annual Turnover (in $):"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbGlueSticCurrPro, Me.Label20, Me.cmbGlueSticOrderValue, Me.Label21, Me.cmbGlueSticOrdFreq, Me.Label22, Me.chkbGlueStic})
        Me.GroupBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(7, 89)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(520, 80)
        Me.GroupBox7.TabIndex = 55
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Glue Stic"
        '
        'cmbGlueSticCurrPro
        '
        Me.cmbGlueSticCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGlueSticCurrPro.Enabled = False
        Me.cmbGlueSticCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGlueSticCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbGlueSticCurrPro.Location = New System.Drawing.Point(344, 45)
        Me.cmbGlueSticCurrPro.Name = "cmbGlueSticCurrPro"
        Me.cmbGlueSticCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbGlueSticCurrPro.TabIndex = 37
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(240, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 16)
        Me.Label20.TabIndex = 77
        Me.Label20.Text = "Current Provider:"
        '
        'cmbGlueSticOrderValue
        '
        Me.cmbGlueSticOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGlueSticOrderValue.Enabled = False
        Me.cmbGlueSticOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGlueSticOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbGlueSticOrderValue.Location = New System.Drawing.Point(344, 21)
        Me.cmbGlueSticOrderValue.Name = "cmbGlueSticOrderValue"
        Me.cmbGlueSticOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbGlueSticOrderValue.TabIndex = 35
        Me.cmbGlueSticOrderValue.Text = "0"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(191, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(157, 16)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Annual Order Value (in $):"
        '
        'cmbGlueSticOrdFreq
        '
        Me.cmbGlueSticOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbGlueSticOrdFreq.Enabled = False
        Me.cmbGlueSticOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGlueSticOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbGlueSticOrdFreq.Location = New System.Drawing.Point(112, 45)
        Me.cmbGlueSticOrdFreq.Name = "cmbGlueSticOrdFreq"
        Me.cmbGlueSticOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbGlueSticOrdFreq.TabIndex = 36
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 16)
        Me.Label22.TabIndex = 55
        Me.Label22.Text = "Order Frequency:"
        '
        'chkbGlueStic
        '
        Me.chkbGlueStic.Location = New System.Drawing.Point(8, 21)
        Me.chkbGlueStic.Name = "chkbGlueStic"
        Me.chkbGlueStic.Size = New System.Drawing.Size(160, 16)
        Me.chkbGlueStic.TabIndex = 34
        Me.chkbGlueStic.Text = "Uses Glue Stic"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbScotchTapeCurrPro, Me.Label23, Me.cmbScotchTapeOrderValue, Me.Label24, Me.cmbScotchTapeOrdFreq, Me.Label25, Me.chkbScotchTape})
        Me.GroupBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(520, 72)
        Me.GroupBox8.TabIndex = 54
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Scotch Tape"
        '
        'cmbScotchTapeCurrPro
        '
        Me.cmbScotchTapeCurrPro.BackColor = System.Drawing.Color.LightCyan
        Me.cmbScotchTapeCurrPro.Enabled = False
        Me.cmbScotchTapeCurrPro.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScotchTapeCurrPro.Items.AddRange(New Object() {"Perfect Stationery Inc.", "Best Stationary Inc.", "Global Inc.", "CountrySide Markets", "Multistore", "Mountain Marketing", "Top Stationary"})
        Me.cmbScotchTapeCurrPro.Location = New System.Drawing.Point(344, 42)
        Me.cmbScotchTapeCurrPro.Name = "cmbScotchTapeCurrPro"
        Me.cmbScotchTapeCurrPro.Size = New System.Drawing.Size(168, 21)
        Me.cmbScotchTapeCurrPro.TabIndex = 33
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(240, 42)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(104, 16)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "Current Provider:"
        '
        'cmbScotchTapeOrderValue
        '
        Me.cmbScotchTapeOrderValue.BackColor = System.Drawing.Color.LightCyan
        Me.cmbScotchTapeOrderValue.Enabled = False
        Me.cmbScotchTapeOrderValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScotchTapeOrderValue.Items.AddRange(New Object() {"2000", "3000", "4000", "5000", "6000", "10000"})
        Me.cmbScotchTapeOrderValue.Location = New System.Drawing.Point(344, 18)
        Me.cmbScotchTapeOrderValue.Name = "cmbScotchTapeOrderValue"
        Me.cmbScotchTapeOrderValue.Size = New System.Drawing.Size(168, 21)
        Me.cmbScotchTapeOrderValue.TabIndex = 31
        Me.cmbScotchTapeOrderValue.Text = "0"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(191, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(157, 16)
        Me.Label24.TabIndex = 75
        Me.Label24.Text = "Annual Order Value (in $):"
        '
        'cmbScotchTapeOrdFreq
        '
        Me.cmbScotchTapeOrdFreq.BackColor = System.Drawing.Color.LightCyan
        Me.cmbScotchTapeOrdFreq.Enabled = False
        Me.cmbScotchTapeOrdFreq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbScotchTapeOrdFreq.Items.AddRange(New Object() {"Weekly", "Fortnightly", "Monthly", "Quarterly", "Yearly"})
        Me.cmbScotchTapeOrdFreq.Location = New System.Drawing.Point(112, 42)
        Me.cmbScotchTapeOrdFreq.Name = "cmbScotchTapeOrdFreq"
        Me.cmbScotchTapeOrdFreq.Size = New System.Drawing.Size(128, 21)
        Me.cmbScotchTapeOrdFreq.TabIndex = 32
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 42)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 16)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "Order Frequency:"
        '
        'chkbScotchTape
        '
        Me.chkbScotchTape.Location = New System.Drawing.Point(8, 18)
        Me.chkbScotchTape.Name = "chkbScotchTape"
        Me.chkbScotchTape.Size = New System.Drawing.Size(160, 16)
        Me.chkbScotchTape.TabIndex = 30
        Me.chkbScotchTape.Text = "Uses Scotch Paper"
        '
        'ClientInfo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(565, 448)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "ClientInfo"
        Me.Text = "ClientInfo"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
