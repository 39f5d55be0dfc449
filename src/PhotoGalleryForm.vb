' Gives the photo gallery form one private field of the report-settings type.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Imports Project1.WebReportForm.ReportSettings
Partial Public Class PhotoGalleryForm
    Inherits System.Windows.Forms.Form

    Dim da As WebReportForm.ReportSettings

End Class
