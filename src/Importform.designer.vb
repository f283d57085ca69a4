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
End Class
