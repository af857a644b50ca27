Option Explicit On
Imports System.Xml.XPath

Partial Public Class frmSentencePractice
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "

#End Region
End Class
