' Image viewer form holding a reference typed as the shared-state class.
Public Class ImageViewerForm
    Inherits System.Windows.Forms.Form

#Region " Variablen"
    Private cd_Modulclass As BrowserForm2.SharedState
#End Region

End Class
