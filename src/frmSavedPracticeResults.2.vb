Imports System.Data.OleDb
Imports HS.Utilities.GDIPrintingFunctions
Imports Microsoft.Win32

Partial Public Class frmSavedPracticeResults
    Inherits System.Windows.Forms.Form

End Class
