Partial Class partInputForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(partInputForm))
        Me.PartBox = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.desLabel = New System.Windows.Forms.Label
        Me.Desbox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Taxbox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.WSalebox = New System.Windows.Forms.TextBox
        Me.Pricebox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Catologbox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Catbox = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.noteLabel = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.supplierbox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Normbox = New System.Windows.Forms.TextBox
        Me.Stockbox = New System.Windows.Forms.TextBox
        Me.mainpanel = New System.Windows.Forms.Panel
        Me.bOrdBox = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.addQutBox = New System.Windows.Forms.TextBox
        Me.minStkCk = New System.Windows.Forms.CheckBox
        Me.linknameLabel = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.buyBox = New System.Windows.Forms.TextBox
        Me.TaxBBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.BulkPerBox = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.bulkBox = New System.Windows.Forms.TextBox
        Me.repLabel = New System.Windows.Forms.Label
        Me.BuildCk = New System.Windows.Forms.CheckBox
        Me.MustHaveCk = New System.Windows.Forms.CheckBox
        Me.OkNextBut = New System.Windows.Forms.Button
        Me.OkCOPYBut = New System.Windows.Forms.Button
        Me.PictBut = New System.Windows.Forms.Button
        Me.LinkrecnumBox = New System.Windows.Forms.TextBox
        Me.catLabel = New System.Windows.Forms.TextBox
        Me.supLabel = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.LinkQtyBox = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.LinkPartnumBox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.listsuppBut = New System.Windows.Forms.Button
        Me.Pictureview = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.addvaluebox = New System.Windows.Forms.TextBox
        Me.OnHireCk = New System.Windows.Forms.CheckBox
        Me.HireCk = New System.Windows.Forms.CheckBox
        Me.TempTagCk = New System.Windows.Forms.CheckBox
        Me.DontPrnRetailCk = New System.Windows.Forms.CheckBox
        Me.BinBox = New System.Windows.Forms.TextBox
        Me.PackBox = New System.Windows.Forms.TextBox
        Me.AskCostCk = New System.Windows.Forms.CheckBox
        Me.AskDisCk = New System.Windows.Forms.CheckBox
        Me.AskPriceCk = New System.Windows.Forms.CheckBox
        Me.AskQutCk = New System.Windows.Forms.CheckBox
        Me.RollbackCk = New System.Windows.Forms.CheckBox
        Me.dateBox = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TaxRBox = New System.Windows.Forms.TextBox
        Me.TaxTBox = New System.Windows.Forms.TextBox
        Me.Taxwbox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RetailPerBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TradePerBox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.WSalePerBox = New System.Windows.Forms.TextBox
        Me.GSTCk = New System.Windows.Forms.CheckBox
        Me.listCatBut = New System.Windows.Forms.Button
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.BuildBut = New System.Windows.Forms.Button
        Me.pointsBox = New System.Windows.Forms.TextBox
        Me.PictureBox = New System.Windows.Forms.TextBox
        Me.exitbut = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.OnOrderBox = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ReOrderBox = New System.Windows.Forms.TextBox
        Me.RBackNum = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Retailbox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Tradebox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox = New System.Windows.Forms.TextBox
        Me.okbut = New System.Windows.Forms.Button
        Me.Docbut = New System.Windows.Forms.Button
        Me.Printbut = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.instocklabel = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.PrintPanel = New System.Windows.Forms.Panel
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.exitPrnBut = New System.Windows.Forms.Button
        Me.printBut1 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.letterheadCk = New System.Windows.Forms.CheckBox
        Me.wholesaleCk = New System.Windows.Forms.CheckBox
        Me.RetailCk = New System.Windows.Forms.CheckBox
        Me.TradeCk = New System.Windows.Forms.CheckBox
        Me.bulkCk = New System.Windows.Forms.CheckBox
        Me.savenote = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.topPanel = New System.Windows.Forms.Panel
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.topLabel = New System.Windows.Forms.Label
        Me.botPanel = New System.Windows.Forms.Panel
        Me.helpbox = New System.Windows.Forms.Label
        Me.mainpanel.SuspendLayout()
        CType(Me.Pictureview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrintPanel.SuspendLayout()
        Me.topPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.botPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'PartBox
        '
        Me.PartBox.BackColor = System.Drawing.Color.White
        Me.PartBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartBox.Location = New System.Drawing.Point(128, 9)
        Me.PartBox.MaxLength = 15
        Me.PartBox.Name = "PartBox"
        Me.PartBox.Size = New System.Drawing.Size(157, 22)
        Me.PartBox.TabIndex = 1
        Me.PartBox.Tag = "Enter the Part number or Barcode number to scan."
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(11, 231)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(2, 3, 0, 3)
        Me.Label22.Size = New System.Drawing.Size(115, 24)
        Me.Label22.TabIndex = 45
        Me.Label22.Text = "Points Per Dollar Sold"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(11, 263)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label12.Size = New System.Drawing.Size(115, 24)
        Me.Label12.TabIndex = 21
        Me.Label12.Tag = ""
        Me.Label12.Text = "In Stock Now"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'desLabel
        '
        Me.desLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.desLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.desLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.desLabel.Location = New System.Drawing.Point(10, 81)
        Me.desLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.desLabel.Name = "desLabel"
        Me.desLabel.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.desLabel.Size = New System.Drawing.Size(116, 22)
        Me.desLabel.TabIndex = 19
        Me.desLabel.Tag = ""
        Me.desLabel.Text = "Description"
        Me.desLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Desbox
        '
        Me.Desbox.BackColor = System.Drawing.Color.White
        Me.Desbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Desbox.Location = New System.Drawing.Point(128, 81)
        Me.Desbox.MaxLength = 45
        Me.Desbox.Name = "Desbox"
        Me.Desbox.Size = New System.Drawing.Size(355, 22)
        Me.Desbox.TabIndex = 4
        Me.Desbox.Tag = "Enter a short Description of the part."
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(486, 111)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(2, 3, 0, 3)
        Me.Label10.Size = New System.Drawing.Size(56, 24)
        Me.Label10.TabIndex = 17
        Me.Label10.Tag = ""
        Me.Label10.Text = " Tax %"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Taxbox
        '
        Me.Taxbox.BackColor = System.Drawing.Color.White
        Me.Taxbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Taxbox.Location = New System.Drawing.Point(544, 111)
        Me.Taxbox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.Taxbox.MaxLength = 4
        Me.Taxbox.Name = "Taxbox"
        Me.Taxbox.Size = New System.Drawing.Size(38, 22)
        Me.Taxbox.TabIndex = 7
        Me.Taxbox.Tag = "Enter the Tax rate  eg (10) no need for % on the end.  "
        Me.Taxbox.Text = "0.00"
        Me.Taxbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(10, 135)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label9.Size = New System.Drawing.Size(116, 25)
        Me.Label9.TabIndex = 15
        Me.Label9.Tag = ""
        Me.Label9.Text = "Wholesale Price$"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WSalebox
        '
        Me.WSalebox.AcceptsReturn = True
        Me.WSalebox.BackColor = System.Drawing.Color.White
        Me.WSalebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSalebox.Location = New System.Drawing.Point(128, 135)
        Me.WSalebox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.WSalebox.MaxLength = 10
        Me.WSalebox.Name = "WSalebox"
        Me.WSalebox.Size = New System.Drawing.Size(136, 22)
        Me.WSalebox.TabIndex = 9
        Me.WSalebox.Tag = "Enter the Wholesale price for the part NOTE if tax rate has not been entered then" & _
            " put in the ex wholesale price"
        Me.WSalebox.Text = "0.00"
        Me.WSalebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pricebox
        '
        Me.Pricebox.BackColor = System.Drawing.Color.White
        Me.Pricebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pricebox.Location = New System.Drawing.Point(347, 111)
        Me.Pricebox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.Pricebox.MaxLength = 10
        Me.Pricebox.Name = "Pricebox"
        Me.Pricebox.Size = New System.Drawing.Size(136, 22)
        Me.Pricebox.TabIndex = 6
        Me.Pricebox.Tag = "Enter the Buy price with freight and or holding costs.  Do not type dollar signs " & _
            "or commers."
        Me.Pricebox.Text = "0.00"
        Me.Pricebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(267, 111)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label8.Size = New System.Drawing.Size(78, 24)
        Me.Label8.TabIndex = 13
        Me.Label8.Tag = ""
        Me.Label8.Text = "Cost Price$"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(10, 33)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label7.Size = New System.Drawing.Size(116, 24)
        Me.Label7.TabIndex = 11
        Me.Label7.Tag = "Description of transaction"
        Me.Label7.Text = "Catalogue / Part "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Catologbox
        '
        Me.Catologbox.BackColor = System.Drawing.Color.White
        Me.Catologbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Catologbox.Location = New System.Drawing.Point(128, 33)
        Me.Catologbox.MaxLength = 20
        Me.Catologbox.Name = "Catologbox"
        Me.Catologbox.Size = New System.Drawing.Size(193, 22)
        Me.Catologbox.TabIndex = 2
        Me.Catologbox.Tag = "Enter the Supplier's catalogue number or part number for ordering"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(6)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.Label1.Size = New System.Drawing.Size(116, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Tag = "Name or details of this transaction"
        Me.Label1.Text = "Barcode / Part "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(10, 478)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label19.Size = New System.Drawing.Size(116, 22)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Category No."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Catbox
        '
        Me.Catbox.BackColor = System.Drawing.Color.White
        Me.Catbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Catbox.Location = New System.Drawing.Point(128, 478)
        Me.Catbox.MaxLength = 3
        Me.Catbox.Name = "Catbox"
        Me.Catbox.Size = New System.Drawing.Size(48, 22)
        Me.Catbox.TabIndex = 38
        Me.Catbox.Tag = "Enter the Category number or use the list button to find the number."
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(10, 507)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label18.Size = New System.Drawing.Size(116, 22)
        Me.Label18.TabIndex = 33
        Me.Label18.Tag = ""
        Me.Label18.Text = "Picture Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'noteLabel
        '
        Me.noteLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.noteLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.noteLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.noteLabel.Location = New System.Drawing.Point(10, 536)
        Me.noteLabel.Margin = New System.Windows.Forms.Padding(3)
        Me.noteLabel.Name = "noteLabel"
        Me.noteLabel.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.noteLabel.Size = New System.Drawing.Size(116, 21)
        Me.noteLabel.TabIndex = 39
        Me.noteLabel.Tag = ""
        Me.noteLabel.Text = "Notes"
        Me.noteLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(10, 448)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.Label15.Size = New System.Drawing.Size(116, 22)
        Me.Label15.TabIndex = 27
        Me.Label15.Tag = ""
        Me.Label15.Text = "Supplier No."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'supplierbox
        '
        Me.supplierbox.AcceptsReturn = True
        Me.supplierbox.BackColor = System.Drawing.Color.White
        Me.supplierbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.supplierbox.Location = New System.Drawing.Point(128, 448)
        Me.supplierbox.MaxLength = 5
        Me.supplierbox.Name = "supplierbox"
        Me.supplierbox.Size = New System.Drawing.Size(48, 22)
        Me.supplierbox.TabIndex = 37
        Me.supplierbox.Tag = "Enter the Supplier act number or use the list button to find the number."
        Me.supplierbox.Text = " "
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(171, 231)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label14.Size = New System.Drawing.Size(104, 23)
        Me.Label14.TabIndex = 25
        Me.Label14.Tag = ""
        Me.Label14.Text = " Bin Location"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(199, 263)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label13.Size = New System.Drawing.Size(98, 24)
        Me.Label13.TabIndex = 23
        Me.Label13.Tag = ""
        Me.Label13.Text = " Normally Held"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Normbox
        '
        Me.Normbox.BackColor = System.Drawing.Color.White
        Me.Normbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Normbox.Location = New System.Drawing.Point(297, 263)
        Me.Normbox.MaxLength = 6
        Me.Normbox.Name = "Normbox"
        Me.Normbox.Size = New System.Drawing.Size(57, 22)
        Me.Normbox.TabIndex = 20
        Me.Normbox.Tag = "Enter the Normally held amount. "
        '
        'Stockbox
        '
        Me.Stockbox.BackColor = System.Drawing.Color.White
        Me.Stockbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stockbox.Location = New System.Drawing.Point(128, 263)
        Me.Stockbox.MaxLength = 8
        Me.Stockbox.Name = "Stockbox"
        Me.Stockbox.Size = New System.Drawing.Size(69, 22)
        Me.Stockbox.TabIndex = 19
        Me.Stockbox.Tag = "Enter the Stock on hand amount."
        '
        'mainpanel
        '
        Me.mainpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.mainpanel.Controls.Add(Me.bOrdBox)
        Me.mainpanel.Controls.Add(Me.Label44)
        Me.mainpanel.Controls.Add(Me.addQutBox)
        Me.mainpanel.Controls.Add(Me.minStkCk)
        Me.mainpanel.Controls.Add(Me.linknameLabel)
        Me.mainpanel.Controls.Add(Me.Label35)
        Me.mainpanel.Controls.Add(Me.buyBox)
        Me.mainpanel.Controls.Add(Me.TaxBBox)
        Me.mainpanel.Controls.Add(Me.Label17)
        Me.mainpanel.Controls.Add(Me.Label33)
        Me.mainpanel.Controls.Add(Me.BulkPerBox)
        Me.mainpanel.Controls.Add(Me.Label34)
        Me.mainpanel.Controls.Add(Me.bulkBox)
        Me.mainpanel.Controls.Add(Me.repLabel)
        Me.mainpanel.Controls.Add(Me.BuildCk)
        Me.mainpanel.Controls.Add(Me.MustHaveCk)
        Me.mainpanel.Controls.Add(Me.OkNextBut)
        Me.mainpanel.Controls.Add(Me.OkCOPYBut)
        Me.mainpanel.Controls.Add(Me.PictBut)
        Me.mainpanel.Controls.Add(Me.LinkrecnumBox)
        Me.mainpanel.Controls.Add(Me.catLabel)
        Me.mainpanel.Controls.Add(Me.supLabel)
        Me.mainpanel.Controls.Add(Me.Label32)
        Me.mainpanel.Controls.Add(Me.LinkQtyBox)
        Me.mainpanel.Controls.Add(Me.Label29)
        Me.mainpanel.Controls.Add(Me.LinkPartnumBox)
        Me.mainpanel.Controls.Add(Me.Label20)
        Me.mainpanel.Controls.Add(Me.listsuppBut)
        Me.mainpanel.Controls.Add(Me.Pictureview)
        Me.mainpanel.Controls.Add(Me.Label4)
        Me.mainpanel.Controls.Add(Me.addvaluebox)
        Me.mainpanel.Controls.Add(Me.OnHireCk)
        Me.mainpanel.Controls.Add(Me.HireCk)
        Me.mainpanel.Controls.Add(Me.TempTagCk)
        Me.mainpanel.Controls.Add(Me.DontPrnRetailCk)
        Me.mainpanel.Controls.Add(Me.BinBox)
        Me.mainpanel.Controls.Add(Me.PackBox)
        Me.mainpanel.Controls.Add(Me.AskCostCk)
        Me.mainpanel.Controls.Add(Me.AskDisCk)
        Me.mainpanel.Controls.Add(Me.AskPriceCk)
        Me.mainpanel.Controls.Add(Me.AskQutCk)
        Me.mainpanel.Controls.Add(Me.RollbackCk)
        Me.mainpanel.Controls.Add(Me.dateBox)
        Me.mainpanel.Controls.Add(Me.Label24)
        Me.mainpanel.Controls.Add(Me.Label30)
        Me.mainpanel.Controls.Add(Me.TaxRBox)
        Me.mainpanel.Controls.Add(Me.TaxTBox)
        Me.mainpanel.Controls.Add(Me.Taxwbox)
        Me.mainpanel.Controls.Add(Me.Label6)
        Me.mainpanel.Controls.Add(Me.Label16)
        Me.mainpanel.Controls.Add(Me.Label21)
        Me.mainpanel.Controls.Add(Me.Label2)
        Me.mainpanel.Controls.Add(Me.RetailPerBox)
        Me.mainpanel.Controls.Add(Me.Label3)
        Me.mainpanel.Controls.Add(Me.TradePerBox)
        Me.mainpanel.Controls.Add(Me.Label5)
        Me.mainpanel.Controls.Add(Me.WSalePerBox)
        Me.mainpanel.Controls.Add(Me.GSTCk)
        Me.mainpanel.Controls.Add(Me.listCatBut)
        Me.mainpanel.Controls.Add(Me.NoteBox)
        Me.mainpanel.Controls.Add(Me.BuildBut)
        Me.mainpanel.Controls.Add(Me.pointsBox)
        Me.mainpanel.Controls.Add(Me.PictureBox)
        Me.mainpanel.Controls.Add(Me.exitbut)
        Me.mainpanel.Controls.Add(Me.Label28)
        Me.mainpanel.Controls.Add(Me.Label27)
        Me.mainpanel.Controls.Add(Me.OnOrderBox)
        Me.mainpanel.Controls.Add(Me.Label26)
        Me.mainpanel.Controls.Add(Me.ReOrderBox)
        Me.mainpanel.Controls.Add(Me.RBackNum)
        Me.mainpanel.Controls.Add(Me.Label23)
        Me.mainpanel.Controls.Add(Me.Retailbox)
        Me.mainpanel.Controls.Add(Me.Label25)
        Me.mainpanel.Controls.Add(Me.Tradebox)
        Me.mainpanel.Controls.Add(Me.Label11)
        Me.mainpanel.Controls.Add(Me.GroupBox)
        Me.mainpanel.Controls.Add(Me.okbut)
        Me.mainpanel.Controls.Add(Me.Docbut)
        Me.mainpanel.Controls.Add(Me.Label22)
        Me.mainpanel.Controls.Add(Me.noteLabel)
        Me.mainpanel.Controls.Add(Me.Label19)
        Me.mainpanel.Controls.Add(Me.Catbox)
        Me.mainpanel.Controls.Add(Me.Label18)
        Me.mainpanel.Controls.Add(Me.Label15)
        Me.mainpanel.Controls.Add(Me.supplierbox)
        Me.mainpanel.Controls.Add(Me.Label14)
        Me.mainpanel.Controls.Add(Me.Label13)
        Me.mainpanel.Controls.Add(Me.Normbox)
        Me.mainpanel.Controls.Add(Me.Stockbox)
        Me.mainpanel.Controls.Add(Me.desLabel)
        Me.mainpanel.Controls.Add(Me.Desbox)
        Me.mainpanel.Controls.Add(Me.Label10)
        Me.mainpanel.Controls.Add(Me.Taxbox)
        Me.mainpanel.Controls.Add(Me.Label9)
        Me.mainpanel.Controls.Add(Me.WSalebox)
        Me.mainpanel.Controls.Add(Me.Label8)
        Me.mainpanel.Controls.Add(Me.Pricebox)
        Me.mainpanel.Controls.Add(Me.Label7)
        Me.mainpanel.Controls.Add(Me.Catologbox)
        Me.mainpanel.Controls.Add(Me.Printbut)
        Me.mainpanel.Controls.Add(Me.Label1)
        Me.mainpanel.Controls.Add(Me.PartBox)
        Me.mainpanel.Controls.Add(Me.Label31)
        Me.mainpanel.Controls.Add(Me.Label36)
        Me.mainpanel.Controls.Add(Me.Label12)
        Me.mainpanel.Controls.Add(Me.instocklabel)
        Me.mainpanel.Controls.Add(Me.Label37)
        Me.mainpanel.Controls.Add(Me.Label43)
        Me.mainpanel.Dock = System.Windows.Forms.DockStyle.Left
        Me.mainpanel.Location = New System.Drawing.Point(0, 42)
        Me.mainpanel.Name = "mainpanel"
        Me.mainpanel.Size = New System.Drawing.Size(729, 566)
        Me.mainpanel.TabIndex = 0
        '
        'bOrdBox
        '
        Me.bOrdBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.bOrdBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOrdBox.Location = New System.Drawing.Point(287, 287)
        Me.bOrdBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.bOrdBox.MaxLength = 5
        Me.bOrdBox.Name = "bOrdBox"
        Me.bOrdBox.Size = New System.Drawing.Size(67, 22)
        Me.bOrdBox.TabIndex = 24
        Me.bOrdBox.TabStop = False
        Me.bOrdBox.Tag = "Enter the number of Parts on back Order (Should not be change unless wrong)"
        Me.bOrdBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(188, 287)
        Me.Label44.Margin = New System.Windows.Forms.Padding(3)
        Me.Label44.Name = "Label44"
        Me.Label44.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label44.Size = New System.Drawing.Size(110, 24)
        Me.Label44.TabIndex = 157
        Me.Label44.Tag = ""
        Me.Label44.Text = "On BackOrder"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'addQutBox
        '
        Me.addQutBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.addQutBox.Enabled = False
        Me.addQutBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addQutBox.Location = New System.Drawing.Point(128, 311)
        Me.addQutBox.MaxLength = 13
        Me.addQutBox.Name = "addQutBox"
        Me.addQutBox.Size = New System.Drawing.Size(57, 22)
        Me.addQutBox.TabIndex = 0
        Me.addQutBox.Tag = "Enter the quantity of stock to increase the current stock by."
        '
        'minStkCk
        '
        Me.minStkCk.AutoSize = True
        Me.minStkCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.minStkCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minStkCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.minStkCk.Location = New System.Drawing.Point(204, 315)
        Me.minStkCk.Name = "minStkCk"
        Me.minStkCk.Size = New System.Drawing.Size(169, 20)
        Me.minStkCk.TabIndex = 26
        Me.minStkCk.Tag = "Tick to stop this part from going into negative quantities. "
        Me.minStkCk.Text = "Set Min stock &value to 0 "
        Me.minStkCk.UseVisualStyleBackColor = False
        '
        'linknameLabel
        '
        Me.linknameLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.linknameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.linknameLabel.Location = New System.Drawing.Point(507, 50)
        Me.linknameLabel.Name = "linknameLabel"
        Me.linknameLabel.Size = New System.Drawing.Size(132, 26)
        Me.linknameLabel.TabIndex = 151
        Me.linknameLabel.Text = "Name of part"
        Me.linknameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(10, 111)
        Me.Label35.Margin = New System.Windows.Forms.Padding(3)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label35.Size = New System.Drawing.Size(116, 24)
        Me.Label35.TabIndex = 148
        Me.Label35.Tag = ""
        Me.Label35.Text = "Buy Price $"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'buyBox
        '
        Me.buyBox.BackColor = System.Drawing.Color.White
        Me.buyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buyBox.Location = New System.Drawing.Point(128, 111)
        Me.buyBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.buyBox.MaxLength = 10
        Me.buyBox.Name = "buyBox"
        Me.buyBox.Size = New System.Drawing.Size(136, 22)
        Me.buyBox.TabIndex = 5
        Me.buyBox.Tag = "Enter the Buy price less the tax you paid.   Do not type dollar signs or commers."
        Me.buyBox.Text = "0.00"
        Me.buyBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxBBox
        '
        Me.TaxBBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TaxBBox.Cursor = System.Windows.Forms.Cursors.No
        Me.TaxBBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxBBox.Location = New System.Drawing.Point(544, 158)
        Me.TaxBBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.TaxBBox.MaxLength = 10
        Me.TaxBBox.Name = "TaxBBox"
        Me.TaxBBox.ReadOnly = True
        Me.TaxBBox.Size = New System.Drawing.Size(99, 22)
        Me.TaxBBox.TabIndex = 146
        Me.TaxBBox.TabStop = False
        Me.TaxBBox.Tag = " "
        Me.TaxBBox.Text = "0.00"
        Me.TaxBBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(486, 157)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label17.Size = New System.Drawing.Size(56, 25)
        Me.Label17.TabIndex = 145
        Me.Label17.Tag = ""
        Me.Label17.Text = "Tax $"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(267, 159)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3)
        Me.Label33.Name = "Label33"
        Me.Label33.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label33.Size = New System.Drawing.Size(78, 25)
        Me.Label33.TabIndex = 144
        Me.Label33.Tag = ""
        Me.Label33.Text = "Markup %"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BulkPerBox
        '
        Me.BulkPerBox.BackColor = System.Drawing.Color.White
        Me.BulkPerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BulkPerBox.Location = New System.Drawing.Point(347, 159)
        Me.BulkPerBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.BulkPerBox.MaxLength = 20
        Me.BulkPerBox.Name = "BulkPerBox"
        Me.BulkPerBox.Size = New System.Drawing.Size(136, 22)
        Me.BulkPerBox.TabIndex = 12
        Me.BulkPerBox.Tag = "Enter the Bulk markup as a percent.  No need to put a % sign on the end. "
        Me.BulkPerBox.Text = "0.00"
        Me.BulkPerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(10, 159)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3)
        Me.Label34.Name = "Label34"
        Me.Label34.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label34.Size = New System.Drawing.Size(116, 25)
        Me.Label34.TabIndex = 143
        Me.Label34.Tag = ""
        Me.Label34.Text = "Bulk Price$"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'bulkBox
        '
        Me.bulkBox.AcceptsReturn = True
        Me.bulkBox.BackColor = System.Drawing.Color.White
        Me.bulkBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bulkBox.Location = New System.Drawing.Point(128, 159)
        Me.bulkBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.bulkBox.MaxLength = 10
        Me.bulkBox.Name = "bulkBox"
        Me.bulkBox.Size = New System.Drawing.Size(136, 22)
        Me.bulkBox.TabIndex = 11
        Me.bulkBox.Tag = "Enter the Bulk price for the part NOTE if tax rate has not been entered then put " & _
            "in the ex-bulk price"
        Me.bulkBox.Text = "0.00"
        Me.bulkBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'repLabel
        '
        Me.repLabel.BackColor = System.Drawing.Color.Red
        Me.repLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.repLabel.ForeColor = System.Drawing.Color.White
        Me.repLabel.Location = New System.Drawing.Point(11, 9)
        Me.repLabel.Name = "repLabel"
        Me.repLabel.Size = New System.Drawing.Size(115, 22)
        Me.repLabel.TabIndex = 140
        Me.repLabel.Text = "Repeated No."
        Me.repLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BuildCk
        '
        Me.BuildCk.AutoSize = True
        Me.BuildCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.BuildCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BuildCk.Location = New System.Drawing.Point(19, 419)
        Me.BuildCk.Name = "BuildCk"
        Me.BuildCk.Size = New System.Drawing.Size(104, 20)
        Me.BuildCk.TabIndex = 34
        Me.BuildCk.Tag = "Tick to tag this part as having a build list attached."
        Me.BuildCk.Text = "Has &Build list"
        Me.BuildCk.UseVisualStyleBackColor = False
        '
        'MustHaveCk
        '
        Me.MustHaveCk.AutoSize = True
        Me.MustHaveCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MustHaveCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MustHaveCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MustHaveCk.Location = New System.Drawing.Point(262, 347)
        Me.MustHaveCk.Name = "MustHaveCk"
        Me.MustHaveCk.Size = New System.Drawing.Size(126, 20)
        Me.MustHaveCk.TabIndex = 28
        Me.MustHaveCk.Tag = "Tick to STOP this part from being sold if it's Quantity is less then 1 when this " & _
            "part is scanned."
        Me.MustHaveCk.Text = "&Must have stock "
        Me.MustHaveCk.UseVisualStyleBackColor = False
        '
        'OkNextBut
        '
        Me.OkNextBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OkNextBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OkNextBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.OkNextBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.OkNextBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkNextBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkNextBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OkNextBut.Image = CType(resources.GetObject("OkNextBut.Image"), System.Drawing.Image)
        Me.OkNextBut.Location = New System.Drawing.Point(658, 438)
        Me.OkNextBut.Name = "OkNextBut"
        Me.OkNextBut.Size = New System.Drawing.Size(83, 55)
        Me.OkNextBut.TabIndex = 41
        Me.OkNextBut.Tag = "Click to save changes and reset fields to add a new part."
        Me.OkNextBut.Text = "Ok && &New"
        Me.OkNextBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OkNextBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OkNextBut.UseVisualStyleBackColor = False
        '
        'OkCOPYBut
        '
        Me.OkCOPYBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OkCOPYBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.OkCOPYBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.OkCOPYBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.OkCOPYBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OkCOPYBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkCOPYBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OkCOPYBut.Image = CType(resources.GetObject("OkCOPYBut.Image"), System.Drawing.Image)
        Me.OkCOPYBut.Location = New System.Drawing.Point(658, 375)
        Me.OkCOPYBut.Name = "OkCOPYBut"
        Me.OkCOPYBut.Size = New System.Drawing.Size(83, 55)
        Me.OkCOPYBut.TabIndex = 42
        Me.OkCOPYBut.Tag = "Click to save changes and copy fields to a new part. "
        Me.OkCOPYBut.Text = "Ok && &Copy"
        Me.OkCOPYBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.OkCOPYBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.OkCOPYBut.UseVisualStyleBackColor = False
        '
        'PictBut
        '
        Me.PictBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.PictBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.PictBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.PictBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictBut.Image = CType(resources.GetObject("PictBut.Image"), System.Drawing.Image)
        Me.PictBut.Location = New System.Drawing.Point(658, 72)
        Me.PictBut.Name = "PictBut"
        Me.PictBut.Size = New System.Drawing.Size(83, 55)
        Me.PictBut.TabIndex = 46
        Me.PictBut.Tag = "Click to add a picture of this part."
        Me.PictBut.Text = "&Find Picture"
        Me.PictBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PictBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PictBut.UseVisualStyleBackColor = False
        '
        'LinkrecnumBox
        '
        Me.LinkrecnumBox.BackColor = System.Drawing.Color.LemonChiffon
        Me.LinkrecnumBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkrecnumBox.Location = New System.Drawing.Point(604, 28)
        Me.LinkrecnumBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.LinkrecnumBox.MaxLength = 20
        Me.LinkrecnumBox.Name = "LinkrecnumBox"
        Me.LinkrecnumBox.ReadOnly = True
        Me.LinkrecnumBox.Size = New System.Drawing.Size(35, 22)
        Me.LinkrecnumBox.TabIndex = 133
        Me.LinkrecnumBox.Tag = "Enter the city and state "
        Me.LinkrecnumBox.Text = "invisible"
        Me.LinkrecnumBox.Visible = False
        '
        'catLabel
        '
        Me.catLabel.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.catLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catLabel.Location = New System.Drawing.Point(220, 478)
        Me.catLabel.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.catLabel.MaxLength = 10
        Me.catLabel.Name = "catLabel"
        Me.catLabel.ReadOnly = True
        Me.catLabel.Size = New System.Drawing.Size(170, 22)
        Me.catLabel.TabIndex = 132
        Me.catLabel.TabStop = False
        Me.catLabel.Tag = "Enter the city and state"
        '
        'supLabel
        '
        Me.supLabel.AcceptsReturn = True
        Me.supLabel.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.supLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.supLabel.Location = New System.Drawing.Point(220, 448)
        Me.supLabel.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.supLabel.MaxLength = 10
        Me.supLabel.Name = "supLabel"
        Me.supLabel.ReadOnly = True
        Me.supLabel.Size = New System.Drawing.Size(170, 22)
        Me.supLabel.TabIndex = 131
        Me.supLabel.TabStop = False
        Me.supLabel.Tag = "Enter the second address or PO Box "
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(327, 52)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3)
        Me.Label32.Name = "Label32"
        Me.Label32.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label32.Size = New System.Drawing.Size(115, 21)
        Me.Label32.TabIndex = 130
        Me.Label32.Tag = ""
        Me.Label32.Text = "Quantity per unit"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkQtyBox
        '
        Me.LinkQtyBox.BackColor = System.Drawing.Color.White
        Me.LinkQtyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkQtyBox.Location = New System.Drawing.Point(444, 52)
        Me.LinkQtyBox.MaxLength = 6
        Me.LinkQtyBox.Name = "LinkQtyBox"
        Me.LinkQtyBox.Size = New System.Drawing.Size(57, 22)
        Me.LinkQtyBox.TabIndex = 49
        Me.LinkQtyBox.Tag = "Enter the Quantity of parts per 1 scan eg. (carton of beer has 24 cans)"
        Me.LinkQtyBox.Text = "0"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(327, 28)
        Me.Label29.Margin = New System.Windows.Forms.Padding(6)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.Label29.Size = New System.Drawing.Size(100, 24)
        Me.Label29.TabIndex = 128
        Me.Label29.Tag = "Name or details of this transaction"
        Me.Label29.Text = "Barcode / Part "
        '
        'LinkPartnumBox
        '
        Me.LinkPartnumBox.BackColor = System.Drawing.Color.White
        Me.LinkPartnumBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkPartnumBox.Location = New System.Drawing.Point(429, 28)
        Me.LinkPartnumBox.MaxLength = 15
        Me.LinkPartnumBox.Name = "LinkPartnumBox"
        Me.LinkPartnumBox.Size = New System.Drawing.Size(173, 22)
        Me.LinkPartnumBox.TabIndex = 48
        Me.LinkPartnumBox.Tag = "Enter the Barcode or part number of the part you wish to link this barcode to."
        Me.LinkPartnumBox.Text = "000000000000000"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(327, 9)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label20.Size = New System.Drawing.Size(316, 68)
        Me.Label20.TabIndex = 126
        Me.Label20.Tag = ""
        Me.Label20.Text = "Link stock to another part to reduce stock Qty."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'listsuppBut
        '
        Me.listsuppBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listsuppBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.listsuppBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.listsuppBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.listsuppBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listsuppBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listsuppBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listsuppBut.Location = New System.Drawing.Point(178, 446)
        Me.listsuppBut.Name = "listsuppBut"
        Me.listsuppBut.Size = New System.Drawing.Size(40, 26)
        Me.listsuppBut.TabIndex = 50
        Me.listsuppBut.Tag = "click to find the Supplier act number."
        Me.listsuppBut.Text = "&List "
        Me.listsuppBut.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.listsuppBut.UseVisualStyleBackColor = False
        '
        'Pictureview
        '
        Me.Pictureview.BackColor = System.Drawing.Color.White
        Me.Pictureview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Pictureview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Pictureview.Location = New System.Drawing.Point(398, 317)
        Me.Pictureview.Name = "Pictureview"
        Me.Pictureview.Size = New System.Drawing.Size(245, 184)
        Me.Pictureview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pictureview.TabIndex = 123
        Me.Pictureview.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(356, 287)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label4.Size = New System.Drawing.Size(256, 23)
        Me.Label4.TabIndex = 122
        Me.Label4.Tag = "Yes will add the value of this item to stock reports .  Use No .  for labour  or " & _
            "services  or for part not held in stock  ect."
        Me.Label4.Text = "Y=Stock Item (Add to stock value)  N=Not  "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'addvaluebox
        '
        Me.addvaluebox.BackColor = System.Drawing.Color.White
        Me.addvaluebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addvaluebox.Location = New System.Drawing.Point(613, 287)
        Me.addvaluebox.MaxLength = 1
        Me.addvaluebox.Name = "addvaluebox"
        Me.addvaluebox.Size = New System.Drawing.Size(30, 22)
        Me.addvaluebox.TabIndex = 25
        Me.addvaluebox.Tag = "Yes will add the value of this item to stock reports .  Use No .  for labour  or " & _
            "services  or for part not held in stock  ect."
        Me.addvaluebox.Text = "Y"
        Me.addvaluebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'OnHireCk
        '
        Me.OnHireCk.AutoSize = True
        Me.OnHireCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.OnHireCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHireCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OnHireCk.Location = New System.Drawing.Point(297, 419)
        Me.OnHireCk.Name = "OnHireCk"
        Me.OnHireCk.Size = New System.Drawing.Size(90, 20)
        Me.OnHireCk.TabIndex = 36
        Me.OnHireCk.Tag = "Tick to say this part is out on hire."
        Me.OnHireCk.Text = "O&ut on hire"
        Me.OnHireCk.UseVisualStyleBackColor = False
        '
        'HireCk
        '
        Me.HireCk.AutoSize = True
        Me.HireCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.HireCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HireCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.HireCk.Location = New System.Drawing.Point(297, 398)
        Me.HireCk.Name = "HireCk"
        Me.HireCk.Size = New System.Drawing.Size(80, 20)
        Me.HireCk.TabIndex = 33
        Me.HireCk.Tag = "Tick to Tag this part as a hire item."
        Me.HireCk.Text = "&Hire item"
        Me.HireCk.UseVisualStyleBackColor = False
        '
        'TempTagCk
        '
        Me.TempTagCk.AutoSize = True
        Me.TempTagCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.TempTagCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TempTagCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TempTagCk.Location = New System.Drawing.Point(129, 419)
        Me.TempTagCk.Name = "TempTagCk"
        Me.TempTagCk.Size = New System.Drawing.Size(140, 20)
        Me.TempTagCk.TabIndex = 35
        Me.TempTagCk.Tag = "Tick to tag this part as an temporary held part "
        Me.TempTagCk.Text = "Tag as &Temporary"
        Me.TempTagCk.UseVisualStyleBackColor = False
        '
        'DontPrnRetailCk
        '
        Me.DontPrnRetailCk.AutoSize = True
        Me.DontPrnRetailCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.DontPrnRetailCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DontPrnRetailCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DontPrnRetailCk.Location = New System.Drawing.Point(129, 398)
        Me.DontPrnRetailCk.Name = "DontPrnRetailCk"
        Me.DontPrnRetailCk.Size = New System.Drawing.Size(171, 20)
        Me.DontPrnRetailCk.TabIndex = 32
        Me.DontPrnRetailCk.Tag = "Tick to STOP this part from being printed on any retail price lists."
        Me.DontPrnRetailCk.Text = "Don't print on &Retail lists."
        Me.DontPrnRetailCk.UseVisualStyleBackColor = False
        '
        'BinBox
        '
        Me.BinBox.BackColor = System.Drawing.Color.White
        Me.BinBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinBox.Location = New System.Drawing.Point(267, 231)
        Me.BinBox.MaxLength = 6
        Me.BinBox.Name = "BinBox"
        Me.BinBox.Size = New System.Drawing.Size(57, 22)
        Me.BinBox.TabIndex = 18
        Me.BinBox.Tag = "Enter the bin location of this part so it can be found in the store."
        '
        'PackBox
        '
        Me.PackBox.BackColor = System.Drawing.Color.White
        Me.PackBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PackBox.Location = New System.Drawing.Point(586, 263)
        Me.PackBox.MaxLength = 6
        Me.PackBox.Name = "PackBox"
        Me.PackBox.Size = New System.Drawing.Size(57, 22)
        Me.PackBox.TabIndex = 22
        Me.PackBox.Tag = "Enter the unit in a pack amount. "
        '
        'AskCostCk
        '
        Me.AskCostCk.AutoSize = True
        Me.AskCostCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskCostCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskCostCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AskCostCk.Location = New System.Drawing.Point(262, 367)
        Me.AskCostCk.Name = "AskCostCk"
        Me.AskCostCk.Size = New System.Drawing.Size(115, 20)
        Me.AskCostCk.TabIndex = 31
        Me.AskCostCk.Tag = "Tick to ask for a price to work out the Quantity when this part is scanned."
        Me.AskCostCk.Text = "&Ask for Cost of."
        Me.AskCostCk.UseVisualStyleBackColor = False
        '
        'AskDisCk
        '
        Me.AskDisCk.AutoSize = True
        Me.AskDisCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskDisCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskDisCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AskDisCk.Location = New System.Drawing.Point(129, 368)
        Me.AskDisCk.Name = "AskDisCk"
        Me.AskDisCk.Size = New System.Drawing.Size(126, 20)
        Me.AskDisCk.TabIndex = 30
        Me.AskDisCk.Tag = "Tick to ask for a Discount percentage when this part is scanned."
        Me.AskDisCk.Text = "Ask for &Discount."
        Me.AskDisCk.UseVisualStyleBackColor = False
        '
        'AskPriceCk
        '
        Me.AskPriceCk.AutoSize = True
        Me.AskPriceCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskPriceCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskPriceCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AskPriceCk.Location = New System.Drawing.Point(19, 368)
        Me.AskPriceCk.Name = "AskPriceCk"
        Me.AskPriceCk.Size = New System.Drawing.Size(105, 20)
        Me.AskPriceCk.TabIndex = 29
        Me.AskPriceCk.Tag = "Tick to ask for the Price when this part is scanned."
        Me.AskPriceCk.Text = "As&k for Price."
        Me.AskPriceCk.UseVisualStyleBackColor = False
        '
        'AskQutCk
        '
        Me.AskQutCk.AutoSize = True
        Me.AskQutCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskQutCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AskQutCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AskQutCk.Location = New System.Drawing.Point(129, 347)
        Me.AskQutCk.Name = "AskQutCk"
        Me.AskQutCk.Size = New System.Drawing.Size(122, 20)
        Me.AskQutCk.TabIndex = 27
        Me.AskQutCk.Tag = "Tick to ask for the Quantity when this part is scanned. "
        Me.AskQutCk.Text = "Ask for &Quantity."
        Me.AskQutCk.UseVisualStyleBackColor = True
        '
        'RollbackCk
        '
        Me.RollbackCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.RollbackCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RollbackCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RollbackCk.Location = New System.Drawing.Point(328, 230)
        Me.RollbackCk.Name = "RollbackCk"
        Me.RollbackCk.Padding = New System.Windows.Forms.Padding(14, 0, 0, 0)
        Me.RollbackCk.Size = New System.Drawing.Size(274, 24)
        Me.RollbackCk.TabIndex = 49
        Me.RollbackCk.Tag = "Tick to save prices before changing them so they can be rolled back."
        Me.RollbackCk.Text = "&Save All prices under rollback number - "
        Me.RollbackCk.UseVisualStyleBackColor = False
        '
        'dateBox
        '
        Me.dateBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.dateBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dateBox.Location = New System.Drawing.Point(576, 80)
        Me.dateBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.dateBox.MaxLength = 5
        Me.dateBox.Name = "dateBox"
        Me.dateBox.Size = New System.Drawing.Size(67, 22)
        Me.dateBox.TabIndex = 48
        Me.dateBox.Tag = "Enter the date MM-YY "
        Me.dateBox.Text = "00-00"
        Me.dateBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(512, 263)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(2, 3, 1, 3)
        Me.Label24.Size = New System.Drawing.Size(73, 24)
        Me.Label24.TabIndex = 107
        Me.Label24.Tag = ""
        Me.Label24.Text = "Per Pack"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(486, 80)
        Me.Label30.Margin = New System.Windows.Forms.Padding(3)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label30.Size = New System.Drawing.Size(88, 24)
        Me.Label30.TabIndex = 106
        Me.Label30.Tag = ""
        Me.Label30.Text = "Price Date"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaxRBox
        '
        Me.TaxRBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TaxRBox.Cursor = System.Windows.Forms.Cursors.No
        Me.TaxRBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxRBox.Location = New System.Drawing.Point(544, 206)
        Me.TaxRBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.TaxRBox.MaxLength = 10
        Me.TaxRBox.Name = "TaxRBox"
        Me.TaxRBox.ReadOnly = True
        Me.TaxRBox.Size = New System.Drawing.Size(99, 22)
        Me.TaxRBox.TabIndex = 101
        Me.TaxRBox.TabStop = False
        Me.TaxRBox.Tag = ""
        Me.TaxRBox.Text = "0.00"
        Me.TaxRBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TaxTBox
        '
        Me.TaxTBox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TaxTBox.Cursor = System.Windows.Forms.Cursors.No
        Me.TaxTBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxTBox.Location = New System.Drawing.Point(544, 182)
        Me.TaxTBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.TaxTBox.MaxLength = 10
        Me.TaxTBox.Name = "TaxTBox"
        Me.TaxTBox.ReadOnly = True
        Me.TaxTBox.Size = New System.Drawing.Size(99, 22)
        Me.TaxTBox.TabIndex = 100
        Me.TaxTBox.TabStop = False
        Me.TaxTBox.Tag = ""
        Me.TaxTBox.Text = "0.00"
        Me.TaxTBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Taxwbox
        '
        Me.Taxwbox.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Taxwbox.Cursor = System.Windows.Forms.Cursors.No
        Me.Taxwbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Taxwbox.Location = New System.Drawing.Point(544, 134)
        Me.Taxwbox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.Taxwbox.MaxLength = 10
        Me.Taxwbox.Name = "Taxwbox"
        Me.Taxwbox.ReadOnly = True
        Me.Taxwbox.Size = New System.Drawing.Size(99, 22)
        Me.Taxwbox.TabIndex = 99
        Me.Taxwbox.TabStop = False
        Me.Taxwbox.Tag = ""
        Me.Taxwbox.Text = "0.00"
        Me.Taxwbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(486, 206)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label6.Size = New System.Drawing.Size(56, 24)
        Me.Label6.TabIndex = 98
        Me.Label6.Tag = ""
        Me.Label6.Text = "Tax $"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(486, 182)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label16.Size = New System.Drawing.Size(56, 25)
        Me.Label16.TabIndex = 97
        Me.Label16.Tag = ""
        Me.Label16.Text = "Tax $"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(486, 133)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label21.Size = New System.Drawing.Size(56, 25)
        Me.Label21.TabIndex = 96
        Me.Label21.Tag = ""
        Me.Label21.Text = "Tax $"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(267, 207)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label2.Size = New System.Drawing.Size(78, 24)
        Me.Label2.TabIndex = 95
        Me.Label2.Tag = ""
        Me.Label2.Text = "Markup %"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RetailPerBox
        '
        Me.RetailPerBox.BackColor = System.Drawing.Color.White
        Me.RetailPerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailPerBox.Location = New System.Drawing.Point(347, 207)
        Me.RetailPerBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.RetailPerBox.MaxLength = 20
        Me.RetailPerBox.Name = "RetailPerBox"
        Me.RetailPerBox.Size = New System.Drawing.Size(136, 22)
        Me.RetailPerBox.TabIndex = 16
        Me.RetailPerBox.Tag = "Enter the Retail markup as a percent.  No need to put a % sign on the end."
        Me.RetailPerBox.Text = "0.00"
        Me.RetailPerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(267, 183)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label3.Size = New System.Drawing.Size(78, 25)
        Me.Label3.TabIndex = 94
        Me.Label3.Tag = ""
        Me.Label3.Text = "Markup %"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TradePerBox
        '
        Me.TradePerBox.BackColor = System.Drawing.Color.White
        Me.TradePerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradePerBox.Location = New System.Drawing.Point(347, 183)
        Me.TradePerBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.TradePerBox.MaxLength = 20
        Me.TradePerBox.Name = "TradePerBox"
        Me.TradePerBox.Size = New System.Drawing.Size(136, 22)
        Me.TradePerBox.TabIndex = 14
        Me.TradePerBox.Tag = "Enter the Trade markup as a percent.  No need to put a % sign on the end."
        Me.TradePerBox.Text = "0.00"
        Me.TradePerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(267, 135)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label5.Size = New System.Drawing.Size(78, 25)
        Me.Label5.TabIndex = 93
        Me.Label5.Tag = ""
        Me.Label5.Text = "Markup %"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'WSalePerBox
        '
        Me.WSalePerBox.BackColor = System.Drawing.Color.White
        Me.WSalePerBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WSalePerBox.Location = New System.Drawing.Point(347, 135)
        Me.WSalePerBox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.WSalePerBox.MaxLength = 20
        Me.WSalePerBox.Name = "WSalePerBox"
        Me.WSalePerBox.Size = New System.Drawing.Size(136, 22)
        Me.WSalePerBox.TabIndex = 10
        Me.WSalePerBox.Tag = "Enter the Wholesale markup as a percent.  No need to put a % sign on the end."
        Me.WSalePerBox.Text = "0.00"
        Me.WSalePerBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GSTCk
        '
        Me.GSTCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GSTCk.Checked = True
        Me.GSTCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GSTCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSTCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GSTCk.Location = New System.Drawing.Point(582, 111)
        Me.GSTCk.Name = "GSTCk"
        Me.GSTCk.Padding = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.GSTCk.Size = New System.Drawing.Size(60, 22)
        Me.GSTCk.TabIndex = 8
        Me.GSTCk.Tag = "Tick to select G.S.Tax( tax on sell )  or  untick for Sales Tax ( tax on buy )"
        Me.GSTCk.Text = "&G.S.T"
        Me.GSTCk.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.GSTCk.UseVisualStyleBackColor = False
        '
        'listCatBut
        '
        Me.listCatBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.listCatBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.listCatBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.listCatBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.listCatBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listCatBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listCatBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listCatBut.Location = New System.Drawing.Point(178, 476)
        Me.listCatBut.Name = "listCatBut"
        Me.listCatBut.Size = New System.Drawing.Size(40, 26)
        Me.listCatBut.TabIndex = 51
        Me.listCatBut.Tag = "click to find the Category number."
        Me.listCatBut.Text = "L&ist"
        Me.listCatBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.listCatBut.UseVisualStyleBackColor = False
        '
        'NoteBox
        '
        Me.NoteBox.BackColor = System.Drawing.Color.White
        Me.NoteBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteBox.HideSelection = False
        Me.NoteBox.Location = New System.Drawing.Point(128, 536)
        Me.NoteBox.MaxLength = 50
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Size = New System.Drawing.Size(518, 21)
        Me.NoteBox.TabIndex = 40
        Me.NoteBox.Tag = "Enter any notes for this part  in 50 letters or less."
        Me.NoteBox.Text = " "
        Me.NoteBox.WordWrap = False
        '
        'BuildBut
        '
        Me.BuildBut.BackColor = System.Drawing.Color.Transparent
        Me.BuildBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BuildBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BuildBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.BuildBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BuildBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BuildBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BuildBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BuildBut.Image = CType(resources.GetObject("BuildBut.Image"), System.Drawing.Image)
        Me.BuildBut.Location = New System.Drawing.Point(658, 249)
        Me.BuildBut.Name = "BuildBut"
        Me.BuildBut.Size = New System.Drawing.Size(83, 55)
        Me.BuildBut.TabIndex = 44
        Me.BuildBut.Tag = "Click to see the build list for this part."
        Me.BuildBut.Text = "&Build"
        Me.BuildBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BuildBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.BuildBut.UseVisualStyleBackColor = False
        '
        'pointsBox
        '
        Me.pointsBox.BackColor = System.Drawing.Color.White
        Me.pointsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pointsBox.Location = New System.Drawing.Point(128, 231)
        Me.pointsBox.MaxLength = 1
        Me.pointsBox.Name = "pointsBox"
        Me.pointsBox.Size = New System.Drawing.Size(38, 22)
        Me.pointsBox.TabIndex = 17
        Me.pointsBox.Tag = "Enter Point per dollor on this part when sold eg. 1 or 2 or 3 "
        Me.pointsBox.Text = " 0"
        '
        'PictureBox
        '
        Me.PictureBox.BackColor = System.Drawing.Color.White
        Me.PictureBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureBox.Location = New System.Drawing.Point(128, 507)
        Me.PictureBox.MaxLength = 35
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(518, 22)
        Me.PictureBox.TabIndex = 39
        Me.PictureBox.Tag = "Path to the picture and the file name.  NOTE the best way to input a picture is t" & _
            "o use the Find Picture button."
        Me.PictureBox.Text = " "
        '
        'exitbut
        '
        Me.exitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.exitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.exitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.exitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitbut.Image = CType(resources.GetObject("exitbut.Image"), System.Drawing.Image)
        Me.exitbut.Location = New System.Drawing.Point(658, 9)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(83, 55)
        Me.exitbut.TabIndex = 47
        Me.exitbut.Tag = "Click to exit without saving changes"
        Me.exitbut.Text = "E&xit"
        Me.exitbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.exitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.exitbut.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(10, 397)
        Me.Label28.Margin = New System.Windows.Forms.Padding(3)
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label28.Size = New System.Drawing.Size(380, 43)
        Me.Label28.TabIndex = 72
        Me.Label28.Tag = ""
        Me.Label28.Text = "     Options"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(11, 287)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label27.Size = New System.Drawing.Size(115, 23)
        Me.Label27.TabIndex = 70
        Me.Label27.Tag = ""
        Me.Label27.Text = "On Order "
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OnOrderBox
        '
        Me.OnOrderBox.BackColor = System.Drawing.Color.White
        Me.OnOrderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnOrderBox.Location = New System.Drawing.Point(128, 287)
        Me.OnOrderBox.MaxLength = 48
        Me.OnOrderBox.Name = "OnOrderBox"
        Me.OnOrderBox.Size = New System.Drawing.Size(57, 22)
        Me.OnOrderBox.TabIndex = 23
        Me.OnOrderBox.Tag = "The Stock on order field is filled in by the order program so do not fill unless " & _
            "you wish to over write this field."
        Me.OnOrderBox.Text = " "
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(356, 263)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3)
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label26.Size = New System.Drawing.Size(96, 24)
        Me.Label26.TabIndex = 68
        Me.Label26.Tag = ""
        Me.Label26.Text = "Re-Order At"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ReOrderBox
        '
        Me.ReOrderBox.BackColor = System.Drawing.Color.White
        Me.ReOrderBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReOrderBox.Location = New System.Drawing.Point(453, 263)
        Me.ReOrderBox.MaxLength = 6
        Me.ReOrderBox.Name = "ReOrderBox"
        Me.ReOrderBox.Size = New System.Drawing.Size(57, 22)
        Me.ReOrderBox.TabIndex = 21
        Me.ReOrderBox.Tag = "Enter the amount of stock at which to re-order stock at. Your low stock mark."
        '
        'RBackNum
        '
        Me.RBackNum.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.RBackNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RBackNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RBackNum.Location = New System.Drawing.Point(604, 230)
        Me.RBackNum.MaxLength = 2
        Me.RBackNum.Name = "RBackNum"
        Me.RBackNum.Size = New System.Drawing.Size(39, 22)
        Me.RBackNum.TabIndex = 49
        Me.RBackNum.TabStop = False
        Me.RBackNum.Tag = "Enter a roll back number or let it default."
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(10, 207)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.Label23.Size = New System.Drawing.Size(116, 24)
        Me.Label23.TabIndex = 63
        Me.Label23.Tag = ""
        Me.Label23.Text = "Retail Price $"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Retailbox
        '
        Me.Retailbox.BackColor = System.Drawing.Color.White
        Me.Retailbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Retailbox.Location = New System.Drawing.Point(128, 207)
        Me.Retailbox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.Retailbox.MaxLength = 10
        Me.Retailbox.Name = "Retailbox"
        Me.Retailbox.Size = New System.Drawing.Size(136, 22)
        Me.Retailbox.TabIndex = 15
        Me.Retailbox.Tag = "Enter the Retail price for the part NOTE if tax rate has not been entered then pu" & _
            "t in the ex-retail price"
        Me.Retailbox.Text = "0.00"
        Me.Retailbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(10, 182)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.Label25.Size = New System.Drawing.Size(116, 26)
        Me.Label25.TabIndex = 62
        Me.Label25.Tag = ""
        Me.Label25.Text = "Trade Price $"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Tradebox
        '
        Me.Tradebox.BackColor = System.Drawing.Color.White
        Me.Tradebox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tradebox.Location = New System.Drawing.Point(128, 183)
        Me.Tradebox.Margin = New System.Windows.Forms.Padding(3, 3, 5, 3)
        Me.Tradebox.MaxLength = 10
        Me.Tradebox.Name = "Tradebox"
        Me.Tradebox.Size = New System.Drawing.Size(136, 22)
        Me.Tradebox.TabIndex = 13
        Me.Tradebox.Tag = "Enter the Trade price for the part NOTE if tax rate has not been entered then put" & _
            " in the ex-trade price"
        Me.Tradebox.Text = "0.00"
        Me.Tradebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(10, 57)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.Label11.Size = New System.Drawing.Size(116, 24)
        Me.Label11.TabIndex = 55
        Me.Label11.Tag = ""
        Me.Label11.Text = "Group Name"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox
        '
        Me.GroupBox.BackColor = System.Drawing.Color.White
        Me.GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox.Location = New System.Drawing.Point(128, 57)
        Me.GroupBox.MaxLength = 15
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(136, 22)
        Me.GroupBox.TabIndex = 3
        Me.GroupBox.Tag = "Enter a Group name to be able to search on and group part with."
        '
        'okbut
        '
        Me.okbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.okbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.okbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.okbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.okbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okbut.Image = CType(resources.GetObject("okbut.Image"), System.Drawing.Image)
        Me.okbut.Location = New System.Drawing.Point(658, 501)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(83, 55)
        Me.okbut.TabIndex = 40
        Me.okbut.Tag = "Click to save changes  and return."
        Me.okbut.Text = "&Ok Save"
        Me.okbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.okbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.okbut.UseVisualStyleBackColor = False
        '
        'Docbut
        '
        Me.Docbut.BackColor = System.Drawing.Color.Transparent
        Me.Docbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Docbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Docbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Docbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.Docbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Docbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Docbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Docbut.Image = CType(resources.GetObject("Docbut.Image"), System.Drawing.Image)
        Me.Docbut.Location = New System.Drawing.Point(658, 186)
        Me.Docbut.Name = "Docbut"
        Me.Docbut.Size = New System.Drawing.Size(83, 55)
        Me.Docbut.TabIndex = 45
        Me.Docbut.Tag = "Click to add and show documents and other pictures for this part."
        Me.Docbut.Text = "&Documents"
        Me.Docbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Docbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Docbut.UseVisualStyleBackColor = False
        '
        'Printbut
        '
        Me.Printbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Printbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.Printbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Printbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.Printbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Printbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Printbut.Image = CType(resources.GetObject("Printbut.Image"), System.Drawing.Image)
        Me.Printbut.Location = New System.Drawing.Point(658, 312)
        Me.Printbut.Name = "Printbut"
        Me.Printbut.Size = New System.Drawing.Size(83, 55)
        Me.Printbut.TabIndex = 43
        Me.Printbut.Tag = "Click to print this part's details"
        Me.Printbut.Text = "&Print"
        Me.Printbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Printbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Printbut.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(10, 345)
        Me.Label31.Margin = New System.Windows.Forms.Padding(3)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(4, 3, 0, 3)
        Me.Label31.Size = New System.Drawing.Size(380, 44)
        Me.Label31.TabIndex = 105
        Me.Label31.Tag = ""
        Me.Label31.Text = " Scan Options"
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(659, 136)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(82, 44)
        Me.Label36.TabIndex = 149
        Me.Label36.Text = "Buttons below save reccord automatically"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'instocklabel
        '
        Me.instocklabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.instocklabel.Enabled = False
        Me.instocklabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.instocklabel.ForeColor = System.Drawing.Color.Red
        Me.instocklabel.Location = New System.Drawing.Point(12, 311)
        Me.instocklabel.Margin = New System.Windows.Forms.Padding(3)
        Me.instocklabel.Name = "instocklabel"
        Me.instocklabel.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.instocklabel.Size = New System.Drawing.Size(119, 22)
        Me.instocklabel.TabIndex = 154
        Me.instocklabel.Tag = ""
        Me.instocklabel.Text = "Increase Stock By "
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(11, 310)
        Me.Label37.Margin = New System.Windows.Forms.Padding(3)
        Me.Label37.Name = "Label37"
        Me.Label37.Padding = New System.Windows.Forms.Padding(5, 3, 0, 3)
        Me.Label37.Size = New System.Drawing.Size(379, 26)
        Me.Label37.TabIndex = 152
        Me.Label37.Tag = ""
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(262, 9)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(381, 94)
        Me.Label43.TabIndex = 155
        '
        'PrintPanel
        '
        Me.PrintPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.PrintPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PrintPanel.Controls.Add(Me.Label42)
        Me.PrintPanel.Controls.Add(Me.Label41)
        Me.PrintPanel.Controls.Add(Me.Label40)
        Me.PrintPanel.Controls.Add(Me.Label39)
        Me.PrintPanel.Controls.Add(Me.exitPrnBut)
        Me.PrintPanel.Controls.Add(Me.printBut1)
        Me.PrintPanel.Controls.Add(Me.Label38)
        Me.PrintPanel.Controls.Add(Me.letterheadCk)
        Me.PrintPanel.Controls.Add(Me.wholesaleCk)
        Me.PrintPanel.Controls.Add(Me.RetailCk)
        Me.PrintPanel.Controls.Add(Me.TradeCk)
        Me.PrintPanel.Controls.Add(Me.bulkCk)
        Me.PrintPanel.Location = New System.Drawing.Point(735, 70)
        Me.PrintPanel.Name = "PrintPanel"
        Me.PrintPanel.Size = New System.Drawing.Size(328, 194)
        Me.PrintPanel.TabIndex = 155
        Me.PrintPanel.Visible = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label42.Location = New System.Drawing.Point(0, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(2, 188)
        Me.Label42.TabIndex = 65
        Me.Label42.Text = " "
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Green
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label41.Location = New System.Drawing.Point(0, 190)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(324, 2)
        Me.Label41.TabIndex = 64
        Me.Label41.Text = " "
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(324, 2)
        Me.Label40.TabIndex = 63
        Me.Label40.Text = " "
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Green
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label39.Location = New System.Drawing.Point(324, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(2, 192)
        Me.Label39.TabIndex = 62
        Me.Label39.Text = " "
        '
        'exitPrnBut
        '
        Me.exitPrnBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.exitPrnBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.exitPrnBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.exitPrnBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.exitPrnBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitPrnBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitPrnBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitPrnBut.Image = CType(resources.GetObject("exitPrnBut.Image"), System.Drawing.Image)
        Me.exitPrnBut.Location = New System.Drawing.Point(59, 119)
        Me.exitPrnBut.Name = "exitPrnBut"
        Me.exitPrnBut.Size = New System.Drawing.Size(83, 55)
        Me.exitPrnBut.TabIndex = 61
        Me.exitPrnBut.Tag = "Click to exit without Printing."
        Me.exitPrnBut.Text = "E&xit"
        Me.exitPrnBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.exitPrnBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.exitPrnBut.UseVisualStyleBackColor = False
        '
        'printBut1
        '
        Me.printBut1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.printBut1.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.printBut1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.printBut1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.printBut1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.printBut1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printBut1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.printBut1.Image = CType(resources.GetObject("printBut1.Image"), System.Drawing.Image)
        Me.printBut1.Location = New System.Drawing.Point(191, 119)
        Me.printBut1.Name = "printBut1"
        Me.printBut1.Size = New System.Drawing.Size(83, 55)
        Me.printBut1.TabIndex = 60
        Me.printBut1.Tag = "Click to print Part details."
        Me.printBut1.Text = "&Print"
        Me.printBut1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.printBut1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.printBut1.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(31, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(269, 24)
        Me.Label38.TabIndex = 59
        Me.Label38.Text = "Print Part Setting"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'letterheadCk
        '
        Me.letterheadCk.AutoSize = True
        Me.letterheadCk.Checked = True
        Me.letterheadCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.letterheadCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.letterheadCk.Location = New System.Drawing.Point(27, 51)
        Me.letterheadCk.Name = "letterheadCk"
        Me.letterheadCk.Size = New System.Drawing.Size(160, 19)
        Me.letterheadCk.TabIndex = 58
        Me.letterheadCk.Tag = "Tick to put the full letter head on the print out or untick for  just a header o" & _
            "nly.  "
        Me.letterheadCk.Text = "Put &Letter head on page."
        Me.letterheadCk.UseVisualStyleBackColor = True
        '
        'wholesaleCk
        '
        Me.wholesaleCk.AutoSize = True
        Me.wholesaleCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wholesaleCk.Location = New System.Drawing.Point(27, 71)
        Me.wholesaleCk.Name = "wholesaleCk"
        Me.wholesaleCk.Size = New System.Drawing.Size(149, 19)
        Me.wholesaleCk.TabIndex = 57
        Me.wholesaleCk.Tag = "Tick to put the Wholesale price on the printout. "
        Me.wholesaleCk.Text = "Print &Wholesale Prices"
        Me.wholesaleCk.UseVisualStyleBackColor = True
        '
        'RetailCk
        '
        Me.RetailCk.AutoSize = True
        Me.RetailCk.Checked = True
        Me.RetailCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RetailCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RetailCk.Location = New System.Drawing.Point(178, 92)
        Me.RetailCk.Name = "RetailCk"
        Me.RetailCk.Size = New System.Drawing.Size(123, 19)
        Me.RetailCk.TabIndex = 56
        Me.RetailCk.Tag = "Tick to put the Retail Price on the printout. "
        Me.RetailCk.Text = "Print &Retail Prices"
        Me.RetailCk.UseVisualStyleBackColor = True
        '
        'TradeCk
        '
        Me.TradeCk.AutoSize = True
        Me.TradeCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TradeCk.Location = New System.Drawing.Point(178, 71)
        Me.TradeCk.Name = "TradeCk"
        Me.TradeCk.Size = New System.Drawing.Size(123, 19)
        Me.TradeCk.TabIndex = 55
        Me.TradeCk.Tag = "Tick to put the Trade price on the printout. "
        Me.TradeCk.Text = "Print &Trade Prices"
        Me.TradeCk.UseVisualStyleBackColor = True
        '
        'bulkCk
        '
        Me.bulkCk.AutoSize = True
        Me.bulkCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bulkCk.Location = New System.Drawing.Point(27, 92)
        Me.bulkCk.Name = "bulkCk"
        Me.bulkCk.Size = New System.Drawing.Size(115, 19)
        Me.bulkCk.TabIndex = 54
        Me.bulkCk.Tag = "Tick to put the Bulk price on the printout. "
        Me.bulkCk.Text = "Print &Bulk Prices"
        Me.bulkCk.UseVisualStyleBackColor = True
        '
        'savenote
        '
        Me.savenote.BackColor = System.Drawing.Color.DarkOrange
        Me.savenote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.savenote.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.savenote.ForeColor = System.Drawing.Color.White
        Me.savenote.Location = New System.Drawing.Point(735, 286)
        Me.savenote.Name = "savenote"
        Me.savenote.Size = New System.Drawing.Size(319, 135)
        Me.savenote.TabIndex = 150
        Me.savenote.Text = "Record Saved !" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Starting " & _
            "New Record"
        Me.savenote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.savenote.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1700
        '
        'topPanel
        '
        Me.topPanel.BackColor = System.Drawing.Color.Gray
        Me.topPanel.BackgroundImage = CType(resources.GetObject("topPanel.BackgroundImage"), System.Drawing.Image)
        Me.topPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.topPanel.Controls.Add(Me.topbutpanel)
        Me.topPanel.Controls.Add(Me.topLabel)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Location = New System.Drawing.Point(0, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(752, 42)
        Me.topPanel.TabIndex = 61
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.Silver
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(625, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(114, 28)
        Me.topbutpanel.TabIndex = 58
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = CType(resources.GetObject("helpBut.BackgroundImage"), System.Drawing.Image)
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpBut.ForeColor = System.Drawing.Color.White
        Me.helpBut.Location = New System.Drawing.Point(2, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 3
        Me.helpBut.TabStop = False
        Me.helpBut.Tag = "Click for help"
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = CType(resources.GetObject("tmaxbut.BackgroundImage"), System.Drawing.Image)
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmaxbut.ForeColor = System.Drawing.Color.White
        Me.tmaxbut.Location = New System.Drawing.Point(58, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.TabStop = False
        Me.tmaxbut.Tag = "Click to resize "
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = Global.pricebook.My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(86, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to exit without saving changes"
        Me.texitbut.Text = "      X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = CType(resources.GetObject("Tminbut.BackgroundImage"), System.Drawing.Image)
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(30, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 2
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Click to minimize "
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'topLabel
        '
        Me.topLabel.BackColor = System.Drawing.Color.Transparent
        Me.topLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.topLabel.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topLabel.ForeColor = System.Drawing.Color.Black
        Me.topLabel.Location = New System.Drawing.Point(0, 0)
        Me.topLabel.Name = "topLabel"
        Me.topLabel.Size = New System.Drawing.Size(640, 42)
        Me.topLabel.TabIndex = 6
        Me.topLabel.Text = "New Record"
        Me.topLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'botPanel
        '
        Me.botPanel.BackColor = System.Drawing.Color.Gray
        Me.botPanel.BackgroundImage = CType(resources.GetObject("botPanel.BackgroundImage"), System.Drawing.Image)
        Me.botPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botPanel.Controls.Add(Me.helpbox)
        Me.botPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botPanel.Location = New System.Drawing.Point(0, 608)
        Me.botPanel.Name = "botPanel"
        Me.botPanel.Size = New System.Drawing.Size(752, 32)
        Me.botPanel.TabIndex = 63
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.helpbox.Location = New System.Drawing.Point(14, 7)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(727, 18)
        Me.helpbox.TabIndex = 50
        Me.helpbox.Text = "Help Box"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'partInputForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(752, 640)
        Me.ControlBox = False
        Me.Controls.Add(Me.savenote)
        Me.Controls.Add(Me.PrintPanel)
        Me.Controls.Add(Me.mainpanel)
        Me.Controls.Add(Me.topPanel)
        Me.Controls.Add(Me.botPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(768, 674)
        Me.MinimumSize = New System.Drawing.Size(317, 205)
        Me.Name = "partInputForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "custInputForm"
        Me.TopMost = True
        Me.mainpanel.ResumeLayout(False)
        Me.mainpanel.PerformLayout()
        CType(Me.Pictureview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrintPanel.ResumeLayout(False)
        Me.PrintPanel.PerformLayout()
        Me.topPanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.botPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
