<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrowserSearchForm
    Inherits System.Windows.Forms.Form

    Private textBox1 As System.Windows.Forms.TextBox
    Private label1 As System.Windows.Forms.Label
    Private textBox2 As System.Windows.Forms.TextBox
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private label4 As System.Windows.Forms.Label
    Private label5 As System.Windows.Forms.Label
    Private label6 As System.Windows.Forms.Label
    Private textBox3 As System.Windows.Forms.TextBox
    Private label7 As System.Windows.Forms.Label
    Private textBox4 As System.Windows.Forms.TextBox
    Private textBox5 As System.Windows.Forms.TextBox
    Private label8 As System.Windows.Forms.Label
    Private textBox6 As System.Windows.Forms.TextBox
    Private label9 As System.Windows.Forms.Label
    Private textBox7 As System.Windows.Forms.TextBox
    Private textBox8 As System.Windows.Forms.TextBox
    Private panel1 As System.Windows.Forms.Panel
    Private label10 As System.Windows.Forms.Label
    Private button1 As System.Windows.Forms.Button
    Private label11 As System.Windows.Forms.Label
    Private tabPage1 As System.Windows.Forms.TabPage
    Private button2 As System.Windows.Forms.Button
    Private tabControl1 As System.Windows.Forms.TabControl
    Private textBox9 As System.Windows.Forms.TextBox
    Private textBox10 As System.Windows.Forms.TextBox
    Private button3 As System.Windows.Forms.Button
    Private button4 As System.Windows.Forms.Button
    Private webBrowser As AxSHDocVw.AxWebBrowser
    Private listBox1 As System.Windows.Forms.ListBox
    Private tabPage2 As System.Windows.Forms.TabPage
    Private textBox11 As System.Windows.Forms.TextBox
    Private panel2 As System.Windows.Forms.Panel
    Private panel3 As System.Windows.Forms.Panel
    Private tabPage3 As System.Windows.Forms.TabPage
    Private label12 As System.Windows.Forms.Label
    Private label13 As System.Windows.Forms.Label
    Private label14 As System.Windows.Forms.Label
    Private textBox12 As System.Windows.Forms.TextBox

    Private components As System.ComponentModel.IContainer
End Class
