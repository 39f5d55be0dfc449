Partial Class ImageViewerForm

#Region " Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer

    Private PictureBox1 As System.Windows.Forms.PictureBox
    Private PictureBox2 As System.Windows.Forms.PictureBox
    Private PictureBox3 As System.Windows.Forms.PictureBox
    Private PictureBox4 As System.Windows.Forms.PictureBox
    Private PictureBox5 As System.Windows.Forms.PictureBox
    Private PictureBox6 As System.Windows.Forms.PictureBox
#End Region

End Class
