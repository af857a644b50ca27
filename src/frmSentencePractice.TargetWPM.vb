' Declares one PictureBox field on the sentence practice form, marked WithEvents so methods of the
' form can attach to its events through Handles clauses.
Option Explicit On
Imports System
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Windows
Imports System.Drawing.Printing
Imports <xmlns:vb="Microsoft.VisualBasic">
Imports <xmlns:xsl="http://www.w3.org/1999/XSL/Transform">
Imports System.Security.Cryptography
Imports System.Xml.XPath

Partial Public Class frmSentencePractice
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Because the field is WithEvents, assigning it a new PictureBox moves any Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Public WithEvents picTargetWPM As System.Windows.Forms.PictureBox

#End Region

End Class
