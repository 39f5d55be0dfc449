Partial Class ReportForm2

#Region " Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    Private RadioButton1 As System.Windows.Forms.RadioButton
    Private Label1 As System.Windows.Forms.Label
    Private Label2 As System.Windows.Forms.Label
    Private Label3 As System.Windows.Forms.Label
    Private Panel1 As System.Windows.Forms.Panel
    Private TabPage1 As System.Windows.Forms.TabPage
    Private TabControl1 As System.Windows.Forms.TabControl
    Private Button1 As System.Windows.Forms.Button
    Private Button2 As System.Windows.Forms.Button
    Private Label4 As System.Windows.Forms.Label
    Private TextBox1 As System.Windows.Forms.TextBox
    Private TextBox2 As System.Windows.Forms.TextBox
    Private RadioButton2 As System.Windows.Forms.RadioButton
    Private CheckBox1 As System.Windows.Forms.CheckBox
    Private CheckBox2 As System.Windows.Forms.CheckBox
    Private CheckBox3 As System.Windows.Forms.CheckBox
    Private RadioButton3 As System.Windows.Forms.RadioButton
    Private GroupBox1 As System.Windows.Forms.GroupBox
    Private CheckBox4 As System.Windows.Forms.CheckBox
    Private CheckBox5 As System.Windows.Forms.CheckBox
    Private CheckBox6 As System.Windows.Forms.CheckBox
#End Region

End Class
