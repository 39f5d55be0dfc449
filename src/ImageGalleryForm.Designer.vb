<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImageGalleryForm
    Inherits System.Windows.Forms.Form

    Private pictureBox1 As System.Windows.Forms.PictureBox
    Private pictureBox2 As System.Windows.Forms.PictureBox
    Private pictureBox3 As System.Windows.Forms.PictureBox
    Private pictureBox4 As System.Windows.Forms.PictureBox
    Private pictureBox5 As System.Windows.Forms.PictureBox
    Private pictureBox6 As System.Windows.Forms.PictureBox

    Private components As System.ComponentModel.IContainer
End Class
