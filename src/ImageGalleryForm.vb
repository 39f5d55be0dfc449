' Declares a BrowserSearchForm.AppState field; both of that class's members are Shared.
Public Class ImageGalleryForm
    Inherits System.Windows.Forms.Form

    Dim state As BrowserSearchForm.AppState

End Class
