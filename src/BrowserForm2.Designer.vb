Partial Class BrowserForm2

#Region " Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    Private Label1 As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private Label3 As System.Windows.Forms.Label
    Private Panel1 As System.Windows.Forms.Panel
    Private TabPage1 As System.Windows.Forms.TabPage
    Private TextBox1 As System.Windows.Forms.TextBox
    Private ListBox1 As System.Windows.Forms.ListBox
    Private Button1 As System.Windows.Forms.Button
    Private AxWebBrowser1 As AxSHDocVw.AxWebBrowser
    Private Button2 As System.Windows.Forms.Button
    Private TextBox2 As System.Windows.Forms.TextBox
    Private TextBox3 As System.Windows.Forms.TextBox
    Private TabPage2 As System.Windows.Forms.TabPage
    Private TabControl1 As System.Windows.Forms.TabControl
    Private Button3 As System.Windows.Forms.Button
    Private Panel2 As System.Windows.Forms.Panel
    Private Button4 As System.Windows.Forms.Button
    Private TextBox4 As System.Windows.Forms.TextBox
    Private TextBox5 As System.Windows.Forms.TextBox
    Private TextBox6 As System.Windows.Forms.TextBox
    Private TextBox7 As System.Windows.Forms.TextBox
    Private TextBox8 As System.Windows.Forms.TextBox
    Private TextBox9 As System.Windows.Forms.TextBox
    Private TextBox10 As System.Windows.Forms.TextBox
    Private Panel3 As System.Windows.Forms.Panel
    Private Label4 As System.Windows.Forms.Label
    Private Label5 As System.Windows.Forms.Label
    Private Label6 As System.Windows.Forms.Label
    Private Label7 As System.Windows.Forms.Label
    Private Label8 As System.Windows.Forms.Label
    Private Label9 As System.Windows.Forms.Label
    Private Label10 As System.Windows.Forms.Label
    Private TextBox11 As System.Windows.Forms.TextBox
    Private TextBox12 As System.Windows.Forms.TextBox
    Private Label11 As System.Windows.Forms.Label
    Private Label12 As System.Windows.Forms.Label
    Private Label13 As System.Windows.Forms.Label
    Private Label14 As System.Windows.Forms.Label
    Private TabPage3 As System.Windows.Forms.TabPage
#End Region

End Class
