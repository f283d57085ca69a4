Partial Class Importform
    Inherits System.Windows.Forms.Form

    Friend WithEvents botPanel As System.Windows.Forms.Panel
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents mainpanel As System.Windows.Forms.Panel
    Friend WithEvents minStockCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents buyBox As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents BulkPerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents bulkBox As System.Windows.Forms.TextBox
    Friend WithEvents MustHaveCk As System.Windows.Forms.CheckBox
    Friend WithEvents catLabel As System.Windows.Forms.TextBox
    Friend WithEvents supLabel As System.Windows.Forms.TextBox
    Friend WithEvents listsuppBut As System.Windows.Forms.Button
    Friend WithEvents HireCk As System.Windows.Forms.CheckBox
    Friend WithEvents TempTagCk As System.Windows.Forms.CheckBox
    Friend WithEvents BinBox As System.Windows.Forms.TextBox
    Friend WithEvents PackBox As System.Windows.Forms.TextBox
    Friend WithEvents AskCostAtCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RetailPerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TradePerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WSalePerBox As System.Windows.Forms.TextBox
    Friend WithEvents GSTCk As System.Windows.Forms.CheckBox
    Friend WithEvents listCatBut As System.Windows.Forms.Button
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportBut As System.Windows.Forms.Button
    Friend WithEvents pointsBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox As System.Windows.Forms.TextBox
    Friend WithEvents exitbut As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents OnOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ReOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.topPanel = New System.Windows.Forms.Panel
        Me.topbutpanel = New System.Windows.Forms.Panel
        Me.helpBut = New System.Windows.Forms.Button
        Me.tmaxbut = New System.Windows.Forms.Button
        Me.texitbut = New System.Windows.Forms.Button
        Me.Tminbut = New System.Windows.Forms.Button
        Me.topLabel = New System.Windows.Forms.Label
        Me.botPanel = New System.Windows.Forms.Panel
        Me.helpbox = New System.Windows.Forms.Label
        Me.mainpanel = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.bwNameBox = New System.Windows.Forms.TextBox
        Me.FindBut = New System.Windows.Forms.Button
        Me.commaOpt = New System.Windows.Forms.RadioButton
        Me.TabOpt = New System.Windows.Forms.RadioButton
        Me.FromFileBox = New System.Windows.Forms.TextBox
        Me.BrowseBut = New System.Windows.Forms.Button
        Me.noFileLabel = New System.Windows.Forms.Label
        Me.FieldsBox = New System.Windows.Forms.TextBox
        Me.CrCk = New System.Windows.Forms.CheckBox
        Me.loadListBut = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PartBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Catologbox = New System.Windows.Forms.TextBox
        Me.desLabel = New System.Windows.Forms.Label
        Me.Desbox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.dfGroupBox = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.buyBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Pricebox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Taxbox = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.dfTaxBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.WSalebox = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.WSalePerBox = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.bulkBox = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.BulkPerBox = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Tradebox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TradePerBox = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Retailbox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RetailPerBox = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.pointsBox = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.dfPointsBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Stockbox = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.dfStockbox = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.OnOrderBox = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.dfOnOrderBox = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.PackBox = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.dfPackBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Normbox = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.dfNormbox = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ReOrderBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.dfReOrderBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.BinBox = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.dfBinBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.supplierbox = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.supLabel = New System.Windows.Forms.TextBox
        Me.listsuppBut = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Catbox = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.catLabel = New System.Windows.Forms.TextBox
        Me.listCatBut = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.PictureBox = New System.Windows.Forms.TextBox
        Me.noteLabel = New System.Windows.Forms.Label
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.dfNoteBox = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.stockAddCk = New System.Windows.Forms.CheckBox
        Me.minStockCk = New System.Windows.Forms.CheckBox
        Me.MustHaveCk = New System.Windows.Forms.CheckBox
        Me.HireCk = New System.Windows.Forms.CheckBox
        Me.TempTagCk = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.AskQutCk = New System.Windows.Forms.CheckBox
        Me.AskPriceCk = New System.Windows.Forms.CheckBox
        Me.AskDisCk = New System.Windows.Forms.CheckBox
        Me.AskCostAtCk = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.fieldsList = New System.Windows.Forms.ListView
        Me.GSTCk = New System.Windows.Forms.CheckBox
        Me.costTaxCK = New System.Windows.Forms.CheckBox
        Me.sellTaxCk = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.okbut = New System.Windows.Forms.Button
        Me.ImportBut = New System.Windows.Forms.Button
        Me.exitbut = New System.Windows.Forms.Button
        Me.recordPanel = New System.Windows.Forms.Panel
        Me.countbox = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.FileListBox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.topPanel.SuspendLayout()
        Me.topbutpanel.SuspendLayout()
        Me.botPanel.SuspendLayout()
        Me.mainpanel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.recordPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'topPanel
        '
        Me.topPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.topPanel.BackgroundImage = My.Resources.Resources.butbar1
        Me.topPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.topPanel.Controls.Add(Me.topbutpanel)
        Me.topPanel.Controls.Add(Me.topLabel)
        Me.topPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topPanel.Location = New System.Drawing.Point(0, 0)
        Me.topPanel.Name = "topPanel"
        Me.topPanel.Size = New System.Drawing.Size(984, 42)
        Me.topPanel.TabIndex = 1
        '
        'topbutpanel
        '
        Me.topbutpanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.topbutpanel.BackColor = System.Drawing.Color.Silver
        Me.topbutpanel.Controls.Add(Me.helpBut)
        Me.topbutpanel.Controls.Add(Me.tmaxbut)
        Me.topbutpanel.Controls.Add(Me.texitbut)
        Me.topbutpanel.Controls.Add(Me.Tminbut)
        Me.topbutpanel.Location = New System.Drawing.Point(858, 7)
        Me.topbutpanel.Name = "topbutpanel"
        Me.topbutpanel.Size = New System.Drawing.Size(114, 28)
        Me.topbutpanel.TabIndex = 58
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
        Me.helpBut.Location = New System.Drawing.Point(2, 0)
        Me.helpBut.Margin = New System.Windows.Forms.Padding(0)
        Me.helpBut.Name = "helpBut"
        Me.helpBut.Size = New System.Drawing.Size(28, 28)
        Me.helpBut.TabIndex = 3
        Me.helpBut.TabStop = False
        Me.helpBut.Tag = "Click for help"
        Me.helpBut.Text = "?"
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
        Me.tmaxbut.Location = New System.Drawing.Point(58, 0)
        Me.tmaxbut.Margin = New System.Windows.Forms.Padding(0)
        Me.tmaxbut.Name = "tmaxbut"
        Me.tmaxbut.Size = New System.Drawing.Size(28, 28)
        Me.tmaxbut.TabIndex = 1
        Me.tmaxbut.TabStop = False
        Me.tmaxbut.Tag = "Click to resize "
        Me.tmaxbut.Text = "[ ]"
        Me.tmaxbut.UseVisualStyleBackColor = False
        '
        'texitbut
        '
        Me.texitbut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.texitbut.BackColor = System.Drawing.Color.Red
        Me.texitbut.BackgroundImage = My.Resources.Resources.butexit
        Me.texitbut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.texitbut.FlatAppearance.BorderSize = 0
        Me.texitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Maroon
        Me.texitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.texitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.texitbut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.texitbut.ForeColor = System.Drawing.Color.White
        Me.texitbut.Location = New System.Drawing.Point(86, 0)
        Me.texitbut.Margin = New System.Windows.Forms.Padding(0)
        Me.texitbut.Name = "texitbut"
        Me.texitbut.Size = New System.Drawing.Size(28, 28)
        Me.texitbut.TabIndex = 0
        Me.texitbut.TabStop = False
        Me.texitbut.Tag = "Click to exit without importing"
        Me.texitbut.Text = "X"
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
        Me.Tminbut.Location = New System.Drawing.Point(30, 0)
        Me.Tminbut.Margin = New System.Windows.Forms.Padding(0)
        Me.Tminbut.Name = "Tminbut"
        Me.Tminbut.Size = New System.Drawing.Size(28, 28)
        Me.Tminbut.TabIndex = 2
        Me.Tminbut.TabStop = False
        Me.Tminbut.Tag = "Click to minimize "
        Me.Tminbut.Text = "_"
        Me.Tminbut.UseVisualStyleBackColor = False
        '
        'topLabel
        '
        Me.topLabel.BackColor = System.Drawing.Color.Transparent
        Me.topLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.topLabel.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topLabel.ForeColor = System.Drawing.Color.Black
        Me.topLabel.Location = New System.Drawing.Point(0, 0)
        Me.topLabel.Name = "topLabel"
        Me.topLabel.Size = New System.Drawing.Size(640, 42)
        Me.topLabel.TabIndex = 6
        Me.topLabel.Text = "Import Stock from a Text File"
        Me.topLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'botPanel
        '
        Me.botPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.botPanel.BackgroundImage = My.Resources.Resources.butbar1
        Me.botPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.botPanel.Controls.Add(Me.helpbox)
        Me.botPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.botPanel.Location = New System.Drawing.Point(0, 628)
        Me.botPanel.Name = "botPanel"
        Me.botPanel.Size = New System.Drawing.Size(984, 32)
        Me.botPanel.TabIndex = 2
        '
        'helpbox
        '
        Me.helpbox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.helpbox.Location = New System.Drawing.Point(14, 7)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(956, 18)
        Me.helpbox.TabIndex = 50
        Me.helpbox.Text = "Help Box"
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mainpanel
        '
        Me.mainpanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.mainpanel.Controls.Add(Me.Panel1)
        Me.mainpanel.Controls.Add(Me.PartBox)
        Me.mainpanel.Controls.Add(Me.Catologbox)
        Me.mainpanel.Controls.Add(Me.Desbox)
        Me.mainpanel.Controls.Add(Me.GroupBox)
        Me.mainpanel.Controls.Add(Me.dfGroupBox)
        Me.mainpanel.Controls.Add(Me.buyBox)
        Me.mainpanel.Controls.Add(Me.Pricebox)
        Me.mainpanel.Controls.Add(Me.Taxbox)
        Me.mainpanel.Controls.Add(Me.dfTaxBox)
        Me.mainpanel.Controls.Add(Me.WSalebox)
        Me.mainpanel.Controls.Add(Me.WSalePerBox)
        Me.mainpanel.Controls.Add(Me.bulkBox)
        Me.mainpanel.Controls.Add(Me.BulkPerBox)
        Me.mainpanel.Controls.Add(Me.Tradebox)
        Me.mainpanel.Controls.Add(Me.TradePerBox)
        Me.mainpanel.Controls.Add(Me.Retailbox)
        Me.mainpanel.Controls.Add(Me.RetailPerBox)
        Me.mainpanel.Controls.Add(Me.pointsBox)
        Me.mainpanel.Controls.Add(Me.dfPointsBox)
        Me.mainpanel.Controls.Add(Me.Stockbox)
        Me.mainpanel.Controls.Add(Me.dfStockbox)
        Me.mainpanel.Controls.Add(Me.OnOrderBox)
        Me.mainpanel.Controls.Add(Me.dfOnOrderBox)
        Me.mainpanel.Controls.Add(Me.PackBox)
        Me.mainpanel.Controls.Add(Me.dfPackBox)
        Me.mainpanel.Controls.Add(Me.Normbox)
        Me.mainpanel.Controls.Add(Me.dfNormbox)
        Me.mainpanel.Controls.Add(Me.ReOrderBox)
        Me.mainpanel.Controls.Add(Me.dfReOrderBox)
        Me.mainpanel.Controls.Add(Me.BinBox)
        Me.mainpanel.Controls.Add(Me.dfBinBox)
        Me.mainpanel.Controls.Add(Me.supplierbox)
        Me.mainpanel.Controls.Add(Me.supLabel)
        Me.mainpanel.Controls.Add(Me.listsuppBut)
        Me.mainpanel.Controls.Add(Me.Catbox)
        Me.mainpanel.Controls.Add(Me.catLabel)
        Me.mainpanel.Controls.Add(Me.listCatBut)
        Me.mainpanel.Controls.Add(Me.PictureBox)
        Me.mainpanel.Controls.Add(Me.NoteBox)
        Me.mainpanel.Controls.Add(Me.dfNoteBox)
        Me.mainpanel.Controls.Add(Me.stockAddCk)
        Me.mainpanel.Controls.Add(Me.minStockCk)
        Me.mainpanel.Controls.Add(Me.MustHaveCk)
        Me.mainpanel.Controls.Add(Me.HireCk)
        Me.mainpanel.Controls.Add(Me.TempTagCk)
        Me.mainpanel.Controls.Add(Me.AskQutCk)
        Me.mainpanel.Controls.Add(Me.AskPriceCk)
        Me.mainpanel.Controls.Add(Me.AskDisCk)
        Me.mainpanel.Controls.Add(Me.AskCostAtCk)
        Me.mainpanel.Controls.Add(Me.fieldsList)
        Me.mainpanel.Controls.Add(Me.GSTCk)
        Me.mainpanel.Controls.Add(Me.costTaxCK)
        Me.mainpanel.Controls.Add(Me.sellTaxCk)
        Me.mainpanel.Controls.Add(Me.okbut)
        Me.mainpanel.Controls.Add(Me.ImportBut)
        Me.mainpanel.Controls.Add(Me.exitbut)
        Me.mainpanel.Controls.Add(Me.Label1)
        Me.mainpanel.Controls.Add(Me.Label7)
        Me.mainpanel.Controls.Add(Me.desLabel)
        Me.mainpanel.Controls.Add(Me.Label11)
        Me.mainpanel.Controls.Add(Me.Label39)
        Me.mainpanel.Controls.Add(Me.Label35)
        Me.mainpanel.Controls.Add(Me.Label8)
        Me.mainpanel.Controls.Add(Me.Label10)
        Me.mainpanel.Controls.Add(Me.Label32)
        Me.mainpanel.Controls.Add(Me.Label9)
        Me.mainpanel.Controls.Add(Me.Label5)
        Me.mainpanel.Controls.Add(Me.Label34)
        Me.mainpanel.Controls.Add(Me.Label33)
        Me.mainpanel.Controls.Add(Me.Label25)
        Me.mainpanel.Controls.Add(Me.Label3)
        Me.mainpanel.Controls.Add(Me.Label23)
        Me.mainpanel.Controls.Add(Me.Label2)
        Me.mainpanel.Controls.Add(Me.Label22)
        Me.mainpanel.Controls.Add(Me.Label29)
        Me.mainpanel.Controls.Add(Me.Label12)
        Me.mainpanel.Controls.Add(Me.Label30)
        Me.mainpanel.Controls.Add(Me.Label27)
        Me.mainpanel.Controls.Add(Me.Label17)
        Me.mainpanel.Controls.Add(Me.Label24)
        Me.mainpanel.Controls.Add(Me.Label21)
        Me.mainpanel.Controls.Add(Me.Label13)
        Me.mainpanel.Controls.Add(Me.Label20)
        Me.mainpanel.Controls.Add(Me.Label26)
        Me.mainpanel.Controls.Add(Me.Label16)
        Me.mainpanel.Controls.Add(Me.Label14)
        Me.mainpanel.Controls.Add(Me.Label38)
        Me.mainpanel.Controls.Add(Me.Label15)
        Me.mainpanel.Controls.Add(Me.Label44)
        Me.mainpanel.Controls.Add(Me.Label19)
        Me.mainpanel.Controls.Add(Me.Label45)
        Me.mainpanel.Controls.Add(Me.Label18)
        Me.mainpanel.Controls.Add(Me.noteLabel)
        Me.mainpanel.Controls.Add(Me.Label36)
        Me.mainpanel.Controls.Add(Me.Label47)
        Me.mainpanel.Controls.Add(Me.Label48)
        Me.mainpanel.Controls.Add(Me.Label42)
        Me.mainpanel.Controls.Add(Me.Label43)
        Me.mainpanel.Controls.Add(Me.Label28)
        Me.mainpanel.Controls.Add(Me.Label31)
        Me.mainpanel.Controls.Add(Me.Label37)
        Me.mainpanel.Controls.Add(Me.Label46)
        Me.mainpanel.Controls.Add(Me.Label6)
        Me.mainpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainpanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mainpanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mainpanel.Location = New System.Drawing.Point(0, 42)
        Me.mainpanel.Name = "mainpanel"
        Me.mainpanel.Size = New System.Drawing.Size(984, 586)
        Me.mainpanel.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bwNameBox)
        Me.Panel1.Controls.Add(Me.FindBut)
        Me.Panel1.Controls.Add(Me.commaOpt)
        Me.Panel1.Controls.Add(Me.TabOpt)
        Me.Panel1.Controls.Add(Me.FromFileBox)
        Me.Panel1.Controls.Add(Me.BrowseBut)
        Me.Panel1.Controls.Add(Me.noFileLabel)
        Me.Panel1.Controls.Add(Me.FieldsBox)
        Me.Panel1.Controls.Add(Me.CrCk)
        Me.Panel1.Controls.Add(Me.loadListBut)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(8, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(682, 88)
        Me.Panel1.TabIndex = 0
        '
        'bwNameBox
        '
        Me.bwNameBox.BackColor = System.Drawing.Color.White
        Me.bwNameBox.Location = New System.Drawing.Point(136, 7)
        Me.bwNameBox.Name = "bwNameBox"
        Me.bwNameBox.Size = New System.Drawing.Size(150, 22)
        Me.bwNameBox.TabIndex = 0
        Me.bwNameBox.Tag = "Enter the Stock File Name to import into, the import setup is saved under this " & _
            "name too.  No spaces or punctuation."
        '
        'FindBut
        '
        Me.FindBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.FindBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.FindBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.FindBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FindBut.Location = New System.Drawing.Point(292, 5)
        Me.FindBut.Name = "FindBut"
        Me.FindBut.Size = New System.Drawing.Size(150, 26)
        Me.FindBut.TabIndex = 1
        Me.FindBut.Tag = "Click to find a saved import setup."
        Me.FindBut.Text = "&Find Saved Setup"
        Me.FindBut.UseVisualStyleBackColor = False
        '
        'commaOpt
        '
        Me.commaOpt.AutoSize = True
        Me.commaOpt.Checked = True
        Me.commaOpt.Location = New System.Drawing.Point(534, 8)
        Me.commaOpt.Name = "commaOpt"
        Me.commaOpt.Size = New System.Drawing.Size(72, 20)
        Me.commaOpt.TabIndex = 2
        Me.commaOpt.TabStop = True
        Me.commaOpt.Tag = "Tick if the fields in the import file are split by commas ( csv file )."
        Me.commaOpt.Text = "&Comma"
        Me.commaOpt.UseVisualStyleBackColor = False
        '
        'TabOpt
        '
        Me.TabOpt.AutoSize = True
        Me.TabOpt.Location = New System.Drawing.Point(612, 8)
        Me.TabOpt.Name = "TabOpt"
        Me.TabOpt.Size = New System.Drawing.Size(52, 20)
        Me.TabOpt.TabIndex = 3
        Me.TabOpt.Tag = "Tick if the fields in the import file are split by tabs."
        Me.TabOpt.Text = "&Tab"
        Me.TabOpt.UseVisualStyleBackColor = False
        '
        'FromFileBox
        '
        Me.FromFileBox.BackColor = System.Drawing.Color.White
        Me.FromFileBox.Location = New System.Drawing.Point(136, 35)
        Me.FromFileBox.MaxLength = 100
        Me.FromFileBox.Name = "FromFileBox"
        Me.FromFileBox.Size = New System.Drawing.Size(300, 22)
        Me.FromFileBox.TabIndex = 4
        Me.FromFileBox.Tag = "Enter the path and name of the file to import or use the Browse button to find " & _
            "it."
        '
        'BrowseBut
        '
        Me.BrowseBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.BrowseBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.BrowseBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.BrowseBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BrowseBut.Location = New System.Drawing.Point(442, 33)
        Me.BrowseBut.Name = "BrowseBut"
        Me.BrowseBut.Size = New System.Drawing.Size(90, 26)
        Me.BrowseBut.TabIndex = 5
        Me.BrowseBut.Tag = "Click to find the file to import."
        Me.BrowseBut.Text = "&Browse"
        Me.BrowseBut.UseVisualStyleBackColor = False
        '
        'noFileLabel
        '
        Me.noFileLabel.BackColor = System.Drawing.Color.Red
        Me.noFileLabel.ForeColor = System.Drawing.Color.White
        Me.noFileLabel.Location = New System.Drawing.Point(538, 35)
        Me.noFileLabel.Name = "noFileLabel"
        Me.noFileLabel.Size = New System.Drawing.Size(138, 22)
        Me.noFileLabel.TabIndex = 40
        Me.noFileLabel.Text = "No file selected"
        Me.noFileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FieldsBox
        '
        Me.FieldsBox.BackColor = System.Drawing.Color.White
        Me.FieldsBox.Location = New System.Drawing.Point(136, 63)
        Me.FieldsBox.MaxLength = 2
        Me.FieldsBox.Name = "FieldsBox"
        Me.FieldsBox.Size = New System.Drawing.Size(34, 22)
        Me.FieldsBox.TabIndex = 6
        Me.FieldsBox.Tag = "Enter the number of fields in each record of the import file.  Use Load Fields " & _
            "List to see them."
        '
        'CrCk
        '
        Me.CrCk.AutoSize = True
        Me.CrCk.Location = New System.Drawing.Point(178, 65)
        Me.CrCk.Name = "CrCk"
        Me.CrCk.Size = New System.Drawing.Size(200, 20)
        Me.CrCk.TabIndex = 7
        Me.CrCk.Tag = "Tick if each record in the import file is one line, the number of fields is " & _
            "then set to 99."
        Me.CrCk.Text = "&Each line is one record"
        Me.CrCk.UseVisualStyleBackColor = False
        '
        'loadListBut
        '
        Me.loadListBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.loadListBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.loadListBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.loadListBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.loadListBut.Location = New System.Drawing.Point(442, 61)
        Me.loadListBut.Name = "loadListBut"
        Me.loadListBut.Size = New System.Drawing.Size(150, 26)
        Me.loadListBut.TabIndex = 8
        Me.loadListBut.Tag = "Click to load the fields of the first record into the list, to see which field " & _
            "number holds what."
        Me.loadListBut.Text = "L&oad Fields List"
        Me.loadListBut.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(6, 6)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(128, 24)
        Me.Label41.TabIndex = 41
        Me.Label41.Text = "Stock File Name"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(450, 6)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(80, 24)
        Me.Label49.TabIndex = 42
        Me.Label49.Text = "Split by"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(6, 34)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(128, 24)
        Me.Label40.TabIndex = 43
        Me.Label40.Text = "File to Import"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(6, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 24)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Fields per record"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "Barcode / Part"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PartBox
        '
        Me.PartBox.BackColor = System.Drawing.Color.White
        Me.PartBox.Location = New System.Drawing.Point(138, 123)
        Me.PartBox.MaxLength = 2
        Me.PartBox.Name = "PartBox"
        Me.PartBox.Size = New System.Drawing.Size(34, 22)
        Me.PartBox.TabIndex = 1
        Me.PartBox.Tag = "Enter the field number of the Part number or Barcode in the import file.  This " & _
            "field must be entered."
        Me.PartBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(8, 146)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "Catalogue / Part"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Catologbox
        '
        Me.Catologbox.BackColor = System.Drawing.Color.White
        Me.Catologbox.Location = New System.Drawing.Point(138, 147)
        Me.Catologbox.MaxLength = 2
        Me.Catologbox.Name = "Catologbox"
        Me.Catologbox.Size = New System.Drawing.Size(34, 22)
        Me.Catologbox.TabIndex = 2
        Me.Catologbox.Tag = "Enter the field number of the Supplier's catalogue number in the import file.  " & _
            "This field must be entered."
        Me.Catologbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'desLabel
        '
        Me.desLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.desLabel.Location = New System.Drawing.Point(8, 170)
        Me.desLabel.Name = "desLabel"
        Me.desLabel.Size = New System.Drawing.Size(128, 24)
        Me.desLabel.TabIndex = 103
        Me.desLabel.Text = "Description"
        Me.desLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Desbox
        '
        Me.Desbox.BackColor = System.Drawing.Color.White
        Me.Desbox.Location = New System.Drawing.Point(138, 171)
        Me.Desbox.MaxLength = 2
        Me.Desbox.Name = "Desbox"
        Me.Desbox.Size = New System.Drawing.Size(34, 22)
        Me.Desbox.TabIndex = 3
        Me.Desbox.Tag = "Enter the field number of the Description in the import file.  This field must " & _
            "be entered."
        Me.Desbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(8, 194)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 104
        Me.Label11.Text = "Group Name"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox
        '
        Me.GroupBox.BackColor = System.Drawing.Color.White
        Me.GroupBox.Location = New System.Drawing.Point(138, 195)
        Me.GroupBox.MaxLength = 2
        Me.GroupBox.Name = "GroupBox"
        Me.GroupBox.Size = New System.Drawing.Size(34, 22)
        Me.GroupBox.TabIndex = 4
        Me.GroupBox.Tag = "Enter the field number of the Group name in the import file, or leave blank to " & _
            "use the default group name."
        Me.GroupBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(176, 194)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(70, 24)
        Me.Label39.TabIndex = 105
        Me.Label39.Text = "Default"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfGroupBox
        '
        Me.dfGroupBox.BackColor = System.Drawing.Color.White
        Me.dfGroupBox.Location = New System.Drawing.Point(248, 195)
        Me.dfGroupBox.MaxLength = 15
        Me.dfGroupBox.Name = "dfGroupBox"
        Me.dfGroupBox.Size = New System.Drawing.Size(90, 22)
        Me.dfGroupBox.TabIndex = 5
        Me.dfGroupBox.Tag = "Enter the Group name to use when no Group field number is entered."
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(8, 218)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(128, 24)
        Me.Label35.TabIndex = 106
        Me.Label35.Text = "Buy Price $"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'buyBox
        '
        Me.buyBox.BackColor = System.Drawing.Color.White
        Me.buyBox.Location = New System.Drawing.Point(138, 219)
        Me.buyBox.MaxLength = 2
        Me.buyBox.Name = "buyBox"
        Me.buyBox.Size = New System.Drawing.Size(34, 22)
        Me.buyBox.TabIndex = 6
        Me.buyBox.Tag = "Enter the field number of the Buy price in the import file.  This field must be " & _
            "entered."
        Me.buyBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(8, 242)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 24)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "Cost Price $"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Pricebox
        '
        Me.Pricebox.BackColor = System.Drawing.Color.White
        Me.Pricebox.Location = New System.Drawing.Point(138, 243)
        Me.Pricebox.MaxLength = 2
        Me.Pricebox.Name = "Pricebox"
        Me.Pricebox.Size = New System.Drawing.Size(34, 22)
        Me.Pricebox.TabIndex = 7
        Me.Pricebox.Tag = "Enter the field number of the Cost price (buy price with freight and or holding " & _
            "costs) in the import file.  This field must be entered."
        Me.Pricebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(8, 266)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 24)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "Tax %"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Taxbox
        '
        Me.Taxbox.BackColor = System.Drawing.Color.White
        Me.Taxbox.Location = New System.Drawing.Point(138, 267)
        Me.Taxbox.MaxLength = 2
        Me.Taxbox.Name = "Taxbox"
        Me.Taxbox.Size = New System.Drawing.Size(34, 22)
        Me.Taxbox.TabIndex = 8
        Me.Taxbox.Tag = "Enter the field number of the Tax rate in the import file, or leave blank to " & _
            "use the default tax rate."
        Me.Taxbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(176, 266)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(70, 24)
        Me.Label32.TabIndex = 109
        Me.Label32.Text = "Default"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfTaxBox
        '
        Me.dfTaxBox.BackColor = System.Drawing.Color.White
        Me.dfTaxBox.Location = New System.Drawing.Point(248, 267)
        Me.dfTaxBox.MaxLength = 4
        Me.dfTaxBox.Name = "dfTaxBox"
        Me.dfTaxBox.Size = New System.Drawing.Size(90, 22)
        Me.dfTaxBox.TabIndex = 9
        Me.dfTaxBox.Tag = "Enter the Tax rate to use when no Tax field number is entered eg (10) no need " & _
            "for % on the end."
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(8, 290)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 24)
        Me.Label9.TabIndex = 110
        Me.Label9.Text = "Wholesale Price $"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WSalebox
        '
        Me.WSalebox.BackColor = System.Drawing.Color.White
        Me.WSalebox.Location = New System.Drawing.Point(138, 291)
        Me.WSalebox.MaxLength = 2
        Me.WSalebox.Name = "WSalebox"
        Me.WSalebox.Size = New System.Drawing.Size(34, 22)
        Me.WSalebox.TabIndex = 10
        Me.WSalebox.Tag = "Enter the field number of the Wholesale price in the import file, or leave " & _
            "blank to work it out from the cost price and the markup."
        Me.WSalebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(176, 290)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(70, 24)
        Me.Label5.TabIndex = 111
        Me.Label5.Text = "Markup %"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'WSalePerBox
        '
        Me.WSalePerBox.BackColor = System.Drawing.Color.White
        Me.WSalePerBox.Location = New System.Drawing.Point(248, 291)
        Me.WSalePerBox.MaxLength = 10
        Me.WSalePerBox.Name = "WSalePerBox"
        Me.WSalePerBox.Size = New System.Drawing.Size(90, 22)
        Me.WSalePerBox.TabIndex = 11
        Me.WSalePerBox.Tag = "Enter the Wholesale markup as a percent, used when no Wholesale field number is " & _
            "entered.  The Wholesale price is then the cost price times the markup.  No need " & _
            "to put a % sign on the end."
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(8, 314)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(128, 24)
        Me.Label34.TabIndex = 112
        Me.Label34.Text = "Bulk Price $"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bulkBox
        '
        Me.bulkBox.BackColor = System.Drawing.Color.White
        Me.bulkBox.Location = New System.Drawing.Point(138, 315)
        Me.bulkBox.MaxLength = 2
        Me.bulkBox.Name = "bulkBox"
        Me.bulkBox.Size = New System.Drawing.Size(34, 22)
        Me.bulkBox.TabIndex = 12
        Me.bulkBox.Tag = "Enter the field number of the Bulk price in the import file, or leave blank to " & _
            "work it out from the cost price and the markup."
        Me.bulkBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(176, 314)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(70, 24)
        Me.Label33.TabIndex = 113
        Me.Label33.Text = "Markup %"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BulkPerBox
        '
        Me.BulkPerBox.BackColor = System.Drawing.Color.White
        Me.BulkPerBox.Location = New System.Drawing.Point(248, 315)
        Me.BulkPerBox.MaxLength = 10
        Me.BulkPerBox.Name = "BulkPerBox"
        Me.BulkPerBox.Size = New System.Drawing.Size(90, 22)
        Me.BulkPerBox.TabIndex = 13
        Me.BulkPerBox.Tag = "Enter the Bulk markup as a percent, used when no Bulk field number is entered.  " & _
            "The Bulk price is then the cost price times the markup.  No need to put a % " & _
            "sign on the end."
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(8, 338)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(128, 24)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "Trade Price $"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Tradebox
        '
        Me.Tradebox.BackColor = System.Drawing.Color.White
        Me.Tradebox.Location = New System.Drawing.Point(138, 339)
        Me.Tradebox.MaxLength = 2
        Me.Tradebox.Name = "Tradebox"
        Me.Tradebox.Size = New System.Drawing.Size(34, 22)
        Me.Tradebox.TabIndex = 14
        Me.Tradebox.Tag = "Enter the field number of the Trade price in the import file, or leave blank to " & _
            "work it out from the cost price and the markup."
        Me.Tradebox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(176, 338)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 24)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Markup %"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TradePerBox
        '
        Me.TradePerBox.BackColor = System.Drawing.Color.White
        Me.TradePerBox.Location = New System.Drawing.Point(248, 339)
        Me.TradePerBox.MaxLength = 10
        Me.TradePerBox.Name = "TradePerBox"
        Me.TradePerBox.Size = New System.Drawing.Size(90, 22)
        Me.TradePerBox.TabIndex = 15
        Me.TradePerBox.Tag = "Enter the Trade markup as a percent, used when no Trade field number is " & _
            "entered.  The Trade price is then the cost price times the markup.  No need to " & _
            "put a % sign on the end."
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(8, 362)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 24)
        Me.Label23.TabIndex = 116
        Me.Label23.Text = "Retail Price $"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Retailbox
        '
        Me.Retailbox.BackColor = System.Drawing.Color.White
        Me.Retailbox.Location = New System.Drawing.Point(138, 363)
        Me.Retailbox.MaxLength = 2
        Me.Retailbox.Name = "Retailbox"
        Me.Retailbox.Size = New System.Drawing.Size(34, 22)
        Me.Retailbox.TabIndex = 16
        Me.Retailbox.Tag = "Enter the field number of the Retail price in the import file, or leave blank " & _
            "to work it out from the cost price and the markup."
        Me.Retailbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(176, 362)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 24)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Markup %"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RetailPerBox
        '
        Me.RetailPerBox.BackColor = System.Drawing.Color.White
        Me.RetailPerBox.Location = New System.Drawing.Point(248, 363)
        Me.RetailPerBox.MaxLength = 10
        Me.RetailPerBox.Name = "RetailPerBox"
        Me.RetailPerBox.Size = New System.Drawing.Size(90, 22)
        Me.RetailPerBox.TabIndex = 17
        Me.RetailPerBox.Tag = "Enter the Retail markup as a percent, used when no Retail field number is " & _
            "entered.  The Retail price is then the cost price times the markup.  No need to " & _
            "put a % sign on the end."
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(352, 122)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 24)
        Me.Label22.TabIndex = 118
        Me.Label22.Text = "Points Per Dollar"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pointsBox
        '
        Me.pointsBox.BackColor = System.Drawing.Color.White
        Me.pointsBox.Location = New System.Drawing.Point(482, 123)
        Me.pointsBox.MaxLength = 2
        Me.pointsBox.Name = "pointsBox"
        Me.pointsBox.Size = New System.Drawing.Size(34, 22)
        Me.pointsBox.TabIndex = 18
        Me.pointsBox.Tag = "Enter the field number of the Points per dollar in the import file, or leave " & _
            "blank to use the default points."
        Me.pointsBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(520, 122)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(70, 24)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "Default"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfPointsBox
        '
        Me.dfPointsBox.BackColor = System.Drawing.Color.White
        Me.dfPointsBox.Location = New System.Drawing.Point(592, 123)
        Me.dfPointsBox.MaxLength = 1
        Me.dfPointsBox.Name = "dfPointsBox"
        Me.dfPointsBox.Size = New System.Drawing.Size(90, 22)
        Me.dfPointsBox.TabIndex = 19
        Me.dfPointsBox.Tag = "Enter the Points per dollar to use when no Points field number is entered eg. 1 " & _
            "or 2 or 3"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(352, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 24)
        Me.Label12.TabIndex = 120
        Me.Label12.Text = "In Stock Now"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Stockbox
        '
        Me.Stockbox.BackColor = System.Drawing.Color.White
        Me.Stockbox.Location = New System.Drawing.Point(482, 147)
        Me.Stockbox.MaxLength = 2
        Me.Stockbox.Name = "Stockbox"
        Me.Stockbox.Size = New System.Drawing.Size(34, 22)
        Me.Stockbox.TabIndex = 20
        Me.Stockbox.Tag = "Enter the field number of the Stock on hand amount in the import file, or leave " & _
            "blank to use the default amount."
        Me.Stockbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(520, 146)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(70, 24)
        Me.Label30.TabIndex = 121
        Me.Label30.Text = "Default"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfStockbox
        '
        Me.dfStockbox.BackColor = System.Drawing.Color.White
        Me.dfStockbox.Location = New System.Drawing.Point(592, 147)
        Me.dfStockbox.MaxLength = 8
        Me.dfStockbox.Name = "dfStockbox"
        Me.dfStockbox.Size = New System.Drawing.Size(90, 22)
        Me.dfStockbox.TabIndex = 21
        Me.dfStockbox.Tag = "Enter the Stock on hand amount to use when no Stock field number is entered."
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(352, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(128, 24)
        Me.Label27.TabIndex = 122
        Me.Label27.Text = "On Order"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OnOrderBox
        '
        Me.OnOrderBox.BackColor = System.Drawing.Color.White
        Me.OnOrderBox.Location = New System.Drawing.Point(482, 171)
        Me.OnOrderBox.MaxLength = 2
        Me.OnOrderBox.Name = "OnOrderBox"
        Me.OnOrderBox.Size = New System.Drawing.Size(34, 22)
        Me.OnOrderBox.TabIndex = 22
        Me.OnOrderBox.Tag = "Enter the field number of the Stock on order amount in the import file, or " & _
            "leave blank to use the default amount."
        Me.OnOrderBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(520, 170)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 24)
        Me.Label17.TabIndex = 123
        Me.Label17.Text = "Default"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfOnOrderBox
        '
        Me.dfOnOrderBox.BackColor = System.Drawing.Color.White
        Me.dfOnOrderBox.Location = New System.Drawing.Point(592, 171)
        Me.dfOnOrderBox.MaxLength = 6
        Me.dfOnOrderBox.Name = "dfOnOrderBox"
        Me.dfOnOrderBox.Size = New System.Drawing.Size(90, 22)
        Me.dfOnOrderBox.TabIndex = 23
        Me.dfOnOrderBox.Tag = "Enter the Stock on order amount to use when no On Order field number is entered."
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(352, 194)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(128, 24)
        Me.Label24.TabIndex = 124
        Me.Label24.Text = "Per Pack"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PackBox
        '
        Me.PackBox.BackColor = System.Drawing.Color.White
        Me.PackBox.Location = New System.Drawing.Point(482, 195)
        Me.PackBox.MaxLength = 2
        Me.PackBox.Name = "PackBox"
        Me.PackBox.Size = New System.Drawing.Size(34, 22)
        Me.PackBox.TabIndex = 24
        Me.PackBox.Tag = "Enter the field number of the unit in a pack amount in the import file, or " & _
            "leave blank to use the default amount."
        Me.PackBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(520, 194)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 24)
        Me.Label21.TabIndex = 125
        Me.Label21.Text = "Default"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfPackBox
        '
        Me.dfPackBox.BackColor = System.Drawing.Color.White
        Me.dfPackBox.Location = New System.Drawing.Point(592, 195)
        Me.dfPackBox.MaxLength = 6
        Me.dfPackBox.Name = "dfPackBox"
        Me.dfPackBox.Size = New System.Drawing.Size(90, 22)
        Me.dfPackBox.TabIndex = 25
        Me.dfPackBox.Tag = "Enter the unit in a pack amount to use when no Per Pack field number is entered."
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(352, 218)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(128, 24)
        Me.Label13.TabIndex = 126
        Me.Label13.Text = "Normally Held"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Normbox
        '
        Me.Normbox.BackColor = System.Drawing.Color.White
        Me.Normbox.Location = New System.Drawing.Point(482, 219)
        Me.Normbox.MaxLength = 2
        Me.Normbox.Name = "Normbox"
        Me.Normbox.Size = New System.Drawing.Size(34, 22)
        Me.Normbox.TabIndex = 26
        Me.Normbox.Tag = "Enter the field number of the Normally held amount in the import file, or leave " & _
            "blank to use the default amount."
        Me.Normbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(520, 218)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 24)
        Me.Label20.TabIndex = 127
        Me.Label20.Text = "Default"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfNormbox
        '
        Me.dfNormbox.BackColor = System.Drawing.Color.White
        Me.dfNormbox.Location = New System.Drawing.Point(592, 219)
        Me.dfNormbox.MaxLength = 6
        Me.dfNormbox.Name = "dfNormbox"
        Me.dfNormbox.Size = New System.Drawing.Size(90, 22)
        Me.dfNormbox.TabIndex = 27
        Me.dfNormbox.Tag = "Enter the Normally held amount to use when no Normally Held field number is " & _
            "entered."
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(352, 242)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(128, 24)
        Me.Label26.TabIndex = 128
        Me.Label26.Text = "Re-Order At"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ReOrderBox
        '
        Me.ReOrderBox.BackColor = System.Drawing.Color.White
        Me.ReOrderBox.Location = New System.Drawing.Point(482, 243)
        Me.ReOrderBox.MaxLength = 2
        Me.ReOrderBox.Name = "ReOrderBox"
        Me.ReOrderBox.Size = New System.Drawing.Size(34, 22)
        Me.ReOrderBox.TabIndex = 28
        Me.ReOrderBox.Tag = "Enter the field number of the Re-order at amount in the import file, or leave " & _
            "blank to use the default amount."
        Me.ReOrderBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(520, 242)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(70, 24)
        Me.Label16.TabIndex = 129
        Me.Label16.Text = "Default"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfReOrderBox
        '
        Me.dfReOrderBox.BackColor = System.Drawing.Color.White
        Me.dfReOrderBox.Location = New System.Drawing.Point(592, 243)
        Me.dfReOrderBox.MaxLength = 6
        Me.dfReOrderBox.Name = "dfReOrderBox"
        Me.dfReOrderBox.Size = New System.Drawing.Size(90, 22)
        Me.dfReOrderBox.TabIndex = 29
        Me.dfReOrderBox.Tag = "Enter the amount of stock at which to re-order to use when no Re-Order field " & _
            "number is entered."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(352, 266)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(128, 24)
        Me.Label14.TabIndex = 130
        Me.Label14.Text = "Bin Location"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BinBox
        '
        Me.BinBox.BackColor = System.Drawing.Color.White
        Me.BinBox.Location = New System.Drawing.Point(482, 267)
        Me.BinBox.MaxLength = 2
        Me.BinBox.Name = "BinBox"
        Me.BinBox.Size = New System.Drawing.Size(34, 22)
        Me.BinBox.TabIndex = 30
        Me.BinBox.Tag = "Enter the field number of the Bin location in the import file, or leave blank " & _
            "to use the default bin location."
        Me.BinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(520, 266)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 24)
        Me.Label38.TabIndex = 131
        Me.Label38.Text = "Default"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfBinBox
        '
        Me.dfBinBox.BackColor = System.Drawing.Color.White
        Me.dfBinBox.Location = New System.Drawing.Point(592, 267)
        Me.dfBinBox.MaxLength = 6
        Me.dfBinBox.Name = "dfBinBox"
        Me.dfBinBox.Size = New System.Drawing.Size(90, 22)
        Me.dfBinBox.TabIndex = 31
        Me.dfBinBox.Tag = "Enter the Bin location to use when no Bin field number is entered."
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(352, 290)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(128, 24)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "Supplier No."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'supplierbox
        '
        Me.supplierbox.BackColor = System.Drawing.Color.White
        Me.supplierbox.Location = New System.Drawing.Point(482, 291)
        Me.supplierbox.MaxLength = 2
        Me.supplierbox.Name = "supplierbox"
        Me.supplierbox.Size = New System.Drawing.Size(34, 22)
        Me.supplierbox.TabIndex = 32
        Me.supplierbox.Tag = "Enter the field number of the Supplier act number in the import file, or leave " & _
            "blank to use the default supplier."
        Me.supplierbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(520, 290)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(70, 24)
        Me.Label44.TabIndex = 133
        Me.Label44.Text = "Default"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'supLabel
        '
        Me.supLabel.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.supLabel.Location = New System.Drawing.Point(592, 291)
        Me.supLabel.MaxLength = 5
        Me.supLabel.Name = "supLabel"
        Me.supLabel.ReadOnly = True
        Me.supLabel.Size = New System.Drawing.Size(44, 22)
        Me.supLabel.TabIndex = 70
        Me.supLabel.TabStop = False
        Me.supLabel.Tag = "The Supplier act number used when no Supplier field number is entered.  Use the " & _
            "list button to pick it."
        '
        'listsuppBut
        '
        Me.listsuppBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.listsuppBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.listsuppBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.listsuppBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listsuppBut.Location = New System.Drawing.Point(638, 289)
        Me.listsuppBut.Name = "listsuppBut"
        Me.listsuppBut.Size = New System.Drawing.Size(44, 26)
        Me.listsuppBut.TabIndex = 33
        Me.listsuppBut.Tag = "Click to pick the default Supplier act number from the list."
        Me.listsuppBut.Text = "&List"
        Me.listsuppBut.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(352, 314)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(128, 24)
        Me.Label19.TabIndex = 134
        Me.Label19.Text = "Category No."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Catbox
        '
        Me.Catbox.BackColor = System.Drawing.Color.White
        Me.Catbox.Location = New System.Drawing.Point(482, 315)
        Me.Catbox.MaxLength = 2
        Me.Catbox.Name = "Catbox"
        Me.Catbox.Size = New System.Drawing.Size(34, 22)
        Me.Catbox.TabIndex = 34
        Me.Catbox.Tag = "Enter the field number of the Category number in the import file, or leave " & _
            "blank to use the default category."
        Me.Catbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(520, 314)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(70, 24)
        Me.Label45.TabIndex = 135
        Me.Label45.Text = "Default"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'catLabel
        '
        Me.catLabel.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.catLabel.Location = New System.Drawing.Point(592, 315)
        Me.catLabel.MaxLength = 3
        Me.catLabel.Name = "catLabel"
        Me.catLabel.ReadOnly = True
        Me.catLabel.Size = New System.Drawing.Size(44, 22)
        Me.catLabel.TabIndex = 71
        Me.catLabel.TabStop = False
        Me.catLabel.Tag = "The Category number used when no Category field number is entered.  Use the " & _
            "list button to pick it."
        '
        'listCatBut
        '
        Me.listCatBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.listCatBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.listCatBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.listCatBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.listCatBut.Location = New System.Drawing.Point(638, 313)
        Me.listCatBut.Name = "listCatBut"
        Me.listCatBut.Size = New System.Drawing.Size(44, 26)
        Me.listCatBut.TabIndex = 35
        Me.listCatBut.Tag = "Click to pick the default Category number from the list."
        Me.listCatBut.Text = "L&ist"
        Me.listCatBut.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(352, 338)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 24)
        Me.Label18.TabIndex = 136
        Me.Label18.Text = "Picture Name"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox
        '
        Me.PictureBox.BackColor = System.Drawing.Color.White
        Me.PictureBox.Location = New System.Drawing.Point(482, 339)
        Me.PictureBox.MaxLength = 2
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(34, 22)
        Me.PictureBox.TabIndex = 36
        Me.PictureBox.Tag = "Enter the field number of the Picture name in the import file, or leave blank " & _
            "for no picture."
        Me.PictureBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'noteLabel
        '
        Me.noteLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.noteLabel.Location = New System.Drawing.Point(8, 390)
        Me.noteLabel.Name = "noteLabel"
        Me.noteLabel.Size = New System.Drawing.Size(128, 24)
        Me.noteLabel.TabIndex = 137
        Me.noteLabel.Text = "Notes"
        Me.noteLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NoteBox
        '
        Me.NoteBox.BackColor = System.Drawing.Color.White
        Me.NoteBox.Location = New System.Drawing.Point(138, 391)
        Me.NoteBox.MaxLength = 2
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Size = New System.Drawing.Size(34, 22)
        Me.NoteBox.TabIndex = 37
        Me.NoteBox.Tag = "Enter the field number of the Notes in the import file, or leave blank to use " & _
            "the default note."
        Me.NoteBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(176, 390)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 24)
        Me.Label36.TabIndex = 138
        Me.Label36.Text = "Default"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dfNoteBox
        '
        Me.dfNoteBox.BackColor = System.Drawing.Color.White
        Me.dfNoteBox.Location = New System.Drawing.Point(248, 391)
        Me.dfNoteBox.MaxLength = 50
        Me.dfNoteBox.Name = "dfNoteBox"
        Me.dfNoteBox.Size = New System.Drawing.Size(434, 22)
        Me.dfNoteBox.TabIndex = 38
        Me.dfNoteBox.Tag = "Enter the note to use when no Notes field number is entered, in 50 letters or " & _
            "less."
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(8, 98)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(164, 22)
        Me.Label47.TabIndex = 139
        Me.Label47.Text = "Field Number in File"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(176, 98)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(162, 22)
        Me.Label48.TabIndex = 140
        Me.Label48.Text = "Default if no Field"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(352, 98)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(164, 22)
        Me.Label42.TabIndex = 141
        Me.Label42.Text = "Field Number in File"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(520, 98)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(162, 22)
        Me.Label43.TabIndex = 142
        Me.Label43.Text = "Default if no Field"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stockAddCk
        '
        Me.stockAddCk.AutoSize = True
        Me.stockAddCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.stockAddCk.Location = New System.Drawing.Point(16, 438)
        Me.stockAddCk.Name = "stockAddCk"
        Me.stockAddCk.Size = New System.Drawing.Size(170, 20)
        Me.stockAddCk.TabIndex = 39
        Me.stockAddCk.Tag = "Tick to add the value of the imported parts to stock reports.  Untick for " & _
            "labour or services or for parts not held in stock."
        Me.stockAddCk.Text = "Add to stock &value"
        Me.stockAddCk.UseVisualStyleBackColor = False
        '
        'minStockCk
        '
        Me.minStockCk.AutoSize = True
        Me.minStockCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.minStockCk.Location = New System.Drawing.Point(16, 458)
        Me.minStockCk.Name = "minStockCk"
        Me.minStockCk.Size = New System.Drawing.Size(210, 20)
        Me.minStockCk.TabIndex = 40
        Me.minStockCk.Tag = "Tick to stop the imported parts from going into negative quantities."
        Me.minStockCk.Text = "Set Mi&n stock value to 0"
        Me.minStockCk.UseVisualStyleBackColor = False
        '
        'MustHaveCk
        '
        Me.MustHaveCk.AutoSize = True
        Me.MustHaveCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.MustHaveCk.Location = New System.Drawing.Point(16, 478)
        Me.MustHaveCk.Name = "MustHaveCk"
        Me.MustHaveCk.Size = New System.Drawing.Size(140, 20)
        Me.MustHaveCk.TabIndex = 41
        Me.MustHaveCk.Tag = "Tick to STOP the imported parts from being sold if their Quantity is less then " & _
            "1 when they are scanned."
        Me.MustHaveCk.Text = "&Must have stock"
        Me.MustHaveCk.UseVisualStyleBackColor = False
        '
        'HireCk
        '
        Me.HireCk.AutoSize = True
        Me.HireCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.HireCk.Location = New System.Drawing.Point(16, 498)
        Me.HireCk.Name = "HireCk"
        Me.HireCk.Size = New System.Drawing.Size(100, 20)
        Me.HireCk.TabIndex = 42
        Me.HireCk.Tag = "Tick to Tag the imported parts as hire items."
        Me.HireCk.Text = "&Hire item"
        Me.HireCk.UseVisualStyleBackColor = False
        '
        'TempTagCk
        '
        Me.TempTagCk.AutoSize = True
        Me.TempTagCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.TempTagCk.Location = New System.Drawing.Point(16, 518)
        Me.TempTagCk.Name = "TempTagCk"
        Me.TempTagCk.Size = New System.Drawing.Size(160, 20)
        Me.TempTagCk.TabIndex = 43
        Me.TempTagCk.Tag = "Tick to tag the imported parts as temporary held parts."
        Me.TempTagCk.Text = "Tag as Temporar&y"
        Me.TempTagCk.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(8, 420)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(330, 124)
        Me.Label28.TabIndex = 143
        Me.Label28.Text = "Options for all imported parts"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'AskQutCk
        '
        Me.AskQutCk.AutoSize = True
        Me.AskQutCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskQutCk.Location = New System.Drawing.Point(360, 438)
        Me.AskQutCk.Name = "AskQutCk"
        Me.AskQutCk.Size = New System.Drawing.Size(160, 20)
        Me.AskQutCk.TabIndex = 44
        Me.AskQutCk.Tag = "Tick to ask for the Quantity when an imported part is scanned."
        Me.AskQutCk.Text = "Ask for &Quantity."
        Me.AskQutCk.UseVisualStyleBackColor = False
        '
        'AskPriceCk
        '
        Me.AskPriceCk.AutoSize = True
        Me.AskPriceCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskPriceCk.Location = New System.Drawing.Point(360, 458)
        Me.AskPriceCk.Name = "AskPriceCk"
        Me.AskPriceCk.Size = New System.Drawing.Size(130, 20)
        Me.AskPriceCk.TabIndex = 45
        Me.AskPriceCk.Tag = "Tick to ask for the Price when an imported part is scanned."
        Me.AskPriceCk.Text = "As&k for Price."
        Me.AskPriceCk.UseVisualStyleBackColor = False
        '
        'AskDisCk
        '
        Me.AskDisCk.AutoSize = True
        Me.AskDisCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskDisCk.Location = New System.Drawing.Point(360, 478)
        Me.AskDisCk.Name = "AskDisCk"
        Me.AskDisCk.Size = New System.Drawing.Size(150, 20)
        Me.AskDisCk.TabIndex = 46
        Me.AskDisCk.Tag = "Tick to ask for a Discount percentage when an imported part is scanned."
        Me.AskDisCk.Text = "Ask for &Discount."
        Me.AskDisCk.UseVisualStyleBackColor = False
        '
        'AskCostAtCk
        '
        Me.AskCostAtCk.AutoSize = True
        Me.AskCostAtCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.AskCostAtCk.Location = New System.Drawing.Point(360, 498)
        Me.AskCostAtCk.Name = "AskCostAtCk"
        Me.AskCostAtCk.Size = New System.Drawing.Size(140, 20)
        Me.AskCostAtCk.TabIndex = 47
        Me.AskCostAtCk.Tag = "Tick to ask for a price to work out the Quantity when an imported part is " & _
            "scanned."
        Me.AskCostAtCk.Text = "&Ask for Cost of."
        Me.AskCostAtCk.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(352, 420)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(196, 100)
        Me.Label31.TabIndex = 144
        Me.Label31.Text = "Scan Options"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(352, 526)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(338, 38)
        Me.Label37.TabIndex = 145
        Me.Label37.Text = "Put the field numbers shown in the list into the boxes.  Leave a box blank to " & _
            "use its default."
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(700, 6)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(276, 22)
        Me.Label46.TabIndex = 146
        Me.Label46.Text = "Fields in the first record"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fieldsList
        '
        Me.fieldsList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.fieldsList.FullRowSelect = True
        Me.fieldsList.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.fieldsList.HideSelection = False
        Me.fieldsList.Location = New System.Drawing.Point(700, 30)
        Me.fieldsList.MultiSelect = False
        Me.fieldsList.Name = "fieldsList"
        Me.fieldsList.Size = New System.Drawing.Size(276, 394)
        Me.fieldsList.TabIndex = 48
        Me.fieldsList.Tag = "The fields of the first record in the import file, with their field numbers."
        Me.fieldsList.UseCompatibleStateImageBehavior = False
        Me.fieldsList.View = System.Windows.Forms.View.Details
        Me.fieldsList.VirtualMode = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Field No. - Text"
        Me.ColumnHeader1.Width = 255
        '
        'GSTCk
        '
        Me.GSTCk.AutoSize = True
        Me.GSTCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.GSTCk.Checked = True
        Me.GSTCk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.GSTCk.Location = New System.Drawing.Point(708, 448)
        Me.GSTCk.Name = "GSTCk"
        Me.GSTCk.Size = New System.Drawing.Size(230, 20)
        Me.GSTCk.TabIndex = 49
        Me.GSTCk.Tag = "Tick to select G.S.Tax( tax on sell )  or  untick for Sales Tax ( tax on buy )"
        Me.GSTCk.Text = "&G.S.T  ( untick for Sales Tax )"
        Me.GSTCk.UseVisualStyleBackColor = False
        '
        'costTaxCK
        '
        Me.costTaxCK.AutoSize = True
        Me.costTaxCK.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.costTaxCK.Location = New System.Drawing.Point(708, 468)
        Me.costTaxCK.Name = "costTaxCK"
        Me.costTaxCK.Size = New System.Drawing.Size(220, 20)
        Me.costTaxCK.TabIndex = 50
        Me.costTaxCK.Tag = "Tick if the Buy and Cost prices in the import file include tax, the tax is then " & _
            "taken off them."
        Me.costTaxCK.Text = "B&uy/Cost prices include tax"
        Me.costTaxCK.UseVisualStyleBackColor = False
        '
        'sellTaxCk
        '
        Me.sellTaxCk.AutoSize = True
        Me.sellTaxCk.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.sellTaxCk.Location = New System.Drawing.Point(708, 488)
        Me.sellTaxCk.Name = "sellTaxCk"
        Me.sellTaxCk.Size = New System.Drawing.Size(230, 20)
        Me.sellTaxCk.TabIndex = 51
        Me.sellTaxCk.Tag = "Tick to add tax to the sell prices read from fields of the import file."
        Me.sellTaxCk.Text = "Add tax to field sell p&rices"
        Me.sellTaxCk.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(700, 430)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(276, 78)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Tax Options"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'okbut
        '
        Me.okbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.okbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.okbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.okbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okbut.Location = New System.Drawing.Point(700, 516)
        Me.okbut.Name = "okbut"
        Me.okbut.Size = New System.Drawing.Size(88, 48)
        Me.okbut.TabIndex = 52
        Me.okbut.Tag = "Click to save this import setup under the Stock File Name."
        Me.okbut.Text = "&Save Setup"
        Me.okbut.UseVisualStyleBackColor = False
        '
        'ImportBut
        '
        Me.ImportBut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.ImportBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.ImportBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.ImportBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportBut.Location = New System.Drawing.Point(794, 516)
        Me.ImportBut.Name = "ImportBut"
        Me.ImportBut.Size = New System.Drawing.Size(88, 48)
        Me.ImportBut.TabIndex = 53
        Me.ImportBut.Tag = "Click to import the file.  NOTE this replaces the stock file of this name if " & _
            "there is one."
        Me.ImportBut.Text = "Im&port"
        Me.ImportBut.UseVisualStyleBackColor = False
        '
        'exitbut
        '
        Me.exitbut.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.exitbut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.exitbut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Honeydew
        Me.exitbut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitbut.Location = New System.Drawing.Point(888, 516)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(88, 48)
        Me.exitbut.TabIndex = 54
        Me.exitbut.Tag = "Click to exit without importing."
        Me.exitbut.Text = "E&xit"
        Me.exitbut.UseVisualStyleBackColor = False
        '
        'recordPanel
        '
        Me.recordPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(165, Byte), Integer))
        Me.recordPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.recordPanel.Controls.Add(Me.countbox)
        Me.recordPanel.Controls.Add(Me.Label50)
        Me.recordPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.recordPanel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.recordPanel.Location = New System.Drawing.Point(554, 483)
        Me.recordPanel.Name = "recordPanel"
        Me.recordPanel.Size = New System.Drawing.Size(136, 76)
        Me.recordPanel.TabIndex = 4
        Me.recordPanel.Visible = False
        '
        'countbox
        '
        Me.countbox.BackColor = System.Drawing.Color.White
        Me.countbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.countbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.countbox.Location = New System.Drawing.Point(7, 32)
        Me.countbox.Name = "countbox"
        Me.countbox.Size = New System.Drawing.Size(120, 32)
        Me.countbox.TabIndex = 1
        Me.countbox.Text = "0"
        Me.countbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(0, 4)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(134, 24)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Records Imported"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FileListBox
        '
        Me.FileListBox.BackColor = System.Drawing.Color.White
        Me.FileListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileListBox.FormattingEnabled = True
        Me.FileListBox.Location = New System.Drawing.Point(224, 112)
        Me.FileListBox.Name = "FileListBox"
        Me.FileListBox.Pattern = "*.pbi"
        Me.FileListBox.Size = New System.Drawing.Size(220, 276)
        Me.FileListBox.TabIndex = 3
        Me.FileListBox.Tag = "Double click or press Enter on a saved import setup to load it."
        Me.FileListBox.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Importform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(984, 660)
        Me.ControlBox = False
        Me.Controls.Add(Me.FileListBox)
        Me.Controls.Add(Me.recordPanel)
        Me.Controls.Add(Me.mainpanel)
        Me.Controls.Add(Me.topPanel)
        Me.Controls.Add(Me.botPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.KeyPreview = True
        Me.Name = "Importform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Import Stock"
        Me.topPanel.ResumeLayout(False)
        Me.topbutpanel.ResumeLayout(False)
        Me.botPanel.ResumeLayout(False)
        Me.mainpanel.ResumeLayout(False)
        Me.mainpanel.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.recordPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
