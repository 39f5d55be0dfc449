Partial Class RecordEditForm2
#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer
    Private TextBox1 As System.Windows.Forms.TextBox
    Private Label1 As System.Windows.Forms.Label
    Private TextBox2 As System.Windows.Forms.TextBox
    Private Label2 As System.Windows.Forms.Label
    Private Label3 As System.Windows.Forms.Label
    Private Label4 As System.Windows.Forms.Label
    Private Label5 As System.Windows.Forms.Label
    Private Label6 As System.Windows.Forms.Label
    Private TextBox3 As System.Windows.Forms.TextBox
    Private Label7 As System.Windows.Forms.Label
    Private TextBox4 As System.Windows.Forms.TextBox
    Private TextBox5 As System.Windows.Forms.TextBox
    Private Label8 As System.Windows.Forms.Label
    Private TextBox6 As System.Windows.Forms.TextBox
    Private Label9 As System.Windows.Forms.Label
    Private TextBox7 As System.Windows.Forms.TextBox
    Private TextBox8 As System.Windows.Forms.TextBox
    Private Panel1 As System.Windows.Forms.Panel
    Private Label10 As System.Windows.Forms.Label
    Private Button1 As System.Windows.Forms.Button
    Private Label11 As System.Windows.Forms.Label
    Private TabPage1 As System.Windows.Forms.TabPage
    Private Button2 As System.Windows.Forms.Button
    Private TabControl1 As System.Windows.Forms.TabControl
    Private TextBox9 As System.Windows.Forms.TextBox
    Private TextBox10 As System.Windows.Forms.TextBox
    Private Button3 As System.Windows.Forms.Button
    Private Button4 As System.Windows.Forms.Button
    Private AxWebBrowser1 As AxSHDocVw.AxWebBrowser
    Private ListBox1 As System.Windows.Forms.ListBox
    Private TabPage2 As System.Windows.Forms.TabPage
    Private TextBox11 As System.Windows.Forms.TextBox
    Private Panel2 As System.Windows.Forms.Panel
    Private Panel3 As System.Windows.Forms.Panel
    Private TabPage3 As System.Windows.Forms.TabPage
    Private Label12 As System.Windows.Forms.Label
    Private Label13 As System.Windows.Forms.Label
    Private Label14 As System.Windows.Forms.Label
    Private TextBox12 As System.Windows.Forms.TextBox
#End Region

End Class
