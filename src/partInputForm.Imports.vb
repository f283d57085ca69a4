Option Strict Off
Option Explicit On
Imports System
Imports System.data
Imports System.data.OleDb
Imports System.Drawing.Printing
Imports RareFind.DigitalDocumentCreation
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

End Class
