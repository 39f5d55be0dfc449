Partial Class RecordListForm2
    Inherits System.Windows.Forms.Form

    'Cần thiết cho Trình thiết kế Windows Forms
    Private components As System.ComponentModel.IContainer

    Private Button5 As System.Windows.Forms.Button
    Private ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Private Button10 As System.Windows.Forms.Button
    Private ListView1 As System.Windows.Forms.ListView
    Private Label1 As System.Windows.Forms.Label
End Class
