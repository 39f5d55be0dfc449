Partial Class PictureGalleryForm
    Inherits System.Windows.Forms.Form

    'Cần thiết cho Trình thiết kế Windows Forms
    Private components As System.ComponentModel.IContainer

    Private PictureBox1 As System.Windows.Forms.PictureBox
    Private PictureBox2 As System.Windows.Forms.PictureBox
    Private PictureBox3 As System.Windows.Forms.PictureBox
    Private PictureBox4 As System.Windows.Forms.PictureBox
    Private PictureBox5 As System.Windows.Forms.PictureBox
    Private PictureBox6 As System.Windows.Forms.PictureBox
End Class
