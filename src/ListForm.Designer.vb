Partial Class ListForm

#Region " Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    Private Button1 As System.Windows.Forms.Button
    Private ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Private Button2 As System.Windows.Forms.Button
    Private ListView1 As System.Windows.Forms.ListView
    Private Label1 As System.Windows.Forms.Label
#End Region

End Class
