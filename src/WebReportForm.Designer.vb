Partial Class WebReportForm
    Inherits System.Windows.Forms.Form

    'Cần thiết cho Trình thiết kế Windows Forms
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
    Private Panel4 As System.Windows.Forms.Panel
    Private Label10 As System.Windows.Forms.Label
    Private Button6 As System.Windows.Forms.Button
    Private Label11 As System.Windows.Forms.Label
    Private TabPage8 As System.Windows.Forms.TabPage
    Private Button7 As System.Windows.Forms.Button
    Private TabControl2 As System.Windows.Forms.TabControl
    Private TextBox9 As System.Windows.Forms.TextBox
    Private TextBox10 As System.Windows.Forms.TextBox
    Private Button8 As System.Windows.Forms.Button
    Private Button9 As System.Windows.Forms.Button
    Private AxWebBrowser2 As AxSHDocVw.AxWebBrowser
    Private ListBox1 As System.Windows.Forms.ListBox
    Private TabPage3 As System.Windows.Forms.TabPage
    Private TextBox11 As System.Windows.Forms.TextBox
    Private Panel1 As System.Windows.Forms.Panel
    Private Panel2 As System.Windows.Forms.Panel
    Private TabPage6 As System.Windows.Forms.TabPage
    Private Label12 As System.Windows.Forms.Label
    Private Label13 As System.Windows.Forms.Label
    Private Label14 As System.Windows.Forms.Label
    Private TextBox12 As System.Windows.Forms.TextBox
End Class
