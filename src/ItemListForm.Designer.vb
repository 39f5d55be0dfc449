<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemListForm
    Inherits System.Windows.Forms.Form

    Private button1 As System.Windows.Forms.Button
    Private columnHeader1 As System.Windows.Forms.ColumnHeader
    Private button2 As System.Windows.Forms.Button
    Private listView1 As System.Windows.Forms.ListView
    Private label1 As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer
End Class
