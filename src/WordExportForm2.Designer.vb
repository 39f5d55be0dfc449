Partial Class WordExportForm2
    Inherits System.Windows.Forms.Form

    'Cần thiết cho Trình thiết kế Windows Forms
    Private components As System.ComponentModel.IContainer

    Private RadioButton2 As System.Windows.Forms.RadioButton
    Private Label7 As System.Windows.Forms.Label
    Private Label8 As System.Windows.Forms.Label
    Private Label9 As System.Windows.Forms.Label
    Private Panel3 As System.Windows.Forms.Panel
    Private TabPage7 As System.Windows.Forms.TabPage
    Private TabControl1 As System.Windows.Forms.TabControl
    Private Button2 As System.Windows.Forms.Button
    Private Button3 As System.Windows.Forms.Button
    Private Label1 As System.Windows.Forms.Label
    Private TextBox2 As System.Windows.Forms.TextBox
    Private TextBox3 As System.Windows.Forms.TextBox
    Private RadioButton3 As System.Windows.Forms.RadioButton
    Private CheckBox4 As System.Windows.Forms.CheckBox
    Private CheckBox5 As System.Windows.Forms.CheckBox
    Private CheckBox6 As System.Windows.Forms.CheckBox
    Private RadioButton1 As System.Windows.Forms.RadioButton
    Private GroupBox3 As System.Windows.Forms.GroupBox
    Private CheckBox1 As System.Windows.Forms.CheckBox
    Private CheckBox2 As System.Windows.Forms.CheckBox
    Private CheckBox3 As System.Windows.Forms.CheckBox
End Class
