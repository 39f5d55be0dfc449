' The code part of this form holds only a MailClientForm.MailSession field.
Public Class PictureGalleryForm

#Region "Khai báo"

    Dim skill As MailClientForm.MailSession

#End Region

End Class
