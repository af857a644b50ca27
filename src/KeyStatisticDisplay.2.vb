#Region "Imports"
Imports System.ComponentModel
Imports System.Resources
#End Region

Partial Public Class KeyStatisticDisplay
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer generated code "

#End Region

End Class
