<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class listForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Listall As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents sidePanel As System.Windows.Forms.Panel
    Friend WithEvents changeOpt As System.Windows.Forms.RadioButton
    Friend WithEvents addStockOpt As System.Windows.Forms.RadioButton
    Friend WithEvents setStockOpt As System.Windows.Forms.RadioButton
    Friend WithEvents openBut As System.Windows.Forms.Button
    Friend WithEvents newBut As System.Windows.Forms.Button
    Friend WithEvents barcodeBut As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents letterheadCk As System.Windows.Forms.CheckBox
    Friend WithEvents wholesaleCk As System.Windows.Forms.CheckBox
    Friend WithEvents bulkCk As System.Windows.Forms.CheckBox
    Friend WithEvents TradeCk As System.Windows.Forms.CheckBox
    Friend WithEvents RetailCk As System.Windows.Forms.CheckBox
    Friend WithEvents exitbut As System.Windows.Forms.Button
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Listall = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.sidePanel = New System.Windows.Forms.Panel
        Me.changeOpt = New System.Windows.Forms.RadioButton
        Me.addStockOpt = New System.Windows.Forms.RadioButton
        Me.setStockOpt = New System.Windows.Forms.RadioButton
        Me.openBut = New System.Windows.Forms.Button
        Me.newBut = New System.Windows.Forms.Button
        Me.barcodeBut = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.letterheadCk = New System.Windows.Forms.CheckBox
        Me.wholesaleCk = New System.Windows.Forms.CheckBox
        Me.bulkCk = New System.Windows.Forms.CheckBox
        Me.TradeCk = New System.Windows.Forms.CheckBox
        Me.RetailCk = New System.Windows.Forms.CheckBox
        Me.exitbut = New System.Windows.Forms.Button
        Me.helpbox = New System.Windows.Forms.Label
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.sidePanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Listall
        '
        Me.Listall.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.Listall.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Listall.FullRowSelect = True
        Me.Listall.HideSelection = False
        Me.Listall.MultiSelect = True
        Me.Listall.Name = "Listall"
        Me.Listall.TabIndex = 0
        Me.Listall.Tag = "Double click a part or press Enter to open it. Select several parts to add their barcodes to the print list."
        Me.Listall.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Part / Barcode"
        Me.ColumnHeader1.Width = 140
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 300
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Retail Price"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader3.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "In Stock"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 70
        '
        'sidePanel
        '
        Me.sidePanel.Controls.Add(Me.changeOpt)
        Me.sidePanel.Controls.Add(Me.addStockOpt)
        Me.sidePanel.Controls.Add(Me.setStockOpt)
        Me.sidePanel.Controls.Add(Me.openBut)
        Me.sidePanel.Controls.Add(Me.newBut)
        Me.sidePanel.Controls.Add(Me.barcodeBut)
        Me.sidePanel.Controls.Add(Me.Label1)
        Me.sidePanel.Controls.Add(Me.letterheadCk)
        Me.sidePanel.Controls.Add(Me.wholesaleCk)
        Me.sidePanel.Controls.Add(Me.bulkCk)
        Me.sidePanel.Controls.Add(Me.TradeCk)
        Me.sidePanel.Controls.Add(Me.RetailCk)
        Me.sidePanel.Controls.Add(Me.exitbut)
        Me.sidePanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.sidePanel.Name = "sidePanel"
        Me.sidePanel.Size = New System.Drawing.Size(200, 500)
        '
        'changeOpt
        '
        Me.changeOpt.Checked = True
        Me.changeOpt.Location = New System.Drawing.Point(12, 10)
        Me.changeOpt.Name = "changeOpt"
        Me.changeOpt.Size = New System.Drawing.Size(180, 20)
        Me.changeOpt.TabIndex = 1
        Me.changeOpt.Tag = "Opening a part lets you change it."
        Me.changeOpt.Text = "&Change part"
        '
        'addStockOpt
        '
        Me.addStockOpt.Location = New System.Drawing.Point(12, 32)
        Me.addStockOpt.Name = "addStockOpt"
        Me.addStockOpt.Size = New System.Drawing.Size(180, 20)
        Me.addStockOpt.TabIndex = 2
        Me.addStockOpt.Tag = "Opening a part asks for a quantity to add to its stock."
        Me.addStockOpt.Text = "&Add to stock"
        '
        'setStockOpt
        '
        Me.setStockOpt.Location = New System.Drawing.Point(12, 54)
        Me.setStockOpt.Name = "setStockOpt"
        Me.setStockOpt.Size = New System.Drawing.Size(180, 20)
        Me.setStockOpt.TabIndex = 3
        Me.setStockOpt.Tag = "Opening a part asks for the quantity to set its stock to."
        Me.setStockOpt.Text = "&Set stock to"
        '
        'openBut
        '
        Me.openBut.Location = New System.Drawing.Point(12, 80)
        Me.openBut.Name = "openBut"
        Me.openBut.Size = New System.Drawing.Size(176, 32)
        Me.openBut.TabIndex = 4
        Me.openBut.Tag = "Click to open the selected part."
        Me.openBut.Text = "&Open Part"
        '
        'newBut
        '
        Me.newBut.Location = New System.Drawing.Point(12, 118)
        Me.newBut.Name = "newBut"
        Me.newBut.Size = New System.Drawing.Size(176, 32)
        Me.newBut.TabIndex = 5
        Me.newBut.Tag = "Click to add a new part to this stock file."
        Me.newBut.Text = "&New Part"
        '
        'barcodeBut
        '
        Me.barcodeBut.Location = New System.Drawing.Point(12, 156)
        Me.barcodeBut.Name = "barcodeBut"
        Me.barcodeBut.Size = New System.Drawing.Size(176, 32)
        Me.barcodeBut.TabIndex = 6
        Me.barcodeBut.Tag = "Click to print barcode stickers of the selected parts."
        Me.barcodeBut.Text = "&Barcodes"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 18)
        Me.Label1.Text = "Print Part Setting"
        '
        'letterheadCk
        '
        Me.letterheadCk.Checked = True
        Me.letterheadCk.Location = New System.Drawing.Point(12, 220)
        Me.letterheadCk.Name = "letterheadCk"
        Me.letterheadCk.Size = New System.Drawing.Size(180, 20)
        Me.letterheadCk.TabIndex = 7
        Me.letterheadCk.Tag = "Tick to put the full letter head on the print out or untick for just the business name."
        Me.letterheadCk.Text = "Put &Letter head on page."
        '
        'wholesaleCk
        '
        Me.wholesaleCk.Location = New System.Drawing.Point(12, 242)
        Me.wholesaleCk.Name = "wholesaleCk"
        Me.wholesaleCk.Size = New System.Drawing.Size(180, 20)
        Me.wholesaleCk.TabIndex = 8
        Me.wholesaleCk.Tag = "Tick to put the Wholesale price on the printout. "
        Me.wholesaleCk.Text = "Print &Wholesale Prices"
        '
        'bulkCk
        '
        Me.bulkCk.Location = New System.Drawing.Point(12, 264)
        Me.bulkCk.Name = "bulkCk"
        Me.bulkCk.Size = New System.Drawing.Size(180, 20)
        Me.bulkCk.TabIndex = 9
        Me.bulkCk.Tag = "Tick to put the Bulk price on the printout. "
        Me.bulkCk.Text = "Print B&ulk Prices"
        '
        'TradeCk
        '
        Me.TradeCk.Location = New System.Drawing.Point(12, 286)
        Me.TradeCk.Name = "TradeCk"
        Me.TradeCk.Size = New System.Drawing.Size(180, 20)
        Me.TradeCk.TabIndex = 10
        Me.TradeCk.Tag = "Tick to put the Trade price on the printout. "
        Me.TradeCk.Text = "Print &Trade Prices"
        '
        'RetailCk
        '
        Me.RetailCk.Checked = True
        Me.RetailCk.Location = New System.Drawing.Point(12, 308)
        Me.RetailCk.Name = "RetailCk"
        Me.RetailCk.Size = New System.Drawing.Size(180, 20)
        Me.RetailCk.TabIndex = 11
        Me.RetailCk.Tag = "Tick to put the Retail Price on the printout. "
        Me.RetailCk.Text = "Print &Retail Prices"
        '
        'exitbut
        '
        Me.exitbut.Location = New System.Drawing.Point(12, 350)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(176, 32)
        Me.exitbut.TabIndex = 12
        Me.exitbut.Tag = "Click to return to the stock files."
        Me.exitbut.Text = "E&xit"
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(800, 22)
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'listForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(820, 520)
        Me.Controls.Add(Me.Listall)
        Me.Controls.Add(Me.sidePanel)
        Me.Controls.Add(Me.helpbox)
        Me.KeyPreview = True
        Me.Name = "listForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.sidePanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
