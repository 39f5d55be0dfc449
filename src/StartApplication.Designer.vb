Partial Class StartApplication
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents editAddress_Line1 As System.Windows.Forms.TextBox
    Friend WithEvents TabStart As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblClient_Name As System.Windows.Forms.Label
    Friend WithEvents btnRefreshList As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblAddress_Line1 As System.Windows.Forms.Label
    Friend WithEvents lblAddress_Line2 As System.Windows.Forms.Label
    Friend WithEvents editZipCode As System.Windows.Forms.TextBox
    Friend WithEvents lblCellPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents editCellPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents editCity As System.Windows.Forms.TextBox
    Friend WithEvents btnDeselectAll As System.Windows.Forms.Button
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents editCompany As System.Windows.Forms.TextBox
    Friend WithEvents lblPhoneNumber As System.Windows.Forms.Label
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents lstExistingCustomers As System.Windows.Forms.ListBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblZipCode As System.Windows.Forms.Label
    Friend WithEvents editEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents AxWebBrowser1 As AxSHDocVw.AxWebBrowser
    Friend WithEvents editFax As System.Windows.Forms.TextBox
    Friend WithEvents editPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents editState As System.Windows.Forms.TextBox
    Friend WithEvents editName As System.Windows.Forms.TextBox
    Friend WithEvents editTitle As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteCust As System.Windows.Forms.Button
    Friend WithEvents editAddress_Line2 As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(StartApplication))
        Me.TabStart = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnRefreshList = New System.Windows.Forms.Button
        Me.btnDeselectAll = New System.Windows.Forms.Button
        Me.btnDeleteCust = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstExistingCustomers = New System.Windows.Forms.ListBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.lblAddress_Line1 = New System.Windows.Forms.Label
        Me.lblAddress_Line2 = New System.Windows.Forms.Label
        Me.lblCellPhoneNumber = New System.Windows.Forms.Label
        Me.lblCity = New System.Windows.Forms.Label
        Me.lblClient_Name = New System.Windows.Forms.Label
        Me.editAddress_Line1 = New System.Windows.Forms.TextBox
        Me.editAddress_Line2 = New System.Windows.Forms.TextBox
        Me.editCellPhoneNumber = New System.Windows.Forms.TextBox
        Me.editCity = New System.Windows.Forms.TextBox
        Me.editName = New System.Windows.Forms.TextBox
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
        Me.editCompany = New System.Windows.Forms.TextBox
        Me.editState = New System.Windows.Forms.TextBox
        Me.editTitle = New System.Windows.Forms.TextBox
        Me.editZipCode = New System.Windows.Forms.TextBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.AxWebBrowser1 = New AxSHDocVw.AxWebBrowser
        Me.TabStart.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabStart
        '
        Me.TabStart.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3})
        Me.TabStart.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabStart.Location = New System.Drawing.Point(8, 15)
        Me.TabStart.Name = "TabStart"
        Me.TabStart.SelectedIndex = 0
        Me.TabStart.Size = New System.Drawing.Size(544, 417)
        Me.TabStart.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3})
        Me.TabPage1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(536, 390)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Customers"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnRefreshList, Me.btnDeselectAll, Me.btnDeleteCust, Me.Label1, Me.lstExistingCustomers})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(536, 390)
        Me.Panel3.TabIndex = 0
        '
        'btnRefreshList
        '
        Me.btnRefreshList.BackColor = System.Drawing.Color.PowderBlue
        Me.btnRefreshList.Location = New System.Drawing.Point(346, 120)
        Me.btnRefreshList.Name = "btnRefreshList"
        Me.btnRefreshList.Size = New System.Drawing.Size(176, 24)
        Me.btnRefreshList.TabIndex = 8
        Me.btnRefreshList.Text = "Refresh Customer List"
        '
        'btnDeselectAll
        '
        Me.btnDeselectAll.BackColor = System.Drawing.Color.PowderBlue
        Me.btnDeselectAll.Location = New System.Drawing.Point(346, 88)
        Me.btnDeselectAll.Name = "btnDeselectAll"
        Me.btnDeselectAll.Size = New System.Drawing.Size(176, 24)
        Me.btnDeselectAll.TabIndex = 7
        Me.btnDeselectAll.Text = "Deselect All"
        '
        'btnDeleteCust
        '
        Me.btnDeleteCust.BackColor = System.Drawing.Color.PowderBlue
        Me.btnDeleteCust.Location = New System.Drawing.Point(346, 56)
        Me.btnDeleteCust.Name = "btnDeleteCust"
        Me.btnDeleteCust.Size = New System.Drawing.Size(176, 24)
        Me.btnDeleteCust.TabIndex = 1
        Me.btnDeleteCust.Text = "Delete Selected Customer"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Select from the Existing Customers:"
        '
        'lstExistingCustomers
        '
        Me.lstExistingCustomers.BackColor = System.Drawing.Color.PowderBlue
        Me.lstExistingCustomers.ItemHeight = 14
        Me.lstExistingCustomers.Location = New System.Drawing.Point(20, 54)
        Me.lstExistingCustomers.Name = "lstExistingCustomers"
        Me.lstExistingCustomers.Size = New System.Drawing.Size(312, 312)
        Me.lstExistingCustomers.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel1})
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(536, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "About You"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.btnUpdate, Me.lblAddress_Line1, Me.lblAddress_Line2, Me.lblCellPhoneNumber, Me.lblCity, Me.lblClient_Name, Me.editAddress_Line1, Me.editAddress_Line2, Me.editCellPhoneNumber, Me.editCity, Me.editName, Me.lblEmailAddress, Me.lblFax, Me.lblPhoneNumber, Me.lblRemarks, Me.lblState, Me.lblTitle, Me.lblZipCode, Me.editEmailAddress, Me.editFax, Me.editPhoneNumber, Me.editCompany, Me.editState, Me.editTitle, Me.editZipCode})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(536, 390)
        Me.Panel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Underline Or System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(328, 16)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Sales Representative should provide details here: "
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(440, 292)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(88, 24)
        Me.btnUpdate.TabIndex = 14
        Me.btnUpdate.Text = "&Save"
        '
        'lblAddress_Line1
        '
        Me.lblAddress_Line1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress_Line1.Location = New System.Drawing.Point(16, 156)
        Me.lblAddress_Line1.Name = "lblAddress_Line1"
        Me.lblAddress_Line1.TabIndex = 32
        Me.lblAddress_Line1.Text = "Address Line 1:"
        '
        'lblAddress_Line2
        '
        Me.lblAddress_Line2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress_Line2.Location = New System.Drawing.Point(16, 188)
        Me.lblAddress_Line2.Name = "lblAddress_Line2"
        Me.lblAddress_Line2.TabIndex = 33
        Me.lblAddress_Line2.Text = "Address Line 2:"
        '
        'lblCellPhoneNumber
        '
        Me.lblCellPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellPhoneNumber.Location = New System.Drawing.Point(271, 188)
        Me.lblCellPhoneNumber.Name = "lblCellPhoneNumber"
        Me.lblCellPhoneNumber.Size = New System.Drawing.Size(120, 23)
        Me.lblCellPhoneNumber.TabIndex = 34
        Me.lblCellPhoneNumber.Text = "Cell Phone Number:"
        '
        'lblCity
        '
        Me.lblCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(16, 220)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.TabIndex = 35
        Me.lblCity.Text = "City:"
        '
        'lblClient_Name
        '
        Me.lblClient_Name.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClient_Name.Location = New System.Drawing.Point(16, 92)
        Me.lblClient_Name.Name = "lblClient_Name"
        Me.lblClient_Name.TabIndex = 36
        Me.lblClient_Name.Text = "Your Name:"
        '
        'editAddress_Line1
        '
        Me.editAddress_Line1.BackColor = System.Drawing.Color.LightCyan
        Me.editAddress_Line1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddress_Line1.Location = New System.Drawing.Point(122, 156)
        Me.editAddress_Line1.Name = "editAddress_Line1"
        Me.editAddress_Line1.Size = New System.Drawing.Size(136, 21)
        Me.editAddress_Line1.TabIndex = 4
        Me.editAddress_Line1.Text = ""
        '
        'editAddress_Line2
        '
        Me.editAddress_Line2.BackColor = System.Drawing.Color.LightCyan
        Me.editAddress_Line2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editAddress_Line2.Location = New System.Drawing.Point(122, 188)
        Me.editAddress_Line2.Name = "editAddress_Line2"
        Me.editAddress_Line2.Size = New System.Drawing.Size(136, 21)
        Me.editAddress_Line2.TabIndex = 5
        Me.editAddress_Line2.Text = ""
        '
        'editCellPhoneNumber
        '
        Me.editCellPhoneNumber.BackColor = System.Drawing.Color.LightCyan
        Me.editCellPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCellPhoneNumber.Location = New System.Drawing.Point(391, 188)
        Me.editCellPhoneNumber.Name = "editCellPhoneNumber"
        Me.editCellPhoneNumber.Size = New System.Drawing.Size(135, 21)
        Me.editCellPhoneNumber.TabIndex = 11
        Me.editCellPhoneNumber.Text = ""
        '
        'editCity
        '
        Me.editCity.BackColor = System.Drawing.Color.LightCyan
        Me.editCity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCity.Location = New System.Drawing.Point(122, 220)
        Me.editCity.Name = "editCity"
        Me.editCity.Size = New System.Drawing.Size(136, 21)
        Me.editCity.TabIndex = 6
        Me.editCity.Text = ""
        '
        'editName
        '
        Me.editName.BackColor = System.Drawing.Color.LightCyan
        Me.editName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editName.Location = New System.Drawing.Point(122, 92)
        Me.editName.Name = "editName"
        Me.editName.Size = New System.Drawing.Size(135, 21)
        Me.editName.TabIndex = 2
        Me.editName.Text = ""
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmailAddress.Location = New System.Drawing.Point(271, 124)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.TabIndex = 44
        Me.lblEmailAddress.Text = "Email Address:"
        '
        'lblFax
        '
        Me.lblFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(271, 220)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.TabIndex = 45
        Me.lblFax.Text = "Fax:"
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhoneNumber.Location = New System.Drawing.Point(271, 156)
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.TabIndex = 46
        Me.lblPhoneNumber.Text = "Phone Number:"
        '
        'lblRemarks
        '
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.Location = New System.Drawing.Point(271, 252)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.TabIndex = 47
        Me.lblRemarks.Text = "Company Name:"
        '
        'lblState
        '
        Me.lblState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblState.Location = New System.Drawing.Point(16, 252)
        Me.lblState.Name = "lblState"
        Me.lblState.TabIndex = 48
        Me.lblState.Text = "State:"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(18, 124)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 49
        Me.lblTitle.Text = "Title:"
        '
        'lblZipCode
        '
        Me.lblZipCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZipCode.Location = New System.Drawing.Point(271, 92)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.TabIndex = 50
        Me.lblZipCode.Text = "Zip Code:"
        '
        'editEmailAddress
        '
        Me.editEmailAddress.BackColor = System.Drawing.Color.LightCyan
        Me.editEmailAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editEmailAddress.Location = New System.Drawing.Point(391, 124)
        Me.editEmailAddress.Name = "editEmailAddress"
        Me.editEmailAddress.Size = New System.Drawing.Size(135, 21)
        Me.editEmailAddress.TabIndex = 9
        Me.editEmailAddress.Text = ""
        '
        'editFax
        '
        Me.editFax.BackColor = System.Drawing.Color.LightCyan
        Me.editFax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editFax.Location = New System.Drawing.Point(391, 220)
        Me.editFax.Name = "editFax"
        Me.editFax.Size = New System.Drawing.Size(135, 21)
        Me.editFax.TabIndex = 12
        Me.editFax.Text = ""
        '
        'editPhoneNumber
        '
        Me.editPhoneNumber.BackColor = System.Drawing.Color.LightCyan
        Me.editPhoneNumber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editPhoneNumber.Location = New System.Drawing.Point(391, 156)
        Me.editPhoneNumber.Name = "editPhoneNumber"
        Me.editPhoneNumber.Size = New System.Drawing.Size(135, 21)
        Me.editPhoneNumber.TabIndex = 10
        Me.editPhoneNumber.Text = ""
        '
        'editCompany
        '
        Me.editCompany.BackColor = System.Drawing.Color.LightCyan
        Me.editCompany.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCompany.Location = New System.Drawing.Point(391, 252)
        Me.editCompany.Name = "editCompany"
        Me.editCompany.Size = New System.Drawing.Size(135, 21)
        Me.editCompany.TabIndex = 13
        Me.editCompany.Text = ""
        '
        'editState
        '
        Me.editState.BackColor = System.Drawing.Color.LightCyan
        Me.editState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editState.Location = New System.Drawing.Point(122, 252)
        Me.editState.Name = "editState"
        Me.editState.Size = New System.Drawing.Size(136, 21)
        Me.editState.TabIndex = 7
        Me.editState.Text = ""
        '
        'editTitle
        '
        Me.editTitle.BackColor = System.Drawing.Color.LightCyan
        Me.editTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editTitle.Location = New System.Drawing.Point(121, 124)
        Me.editTitle.Name = "editTitle"
        Me.editTitle.Size = New System.Drawing.Size(136, 21)
        Me.editTitle.TabIndex = 3
        Me.editTitle.Text = ""
        '
        'editZipCode
        '
        Me.editZipCode.BackColor = System.Drawing.Color.LightCyan
        Me.editZipCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editZipCode.Location = New System.Drawing.Point(391, 92)
        Me.editZipCode.Name = "editZipCode"
        Me.editZipCode.Size = New System.Drawing.Size(135, 21)
        Me.editZipCode.TabIndex = 8
        Me.editZipCode.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel2})
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(536, 390)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Help"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.AxWebBrowser1})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(536, 390)
        Me.Panel2.TabIndex = 0
        '
        'AxWebBrowser1
        '
        Me.AxWebBrowser1.ContainingControl = Me
        Me.AxWebBrowser1.Enabled = True
        Me.AxWebBrowser1.Location = New System.Drawing.Point(8, 8)
        Me.AxWebBrowser1.OcxState = CType(resources.GetObject("AxWebBrowser1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser1.Size = New System.Drawing.Size(520, 376)
        Me.AxWebBrowser1.TabIndex = 15
        '
        'StartApplication
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.PowderBlue
        Me.ClientSize = New System.Drawing.Size(565, 448)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabStart})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "StartApplication"
        Me.Text = "StartApplication"
        Me.TabStart.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
