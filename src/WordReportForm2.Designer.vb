<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WordReportForm2
    Inherits System.Windows.Forms.Form

    Private radioButton1 As System.Windows.Forms.RadioButton
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private panel1 As System.Windows.Forms.Panel
    Private tabPage1 As System.Windows.Forms.TabPage
    Private tabControl1 As System.Windows.Forms.TabControl
    Private button1 As System.Windows.Forms.Button
    Private button2 As System.Windows.Forms.Button
    Private label4 As System.Windows.Forms.Label
    Private textBox1 As System.Windows.Forms.TextBox
    Private textBox2 As System.Windows.Forms.TextBox
    Private radioButton2 As System.Windows.Forms.RadioButton
    Private checkBox1 As System.Windows.Forms.CheckBox
    Private checkBox2 As System.Windows.Forms.CheckBox
    Private checkBox3 As System.Windows.Forms.CheckBox
    Private radioButton3 As System.Windows.Forms.RadioButton
    Private groupBox1 As System.Windows.Forms.GroupBox
    Private checkBox4 As System.Windows.Forms.CheckBox
    Private checkBox5 As System.Windows.Forms.CheckBox
    Private checkBox6 As System.Windows.Forms.CheckBox

    Private components As System.ComponentModel.IContainer
End Class
