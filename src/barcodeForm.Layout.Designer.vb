Partial Class barcodeForm
    Inherits System.Windows.Forms.Form

'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.  
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(barcodeForm))
        Me.bcodeBox = New EaseSoftBarcode.EaseWinControl
        Me.ComboBox_Symbology = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LeftpageBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.pagealineBox = New System.Windows.Forms.TextBox
        Me.NumColumnsBox = New System.Windows.Forms.TextBox
        Me.BarWidthBox = New System.Windows.Forms.TextBox
        Me.VgapBox = New System.Windows.Forms.TextBox
        Me.amountBox = New System.Windows.Forms.TextBox
        Me.StartRowBox = New System.Windows.Forms.TextBox
        Me.newexitbut = New System.Windows.Forms.Button
        Me.AddToPrintBut = New System.Windows.Forms.Button
        Me.PrintBut = New System.Windows.Forms.Button
        Me.BusNameLabel = New System.Windows.Forms.Label
        Me.PriceLabel = New System.Windows.Forms.Label
        Me.DescripionLabel = New System.Windows.Forms.Label
        Me.PagePanel = New System.Windows.Forms.Panel
        Me.showboxCk = New System.Windows.Forms.CheckBox
        Me.WidthBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.stickerPanel = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PriceCk = New System.Windows.Forms.CheckBox
        Me.DescripCk = New System.Windows.Forms.CheckBox
        Me.bNameCk = New System.Windows.Forms.CheckBox
        Me.SaveBut = New System.Windows.Forms.Button
        Me.barHeightBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.BNameUpDown = New System.Windows.Forms.NumericUpDown
        Me.PriceUpDown = New System.Windows.Forms.NumericUpDown
        Me.DescriptionUpDown = New System.Windows.Forms.NumericUpDown
        Me.bNameCombo = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PriceCombo = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.DescriptionCombo = New System.Windows.Forms.ComboBox
        Me.barcodeUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.priceRightJustCk = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RightMarginBox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.leftMarginBox = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.addchecksumCk = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.topPanel = New System.Windows.Forms.Panel
        Me.pendingLabel = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.helpbox = New System.Windows.Forms.Label
        Me.loadlastsaveBut = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.addseqBut = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.SeqPriceBox = New System.Windows.Forms.TextBox
        Me.seqcountbox = New System.Windows.Forms.TextBox
        Me.seqPartNumBox = New System.Windows.Forms.TextBox
        Me.SeqDescripBox = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.clearBut = New System.Windows.Forms.Button
        Me.PagePanel.SuspendLayout()
        Me.stickerPanel.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BNameUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PriceUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barcodeUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.topPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'bcodeBox
        '
        Me.bcodeBox.BarHeight = 400
        Me.bcodeBox.BottomComment = ""
        Me.bcodeBox.BottomCommentBottomMargin = 0
        Me.bcodeBox.BottomCommentLeftMargin = 0
        Me.bcodeBox.DataMatrixModuleSize = CType(35, Byte)
        Me.bcodeBox.LeftMargin = 10
        Me.bcodeBox.Location = New System.Drawing.Point(909, 54)
        Me.bcodeBox.Name = "bcodeBox"
        Me.bcodeBox.NarrowBarWidth = 10
        Me.bcodeBox.PDFAspectRatio = 1
        Me.bcodeBox.PDFModuleHeight = 30
        Me.bcodeBox.PDFModuleWidth = 10
        Me.bcodeBox.ResolutionDPI = 600
        Me.bcodeBox.Size = New System.Drawing.Size(362, 99)
        Me.bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code128
        Me.bcodeBox.TabIndex = 0
        Me.bcodeBox.TextAlignment = EaseSoftBarcode.TextAlignment.TextAlignmentCenter
        Me.bcodeBox.TextMargin = 0
        Me.bcodeBox.TextToEncode = "123456789012"
        Me.bcodeBox.TopComment = ""
        Me.bcodeBox.TopCommentLeftMargin = 0
        Me.bcodeBox.TopCommentTopMargin = 0
        Me.bcodeBox.TopMargin = 10
        Me.bcodeBox.Visible = False
        '
        'ComboBox_Symbology
        '
        Me.ComboBox_Symbology.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Symbology.ItemHeight = 15
        Me.ComboBox_Symbology.Items.AddRange(New Object() {"CODE 128", "Code 39 FULL ASCII", "Code 39", "UPC-A", "EAN 13", "EAN 8", "UPC-E", "Code 93", "UCC/EAN 128", "INDUSTRIAL 2 OF 5", "INTERLEAVED 2 OF 5", "CODE  11" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9), "CODABAR"})
        Me.ComboBox_Symbology.Location = New System.Drawing.Point(24, 24)
        Me.ComboBox_Symbology.Name = "ComboBox_Symbology"
        Me.ComboBox_Symbology.Size = New System.Drawing.Size(132, 23)
        Me.ComboBox_Symbology.TabIndex = 0
        Me.ComboBox_Symbology.Tag = "Select the type of barcode to print. if not sure use code 128. "
        Me.ComboBox_Symbology.Text = "CODE 128"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(157, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 15)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Barcode type. [ CODE128 ]"
        '
        'LeftpageBox
        '
        Me.LeftpageBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LeftpageBox.Location = New System.Drawing.Point(21, 21)
        Me.LeftpageBox.MaxLength = 5
        Me.LeftpageBox.Name = "LeftpageBox"
        Me.LeftpageBox.Size = New System.Drawing.Size(36, 22)
        Me.LeftpageBox.TabIndex = 0
        Me.LeftpageBox.Tag = "Sets the Page Left margin for the 1st sticker on a rows."
        Me.LeftpageBox.Text = "0"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(66, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 20)
        Me.Label2.TabIndex = 15
        Me.Label2.Tag = "Page left margin in [mm] to first sticker edge"
        Me.Label2.Text = "Page left margin in [mm]"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(66, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 20)
        Me.Label3.TabIndex = 16
        Me.Label3.Tag = "Top of Page Start Point"
        Me.Label3.Text = "Page align down in [mm]"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(66, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(191, 20)
        Me.Label4.TabIndex = 17
        Me.Label4.Tag = "Number of Stickers across page 1 to 5"
        Me.Label4.Text = "No. of Stickers across page 1 to 5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(64, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Bar width. 1 to 4.  Default= 2 "
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(66, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(260, 20)
        Me.Label6.TabIndex = 19
        Me.Label6.Tag = "Vertical gap from the top of the sticker  to the top of the next Stickers in [mm" & _
            "]"
        Me.Label6.Text = "Vertical gap from top to top of Stickers in [mm]"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(618, 352)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(163, 22)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Number of sticker to Print "
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(618, 391)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 20)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Start at row number"
        '
        'pagealineBox
        '
        Me.pagealineBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pagealineBox.Location = New System.Drawing.Point(21, 49)
        Me.pagealineBox.MaxLength = 5
        Me.pagealineBox.Name = "pagealineBox"
        Me.pagealineBox.Size = New System.Drawing.Size(36, 22)
        Me.pagealineBox.TabIndex = 1
        Me.pagealineBox.Tag = "Sets the Page Top margin for the 1st sticker rows."
        Me.pagealineBox.Text = "0"
        '
        'NumColumnsBox
        '
        Me.NumColumnsBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumColumnsBox.Location = New System.Drawing.Point(21, 133)
        Me.NumColumnsBox.MaxLength = 1
        Me.NumColumnsBox.Name = "NumColumnsBox"
        Me.NumColumnsBox.Size = New System.Drawing.Size(36, 22)
        Me.NumColumnsBox.TabIndex = 4
        Me.NumColumnsBox.Tag = "Sets the number of stickers across the sheet."
        Me.NumColumnsBox.Text = "2"
        '
        'BarWidthBox
        '
        Me.BarWidthBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarWidthBox.Location = New System.Drawing.Point(24, 53)
        Me.BarWidthBox.MaxLength = 1
        Me.BarWidthBox.Name = "BarWidthBox"
        Me.BarWidthBox.Size = New System.Drawing.Size(36, 22)
        Me.BarWidthBox.TabIndex = 1
        Me.BarWidthBox.Tag = "Enter the bar width of thin bar to thick bar.  Default = 3 "
        '
        'VgapBox
        '
        Me.VgapBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VgapBox.Location = New System.Drawing.Point(21, 77)
        Me.VgapBox.MaxLength = 5
        Me.VgapBox.Name = "VgapBox"
        Me.VgapBox.Size = New System.Drawing.Size(36, 22)
        Me.VgapBox.TabIndex = 2
        Me.VgapBox.Tag = "Sets the height of a sticker from the top of 1 to the top of the next 1 down."
        '
        'amountBox
        '
        Me.amountBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.amountBox.Location = New System.Drawing.Point(578, 356)
        Me.amountBox.MaxLength = 3
        Me.amountBox.Name = "amountBox"
        Me.amountBox.Size = New System.Drawing.Size(36, 22)
        Me.amountBox.TabIndex = 0
        Me.amountBox.Tag = "Enter the number of each sticker to print for each part seleted in the parts list" & _
            "."
        Me.amountBox.Text = "1"
        '
        'StartRowBox
        '
        Me.StartRowBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartRowBox.Location = New System.Drawing.Point(578, 388)
        Me.StartRowBox.MaxLength = 2
        Me.StartRowBox.Name = "StartRowBox"
        Me.StartRowBox.Size = New System.Drawing.Size(36, 22)
        Me.StartRowBox.TabIndex = 1
        Me.StartRowBox.Tag = "Set to start the printing at a row if part of the page has alread been printed on" & _
            "."
        Me.StartRowBox.Text = "1"
        '
        'newexitbut
        '
        Me.newexitbut.BackColor = System.Drawing.Color.Transparent
        Me.newexitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.newexitbut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.newexitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.newexitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.newexitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.newexitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newexitbut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.newexitbut.Image = My.Resources.Resources._EXIT
        Me.newexitbut.Location = New System.Drawing.Point(790, 58)
        Me.newexitbut.Name = "newexitbut"
        Me.newexitbut.Size = New System.Drawing.Size(107, 86)
        Me.newexitbut.TabIndex = 4
        Me.newexitbut.Tag = "Click to return to parts list."
        Me.newexitbut.Text = "E&xit"
        Me.newexitbut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.newexitbut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.newexitbut.UseVisualStyleBackColor = False
        '
        'AddToPrintBut
        '
        Me.AddToPrintBut.BackColor = System.Drawing.Color.Transparent
        Me.AddToPrintBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AddToPrintBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.AddToPrintBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.AddToPrintBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.AddToPrintBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddToPrintBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddToPrintBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.AddToPrintBut.Image = CType(resources.GetObject("AddToPrintBut.Image"), System.Drawing.Image)
        Me.AddToPrintBut.Location = New System.Drawing.Point(790, 336)
        Me.AddToPrintBut.Name = "AddToPrintBut"
        Me.AddToPrintBut.Size = New System.Drawing.Size(107, 86)
        Me.AddToPrintBut.TabIndex = 2
        Me.AddToPrintBut.Tag = "Click to Add selected parts in the stock list, multiplied by the number of each p" & _
            "art, to print to the list. "
        Me.AddToPrintBut.Text = "&Add Selected Parts To Print List  "
        Me.AddToPrintBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.AddToPrintBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AddToPrintBut.UseVisualStyleBackColor = False
        '
        'PrintBut
        '
        Me.PrintBut.BackColor = System.Drawing.Color.Transparent
        Me.PrintBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PrintBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.PrintBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.PrintBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.PrintBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PrintBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PrintBut.Image = CType(resources.GetObject("PrintBut.Image"), System.Drawing.Image)
        Me.PrintBut.Location = New System.Drawing.Point(790, 429)
        Me.PrintBut.Name = "PrintBut"
        Me.PrintBut.Size = New System.Drawing.Size(107, 86)
        Me.PrintBut.TabIndex = 3
        Me.PrintBut.Tag = "Click to Print barcodes in the print list buffer."
        Me.PrintBut.Text = "&Print Barcodes In Print List"
        Me.PrintBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PrintBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.PrintBut.UseVisualStyleBackColor = False
        '
        'BusNameLabel
        '
        Me.BusNameLabel.AutoSize = True
        Me.BusNameLabel.BackColor = System.Drawing.Color.White
        Me.BusNameLabel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BusNameLabel.Location = New System.Drawing.Point(10, 2)
        Me.BusNameLabel.Name = "BusNameLabel"
        Me.BusNameLabel.Size = New System.Drawing.Size(127, 14)
        Me.BusNameLabel.TabIndex = 31
        Me.BusNameLabel.Text = "HARBOUR LANE SUPPLIES"
        '
        'PriceLabel
        '
        Me.PriceLabel.AutoSize = True
        Me.PriceLabel.BackColor = System.Drawing.Color.White
        Me.PriceLabel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceLabel.Location = New System.Drawing.Point(10, 62)
        Me.PriceLabel.Name = "PriceLabel"
        Me.PriceLabel.Size = New System.Drawing.Size(67, 19)
        Me.PriceLabel.TabIndex = 32
        Me.PriceLabel.Text = "$100.00"
        '
        'DescripionLabel
        '
        Me.DescripionLabel.BackColor = System.Drawing.Color.White
        Me.DescripionLabel.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripionLabel.Location = New System.Drawing.Point(10, 78)
        Me.DescripionLabel.Name = "DescripionLabel"
        Me.DescripionLabel.Size = New System.Drawing.Size(80, 36)
        Me.DescripionLabel.TabIndex = 33
        Me.DescripionLabel.Text = "Description of parts"
        '
        'PagePanel
        '
        Me.PagePanel.BackColor = System.Drawing.Color.Transparent
        Me.PagePanel.Controls.Add(Me.showboxCk)
        Me.PagePanel.Controls.Add(Me.WidthBox)
        Me.PagePanel.Controls.Add(Me.Label13)
        Me.PagePanel.Controls.Add(Me.Label12)
        Me.PagePanel.Controls.Add(Me.VgapBox)
        Me.PagePanel.Controls.Add(Me.NumColumnsBox)
        Me.PagePanel.Controls.Add(Me.pagealineBox)
        Me.PagePanel.Controls.Add(Me.Label6)
        Me.PagePanel.Controls.Add(Me.Label4)
        Me.PagePanel.Controls.Add(Me.Label3)
        Me.PagePanel.Controls.Add(Me.Label2)
        Me.PagePanel.Controls.Add(Me.LeftpageBox)
        Me.PagePanel.Location = New System.Drawing.Point(21, 223)
        Me.PagePanel.Name = "PagePanel"
        Me.PagePanel.Size = New System.Drawing.Size(413, 185)
        Me.PagePanel.TabIndex = 6
        '
        'showboxCk
        '
        Me.showboxCk.AutoSize = True
        Me.showboxCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.showboxCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.showboxCk.Location = New System.Drawing.Point(23, 160)
        Me.showboxCk.Name = "showboxCk"
        Me.showboxCk.Size = New System.Drawing.Size(386, 19)
        Me.showboxCk.TabIndex = 28
        Me.showboxCk.Tag = "Draws boxies around stickers [ Used only to test stickers alignment   or   as cu" & _
            "tting lines ]"
        Me.showboxCk.Text = "Dra&w boxies around stickers [ Used only to test stickers alignment ]"
        Me.showboxCk.UseVisualStyleBackColor = True
        '
        'WidthBox
        '
        Me.WidthBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WidthBox.Location = New System.Drawing.Point(21, 105)
        Me.WidthBox.MaxLength = 5
        Me.WidthBox.Name = "WidthBox"
        Me.WidthBox.Size = New System.Drawing.Size(36, 22)
        Me.WidthBox.TabIndex = 3
        Me.WidthBox.Tag = "Sets the width of a sticker from the start of 1 to the start of the next 1 across" & _
            "."
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(66, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(151, 20)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Sticker width in [mm]"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label12.Location = New System.Drawing.Point(90, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(220, 20)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Page Layout && Stickers size."
        '
        'stickerPanel
        '
        Me.stickerPanel.BackColor = System.Drawing.Color.White
        Me.stickerPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.stickerPanel.Controls.Add(Me.PriceLabel)
        Me.stickerPanel.Controls.Add(Me.BusNameLabel)
        Me.stickerPanel.Controls.Add(Me.DescripionLabel)
        Me.stickerPanel.Controls.Add(Me.PictureBox1)
        Me.stickerPanel.Location = New System.Drawing.Point(21, 58)
        Me.stickerPanel.Name = "stickerPanel"
        Me.stickerPanel.Size = New System.Drawing.Size(330, 158)
        Me.stickerPanel.TabIndex = 35
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(10, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(392, 78)
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'PriceCk
        '
        Me.PriceCk.AutoSize = True
        Me.PriceCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PriceCk.Location = New System.Drawing.Point(24, 177)
        Me.PriceCk.Name = "PriceCk"
        Me.PriceCk.Size = New System.Drawing.Size(142, 19)
        Me.PriceCk.TabIndex = 9
        Me.PriceCk.Tag = "Tick to hide the Retail Price so it will not show on the stickers."
        Me.PriceCk.Text = "Hide &Retail Price . . . ."
        Me.PriceCk.UseVisualStyleBackColor = True
        '
        'DescripCk
        '
        Me.DescripCk.AutoSize = True
        Me.DescripCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DescripCk.Location = New System.Drawing.Point(24, 225)
        Me.DescripCk.Name = "DescripCk"
        Me.DescripCk.Size = New System.Drawing.Size(141, 19)
        Me.DescripCk.TabIndex = 13
        Me.DescripCk.Tag = "Tick to hide the Description so it will not show on the stickers."
        Me.DescripCk.Text = "Hide &Description . . . ."
        Me.DescripCk.UseVisualStyleBackColor = True
        '
        'bNameCk
        '
        Me.bNameCk.AutoSize = True
        Me.bNameCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bNameCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.bNameCk.Location = New System.Drawing.Point(24, 147)
        Me.bNameCk.Name = "bNameCk"
        Me.bNameCk.Size = New System.Drawing.Size(142, 19)
        Me.bNameCk.TabIndex = 6
        Me.bNameCk.Tag = "Tick to hide the Business Name so it will not show on the stickers."
        Me.bNameCk.Text = "Hide &Business Name"
        Me.bNameCk.UseVisualStyleBackColor = True
        '
        'SaveBut
        '
        Me.SaveBut.BackColor = System.Drawing.Color.Transparent
        Me.SaveBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SaveBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.SaveBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.SaveBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.SaveBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SaveBut.Image = CType(resources.GetObject("SaveBut.Image"), System.Drawing.Image)
        Me.SaveBut.Location = New System.Drawing.Point(790, 150)
        Me.SaveBut.Name = "SaveBut"
        Me.SaveBut.Size = New System.Drawing.Size(107, 86)
        Me.SaveBut.TabIndex = 5
        Me.SaveBut.Tag = "Click to save the current settings in this window."
        Me.SaveBut.Text = "&Save Settings"
        Me.SaveBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SaveBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SaveBut.UseVisualStyleBackColor = False
        '
        'barHeightBox
        '
        Me.barHeightBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barHeightBox.Location = New System.Drawing.Point(24, 81)
        Me.barHeightBox.MaxLength = 2
        Me.barHeightBox.Name = "barHeightBox"
        Me.barHeightBox.Size = New System.Drawing.Size(36, 22)
        Me.barHeightBox.TabIndex = 2
        Me.barHeightBox.Tag = "Enter the height of the barcode in mm.  Default is 8 "
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(64, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(208, 15)
        Me.Label14.TabIndex = 40
        Me.Label14.Text = "Barcode height 2-15 Default =8 [mm]"
        '
        'BNameUpDown
        '
        Me.BNameUpDown.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BNameUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BNameUpDown.Location = New System.Drawing.Point(166, 142)
        Me.BNameUpDown.Name = "BNameUpDown"
        Me.BNameUpDown.Size = New System.Drawing.Size(20, 31)
        Me.BNameUpDown.TabIndex = 7
        Me.BNameUpDown.Tag = "Use the arrow buttons to adjust the height of the business name on the sticker."
        Me.BNameUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'PriceUpDown
        '
        Me.PriceUpDown.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.PriceUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceUpDown.Location = New System.Drawing.Point(166, 180)
        Me.PriceUpDown.Name = "PriceUpDown"
        Me.PriceUpDown.Size = New System.Drawing.Size(20, 31)
        Me.PriceUpDown.TabIndex = 11
        Me.PriceUpDown.Tag = "Use the arrow buttons to adjust the height of the Price on the sticker."
        Me.PriceUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'DescriptionUpDown
        '
        Me.DescriptionUpDown.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.DescriptionUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionUpDown.Location = New System.Drawing.Point(166, 219)
        Me.DescriptionUpDown.Name = "DescriptionUpDown"
        Me.DescriptionUpDown.Size = New System.Drawing.Size(20, 31)
        Me.DescriptionUpDown.TabIndex = 14
        Me.DescriptionUpDown.Tag = "Use the arrow buttons to adjust the height of the Description on the sticker."
        Me.DescriptionUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'bNameCombo
        '
        Me.bNameCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bNameCombo.FormattingEnabled = True
        Me.bNameCombo.Items.AddRange(New Object() {"6", "8", "9", "10", "11", "12", "14", "16", "18", "20"})
        Me.bNameCombo.Location = New System.Drawing.Point(253, 145)
        Me.bNameCombo.Name = "bNameCombo"
        Me.bNameCombo.Size = New System.Drawing.Size(39, 24)
        Me.bNameCombo.TabIndex = 8
        Me.bNameCombo.Tag = "Sets the font size for the Business Name text."
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(160, 138)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 36)
        Me.Label15.TabIndex = 46
        Me.Label15.Tag = "Use the arrow buttons to adjust the height of the business name on the sticker."
        Me.Label15.Text = "Font Size"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(162, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(89, 36)
        Me.Label16.TabIndex = 48
        Me.Label16.Tag = "Use the arrow buttons to adjust the height of the Price on the sticker."
        Me.Label16.Text = "Font Size"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PriceCombo
        '
        Me.PriceCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriceCombo.FormattingEnabled = True
        Me.PriceCombo.Items.AddRange(New Object() {"6", "8", "9", "10", "11", "12", "14", "16", "18", "20"})
        Me.PriceCombo.Location = New System.Drawing.Point(253, 183)
        Me.PriceCombo.Name = "PriceCombo"
        Me.PriceCombo.Size = New System.Drawing.Size(39, 24)
        Me.PriceCombo.TabIndex = 12
        Me.PriceCombo.Tag = "Sets the font size for the Retail Price text."
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(162, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 36)
        Me.Label17.TabIndex = 50
        Me.Label17.Tag = "Use the arrow buttons to adjust the height of the Description on the sticker."
        Me.Label17.Text = "Font Size"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DescriptionCombo
        '
        Me.DescriptionCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionCombo.FormattingEnabled = True
        Me.DescriptionCombo.Items.AddRange(New Object() {"6", "8", "9", "10", "11", "12", "14", "16", "18", "20"})
        Me.DescriptionCombo.Location = New System.Drawing.Point(253, 223)
        Me.DescriptionCombo.Name = "DescriptionCombo"
        Me.DescriptionCombo.Size = New System.Drawing.Size(39, 24)
        Me.DescriptionCombo.TabIndex = 15
        Me.DescriptionCombo.Tag = "Sets the font size for the Description text."
        '
        'barcodeUpDown
        '
        Me.barcodeUpDown.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.barcodeUpDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barcodeUpDown.Location = New System.Drawing.Point(166, 104)
        Me.barcodeUpDown.Name = "barcodeUpDown"
        Me.barcodeUpDown.Size = New System.Drawing.Size(20, 31)
        Me.barcodeUpDown.TabIndex = 4
        Me.barcodeUpDown.Tag = "Use the arrow buttons to adjust the height of the Barcode on the sticker."
        Me.barcodeUpDown.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(24, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 34)
        Me.Label9.TabIndex = 3
        Me.Label9.Tag = "Use the arrow buttons to adjust the height of the Barcode on the sticker."
        Me.Label9.Text = "Barcode top location . . ."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'priceRightJustCk
        '
        Me.priceRightJustCk.AutoSize = True
        Me.priceRightJustCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.priceRightJustCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.priceRightJustCk.Location = New System.Drawing.Point(24, 195)
        Me.priceRightJustCk.Name = "priceRightJustCk"
        Me.priceRightJustCk.Size = New System.Drawing.Size(137, 19)
        Me.priceRightJustCk.TabIndex = 10
        Me.priceRightJustCk.Tag = "Tick to aline the Retail Price to the right side of the sticker. (gives more room" & _
            " if sticker is wide)"
        Me.priceRightJustCk.Text = "Align Pric&e right side"
        Me.priceRightJustCk.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.DescriptionUpDown)
        Me.Panel1.Controls.Add(Me.BNameUpDown)
        Me.Panel1.Controls.Add(Me.PriceUpDown)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.RightMarginBox)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.leftMarginBox)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.addchecksumCk)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.bNameCombo)
        Me.Panel1.Controls.Add(Me.PriceCombo)
        Me.Panel1.Controls.Add(Me.DescriptionCombo)
        Me.Panel1.Controls.Add(Me.barcodeUpDown)
        Me.Panel1.Controls.Add(Me.priceRightJustCk)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.barHeightBox)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.bNameCk)
        Me.Panel1.Controls.Add(Me.DescripCk)
        Me.Panel1.Controls.Add(Me.PriceCk)
        Me.Panel1.Controls.Add(Me.ComboBox_Symbology)
        Me.Panel1.Controls.Add(Me.BarWidthBox)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(449, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(322, 283)
        Me.Panel1.TabIndex = 2
        '
        'RightMarginBox
        '
        Me.RightMarginBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RightMarginBox.Location = New System.Drawing.Point(166, 254)
        Me.RightMarginBox.MaxLength = 3
        Me.RightMarginBox.Name = "RightMarginBox"
        Me.RightMarginBox.Size = New System.Drawing.Size(36, 22)
        Me.RightMarginBox.TabIndex = 17
        Me.RightMarginBox.Tag = "Sets the Right margin for the Price on the sticker if aline right is selected. "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(206, 257)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(109, 15)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Right margin [mm]"
        '
        'leftMarginBox
        '
        Me.leftMarginBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.leftMarginBox.Location = New System.Drawing.Point(24, 254)
        Me.leftMarginBox.MaxLength = 3
        Me.leftMarginBox.Name = "leftMarginBox"
        Me.leftMarginBox.Size = New System.Drawing.Size(36, 22)
        Me.leftMarginBox.TabIndex = 16
        Me.leftMarginBox.Tag = "Sets the Left margin for the text on the sticker. "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(64, 257)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 15)
        Me.Label24.TabIndex = 56
        Me.Label24.Text = "Left margin [mm]"
        '
        'addchecksumCk
        '
        Me.addchecksumCk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addchecksumCk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addchecksumCk.Location = New System.Drawing.Point(195, 103)
        Me.addchecksumCk.Name = "addchecksumCk"
        Me.addchecksumCk.Size = New System.Drawing.Size(113, 37)
        Me.addchecksumCk.TabIndex = 5
        Me.addchecksumCk.Tag = "Works only with code39, Both 2 of 5 codes and Codabar.  All others are checked.  " & _
            " Note code 128 has no check digit. "
        Me.addchecksumCk.Text = "Add &Check digit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " to end of code."
        Me.addchecksumCk.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label10.Location = New System.Drawing.Point(49, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(217, 16)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Barcode Type && Text Layouts."
        '
        'topPanel
        '
        Me.topPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.topPanel.BackgroundImage = My.Resources.Resources.butbar1
        Me.topPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.topPanel.Controls.Add(Me.pendingLabel)
        Me.topPanel.Controls.Add(Me.Label26)
        Me.topPanel.Controls.Add(Me.topbutpanel)
        Me.topPanel.Controls.Add(Me.Label11)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Location = New System.Drawing.Point(0, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(916, 42)
        Me.topPanel.TabIndex = 55
        '
        'pendingLabel
        '
        Me.pendingLabel.BackColor = System.Drawing.Color.White
        Me.pendingLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pendingLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pendingLabel.Location = New System.Drawing.Point(593, 8)
        Me.pendingLabel.Name = "pendingLabel"
        Me.pendingLabel.Size = New System.Drawing.Size(58, 25)
        Me.pendingLabel.TabIndex = 62
        Me.pendingLabel.Tag = "Sticker in the print list buffer."
        Me.pendingLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(378, 13)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 16)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Stickers in Print list Pending"
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.Silver
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(791, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(113, 28)
        Me.topbutpanel.TabIndex = 60
        '
        'helpBut
        '
        Me.helpBut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpBut.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.helpBut.BackgroundImage = My.Resources.Resources.buthelp
        Me.helpBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.helpBut.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.helpBut.FlatAppearance.BorderSize = 0
        Me.helpBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.helpBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.helpBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.helpBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpBut.ForeColor = System.Drawing.Color.White
        Me.helpBut.Location = New System.Drawing.Point(1, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 23
        Me.helpBut.TabStop = False
        Me.helpBut.Tag = "Click to bring up help files"
        Me.helpBut.UseVisualStyleBackColor = False
        '
        'tmaxbut
        '
        Me.tmaxbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tmaxbut.BackColor = System.Drawing.Color.Blue
        Me.tmaxbut.BackgroundImage = My.Resources.Resources.butmax1
        Me.tmaxbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tmaxbut.FlatAppearance.BorderSize = 0
        Me.tmaxbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.tmaxbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.tmaxbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.tmaxbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tmaxbut.ForeColor = System.Drawing.Color.White
        Me.tmaxbut.Location = New System.Drawing.Point(57, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.TabStop = False
        Me.tmaxbut.Tag = "Click to re size screen"
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.texitbut.Dock = System.Windows.Forms.DockStyle.Right
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(85, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 2
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to exit screen"
        Me.texitbut.Text = "    X"
        Me.texitbut.UseVisualStyleBackColor = False
        '
        'Tminbut
        '
        Me.Tminbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tminbut.BackColor = System.Drawing.Color.Blue
        Me.Tminbut.BackgroundImage = My.Resources.Resources.butmin1
        Me.Tminbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tminbut.FlatAppearance.BorderSize = 0
        Me.Tminbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Navy
        Me.Tminbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tminbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Tminbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tminbut.ForeColor = System.Drawing.Color.White
        Me.Tminbut.Location = New System.Drawing.Point(29, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 0
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Click to minimze to windows toolbar"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(212, 23)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "  Barcode Print Manager"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BackgroundImage = My.Resources.Resources.butbar1
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.helpbox)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 546)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(916, 38)
        Me.Panel2.TabIndex = 56
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(12, 10)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(892, 18)
        Me.helpbox.TabIndex = 1
        Me.helpbox.Tag = "Harbour Lane Supplies  555 0100    info@harbourlane.example"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'loadlastsaveBut
        '
        Me.loadlastsaveBut.BackColor = System.Drawing.Color.Transparent
        Me.loadlastsaveBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.loadlastsaveBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.loadlastsaveBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.loadlastsaveBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.loadlastsaveBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadlastsaveBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loadlastsaveBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.loadlastsaveBut.Image = CType(resources.GetObject("loadlastsaveBut.Image"), System.Drawing.Image)
        Me.loadlastsaveBut.Location = New System.Drawing.Point(790, 243)
        Me.loadlastsaveBut.Name = "loadlastsaveBut"
        Me.loadlastsaveBut.Size = New System.Drawing.Size(107, 86)
        Me.loadlastsaveBut.TabIndex = 6
        Me.loadlastsaveBut.Tag = "Click to Load Last Saved Settings "
        Me.loadlastsaveBut.Text = "&Load Last Saved Settings"
        Me.loadlastsaveBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.loadlastsaveBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.loadlastsaveBut.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.addseqBut)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.SeqPriceBox)
        Me.Panel3.Controls.Add(Me.seqcountbox)
        Me.Panel3.Controls.Add(Me.seqPartNumBox)
        Me.Panel3.Controls.Add(Me.SeqDescripBox)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Location = New System.Drawing.Point(22, 421)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(748, 100)
        Me.Panel3.TabIndex = 57
        '
        'addseqBut
        '
        Me.addseqBut.BackColor = System.Drawing.Color.Transparent
        Me.addseqBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.addseqBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.addseqBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.addseqBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.addseqBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addseqBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addseqBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addseqBut.Image = CType(resources.GetObject("addseqBut.Image"), System.Drawing.Image)
        Me.addseqBut.Location = New System.Drawing.Point(625, 7)
        Me.addseqBut.Name = "addseqBut"
        Me.addseqBut.Size = New System.Drawing.Size(107, 86)
        Me.addseqBut.TabIndex = 0
        Me.addseqBut.Tag = "Click to Add the Sequential numbers barcodes to the print List. "
        Me.addseqBut.Text = "Add Sequential &Numbers To print List "
        Me.addseqBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.addseqBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.addseqBut.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label22.Location = New System.Drawing.Point(242, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(250, 16)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "Print Sequential Number Barcodes."
        '
        'SeqPriceBox
        '
        Me.SeqPriceBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeqPriceBox.Location = New System.Drawing.Point(557, 62)
        Me.SeqPriceBox.MaxLength = 10
        Me.SeqPriceBox.Name = "SeqPriceBox"
        Me.SeqPriceBox.Size = New System.Drawing.Size(52, 22)
        Me.SeqPriceBox.TabIndex = 4
        Me.SeqPriceBox.Tag = "Price to put on all barcodes. "
        '
        'seqcountbox
        '
        Me.seqcountbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seqcountbox.Location = New System.Drawing.Point(557, 33)
        Me.seqcountbox.MaxLength = 3
        Me.seqcountbox.Name = "seqcountbox"
        Me.seqcountbox.Size = New System.Drawing.Size(52, 22)
        Me.seqcountbox.TabIndex = 3
        Me.seqcountbox.Tag = "Enter the number of stickers to print, each will increase by 1 on each sticker.  "
        '
        'seqPartNumBox
        '
        Me.seqPartNumBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.seqPartNumBox.Location = New System.Drawing.Point(228, 33)
        Me.seqPartNumBox.MaxLength = 45
        Me.seqPartNumBox.Name = "seqPartNumBox"
        Me.seqPartNumBox.Size = New System.Drawing.Size(168, 22)
        Me.seqPartNumBox.TabIndex = 1
        Me.seqPartNumBox.Tag = "Enter the first number of the sequence. "
        '
        'SeqDescripBox
        '
        Me.SeqDescripBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeqDescripBox.Location = New System.Drawing.Point(228, 62)
        Me.SeqDescripBox.MaxLength = 45
        Me.SeqDescripBox.Name = "SeqDescripBox"
        Me.SeqDescripBox.Size = New System.Drawing.Size(281, 22)
        Me.SeqDescripBox.TabIndex = 2
        Me.SeqDescripBox.Tag = "Enter the description for all barcodes."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(21, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(208, 15)
        Me.Label19.TabIndex = 24
        Me.Label19.Text = "Start ""Barcode number"" of sequence "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(23, 64)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(197, 15)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Description on each sticker to print "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(406, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(152, 15)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "Number of stickers to print "
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(521, 65)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(68, 20)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Price"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(620, 366)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(155, 17)
        Me.Label23.TabIndex = 55
        Me.Label23.Text = "for each part selected in parts list. "
        '
        'clearBut
        '
        Me.clearBut.BackColor = System.Drawing.Color.Transparent
        Me.clearBut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.clearBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.clearBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.clearBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.clearBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.clearBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clearBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.clearBut.Image = CType(resources.GetObject("clearBut.Image"), System.Drawing.Image)
        Me.clearBut.Location = New System.Drawing.Point(449, 353)
        Me.clearBut.Name = "clearBut"
        Me.clearBut.Size = New System.Drawing.Size(107, 57)
        Me.clearBut.TabIndex = 7
        Me.clearBut.Tag = "Click to clear the print list buffer."
        Me.clearBut.Text = "Clear Print list"
        Me.clearBut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.clearBut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.clearBut.UseVisualStyleBackColor = False
        '
        'barcodeForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.texitbut
        Me.ClientSize = New System.Drawing.Size(916, 584)
        Me.ControlBox = False
        Me.Controls.Add(Me.bcodeBox)
        Me.Controls.Add(Me.clearBut)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.loadlastsaveBut)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.topPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.SaveBut)
        Me.Controls.Add(Me.PagePanel)
        Me.Controls.Add(Me.PrintBut)
        Me.Controls.Add(Me.AddToPrintBut)
        Me.Controls.Add(Me.newexitbut)
        Me.Controls.Add(Me.stickerPanel)
        Me.Controls.Add(Me.amountBox)
        Me.Controls.Add(Me.StartRowBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(932, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(200, 200)
        Me.Name = "barcodeForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "934, 608"
        Me.PagePanel.ResumeLayout(False)
        Me.PagePanel.PerformLayout()
        Me.stickerPanel.ResumeLayout(False)
        Me.stickerPanel.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BNameUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PriceUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barcodeUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.topPanel.ResumeLayout(False)
        Me.topPanel.PerformLayout()
        Me.topbutpanel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub

    End Class
