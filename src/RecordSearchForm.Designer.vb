Partial Class RecordSearchForm
    Private ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Private ListView1 As System.Windows.Forms.ListView
    Private Label1 As System.Windows.Forms.Label
    Private Button1 As System.Windows.Forms.Button
    Private Button2 As System.Windows.Forms.Button

    Private components As System.ComponentModel.IContainer
End Class
