' Declares the controls and per-instance state of a Windows Forms window for entering a part
' record. It holds text boxes for prices, percentages, tax amounts, stock, bin, pack and link
' details, check boxes for per-item flags, buttons, a picture view, a timer and a set of print
' options. The constructor runs InitializeComponent, and Dispose releases the components container
' before the base form is torn down.
Imports System.Math
Imports System.ComponentModel
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is a Friend WithEvents field, so other code in the same assembly can read or
    ''' replace it. Assigning a new instance moves any Handles-bound event procedures onto that
    ''' instance.
    ''' </summary>
    Friend WithEvents Tradebox As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ReOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents OnOrderBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Despite its name, this field is a TextBox; the image control is Pictureview, declared
    ''' further down.
    ''' </summary>
    Friend WithEvents PictureBox As System.Windows.Forms.TextBox
    Friend WithEvents pointsBox As System.Windows.Forms.TextBox
    Friend WithEvents BuildBut As System.Windows.Forms.Button
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents listCatBut As System.Windows.Forms.Button
    Friend WithEvents GSTCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RetailPerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TradePerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents WSalePerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TaxRBox As System.Windows.Forms.TextBox
    Friend WithEvents TaxTBox As System.Windows.Forms.TextBox
    Friend WithEvents Taxwbox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' dateBox is a plain TextBox, so any date in it is free text, not a validated DateTime.
    ''' </summary>
    Friend WithEvents dateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents RollbackCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskQutCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskCostCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskDisCk As System.Windows.Forms.CheckBox
    Friend WithEvents AskPriceCk As System.Windows.Forms.CheckBox
    Friend WithEvents PackBox As System.Windows.Forms.TextBox
    Friend WithEvents BinBox As System.Windows.Forms.TextBox
    Friend WithEvents TempTagCk As System.Windows.Forms.CheckBox
    Friend WithEvents DontPrnRetailCk As System.Windows.Forms.CheckBox
    Friend WithEvents HireCk As System.Windows.Forms.CheckBox
    Friend WithEvents OnHireCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents addvaluebox As System.Windows.Forms.TextBox
    Friend WithEvents Pictureview As System.Windows.Forms.PictureBox
    Friend WithEvents listsuppBut As System.Windows.Forms.Button
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents LinkQtyBox As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LinkPartnumBox As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' catLabel and supLabel are TextBoxes, not Labels, so the user can edit them unless ReadOnly
    ''' or Enabled is set on them.
    ''' </summary>
    Friend WithEvents catLabel As System.Windows.Forms.TextBox
    Friend WithEvents supLabel As System.Windows.Forms.TextBox
    Friend WithEvents LinkrecnumBox As System.Windows.Forms.TextBox
    Friend WithEvents PictBut As System.Windows.Forms.Button
    Friend WithEvents OkNextBut As System.Windows.Forms.Button
    Friend WithEvents OkCOPYBut As System.Windows.Forms.Button
    Friend WithEvents MustHaveCk As System.Windows.Forms.CheckBox
    Friend WithEvents BuildCk As System.Windows.Forms.CheckBox
    Friend WithEvents repLabel As System.Windows.Forms.Label
    Friend WithEvents TaxBBox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents BulkPerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents bulkBox As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents buyBox As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents savenote As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a Windows Forms Timer, so its Tick events run on the UI thread. It raises nothing
    ''' until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents linknameLabel As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents minStkCk As System.Windows.Forms.CheckBox
    Friend WithEvents instocklabel As System.Windows.Forms.Label
    Friend WithEvents addQutBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The buttons and check boxes declared from here through bOrdBox are separate fields; being
    ''' declared next to PrintPanel does not make them its children.
    ''' </summary>
    Friend WithEvents PrintPanel As System.Windows.Forms.Panel
    Friend WithEvents exitPrnBut As System.Windows.Forms.Button
    Friend WithEvents printBut1 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents letterheadCk As System.Windows.Forms.CheckBox
    Friend WithEvents wholesaleCk As System.Windows.Forms.CheckBox
    Friend WithEvents RetailCk As System.Windows.Forms.CheckBox
    Friend WithEvents TradeCk As System.Windows.Forms.CheckBox
    Friend WithEvents bulkCk As System.Windows.Forms.CheckBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents bOrdBox As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both Integer fields start at 0 when the form is built, because numeric fields default to
    ''' zero.
    ''' </summary>
    Private stopCk As Integer
    Private nopartnum As Integer
    ''' <summary>
    ''' These Decimal fields start at 0 until code assigns them. Decimal stores base-10 amounts
    ''' exactly, so a value such as 0.10 does not pick up binary rounding error.
    ''' </summary>
    Private OLDTAX As Decimal
    Private OLDBUY As Decimal
    Private OLDCOST As Decimal

    ''' <summary>
    ''' These seven Decimal fields also start at zero. Each form instance has its own copy, so two
    ''' open forms never share them.
    ''' </summary>
    Private Buy2 As Decimal
    Private Price2 As Decimal
    Private Points2 As Decimal
    Private wSale2 As Decimal
    Private Trade2 As Decimal
    Private Retail2 As Decimal
    Private bulk2 As Decimal

    ''' <summary>
    ''' DebuggerNonUserCode makes the debugger step over this constructor when Just My Code is
    ''' enabled. Every WithEvents field is Nothing until InitializeComponent assigns it, so no
    ''' control can be used before this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not during finalization, and only
        ' then are managed components released. AndAlso skips components.Dispose when the
        ' container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own resources are released even when
        ' components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
