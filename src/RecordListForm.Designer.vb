<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordListForm
    Inherits System.Windows.Forms.Form

    Private columnHeader1 As System.Windows.Forms.ColumnHeader
    Private listView1 As System.Windows.Forms.ListView
    Private label1 As System.Windows.Forms.Label
    Private button1 As System.Windows.Forms.Button
    Private button2 As System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer
End Class
