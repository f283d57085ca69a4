Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing

Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form

End Class
