<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class buildForm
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

    Friend WithEvents partLabel As System.Windows.Forms.Label
    Friend WithEvents buildList As System.Windows.Forms.ListView
    Friend WithEvents partCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents nameCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents qtyCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents partnumBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtyBox As System.Windows.Forms.TextBox
    Friend WithEvents addBut As System.Windows.Forms.Button
    Friend WithEvents removeBut As System.Windows.Forms.Button
    Friend WithEvents exitBut As System.Windows.Forms.Button
    Friend WithEvents helpbox As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.partLabel = New System.Windows.Forms.Label
        Me.buildList = New System.Windows.Forms.ListView
        Me.partCol = New System.Windows.Forms.ColumnHeader
        Me.nameCol = New System.Windows.Forms.ColumnHeader
        Me.qtyCol = New System.Windows.Forms.ColumnHeader
        Me.Label1 = New System.Windows.Forms.Label
        Me.partnumBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.qtyBox = New System.Windows.Forms.TextBox
        Me.addBut = New System.Windows.Forms.Button
        Me.removeBut = New System.Windows.Forms.Button
        Me.exitBut = New System.Windows.Forms.Button
        Me.helpbox = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'partLabel
        '
        Me.partLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.partLabel.Location = New System.Drawing.Point(12, 9)
        Me.partLabel.Name = "partLabel"
        Me.partLabel.Size = New System.Drawing.Size(456, 20)
        Me.partLabel.TabIndex = 9
        Me.partLabel.Tag = "The part that is made of the parts listed."
        Me.partLabel.Text = "Build list for"
        '
        'buildList
        '
        Me.buildList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.partCol, Me.nameCol, Me.qtyCol})
        Me.buildList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buildList.FullRowSelect = True
        Me.buildList.HideSelection = False
        Me.buildList.Location = New System.Drawing.Point(12, 32)
        Me.buildList.MultiSelect = False
        Me.buildList.Name = "buildList"
        Me.buildList.Size = New System.Drawing.Size(456, 240)
        Me.buildList.TabIndex = 5
        Me.buildList.Tag = "The parts and quantities that make up this part."
        Me.buildList.UseCompatibleStateImageBehavior = False
        Me.buildList.View = System.Windows.Forms.View.Details
        '
        'partCol
        '
        Me.partCol.Text = "Part No."
        Me.partCol.Width = 120
        '
        'nameCol
        '
        Me.nameCol.Text = "Description"
        Me.nameCol.Width = 260
        '
        'qtyCol
        '
        Me.qtyCol.Text = "Qty"
        Me.qtyCol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qtyCol.Width = 60
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Part number"
        '
        'partnumBox
        '
        Me.partnumBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.partnumBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.partnumBox.Location = New System.Drawing.Point(12, 300)
        Me.partnumBox.MaxLength = 15
        Me.partnumBox.Name = "partnumBox"
        Me.partnumBox.Size = New System.Drawing.Size(140, 22)
        Me.partnumBox.TabIndex = 0
        Me.partnumBox.Tag = "Enter the part number of a part of this file to add to the build list."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(160, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Quantity"
        '
        'qtyBox
        '
        Me.qtyBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtyBox.Location = New System.Drawing.Point(160, 300)
        Me.qtyBox.MaxLength = 8
        Me.qtyBox.Name = "qtyBox"
        Me.qtyBox.Size = New System.Drawing.Size(60, 22)
        Me.qtyBox.TabIndex = 1
        Me.qtyBox.Tag = "Enter how many of that part go into this part."
        Me.qtyBox.Text = "1"
        '
        'addBut
        '
        Me.addBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.addBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.addBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.addBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addBut.Location = New System.Drawing.Point(230, 297)
        Me.addBut.Name = "addBut"
        Me.addBut.Size = New System.Drawing.Size(70, 28)
        Me.addBut.TabIndex = 2
        Me.addBut.Tag = "Click to add the part and quantity to the build list."
        Me.addBut.Text = "&Add"
        '
        'removeBut
        '
        Me.removeBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.removeBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.removeBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.removeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.removeBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.removeBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.removeBut.Location = New System.Drawing.Point(314, 297)
        Me.removeBut.Name = "removeBut"
        Me.removeBut.Size = New System.Drawing.Size(70, 28)
        Me.removeBut.TabIndex = 3
        Me.removeBut.Tag = "Click to take the highlighted part off the build list."
        Me.removeBut.Text = "&Remove"
        '
        'exitBut
        '
        Me.exitBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.exitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.exitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.exitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitBut.Location = New System.Drawing.Point(398, 297)
        Me.exitBut.Name = "exitBut"
        Me.exitBut.Size = New System.Drawing.Size(70, 28)
        Me.exitBut.TabIndex = 4
        Me.exitBut.Tag = "Click or press Esc to return. Changes are already saved."
        Me.exitBut.Text = "E&xit"
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(12, 334)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(456, 20)
        Me.helpbox.TabIndex = 12
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'buildForm
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(480, 362)
        Me.Controls.Add(Me.partLabel)
        Me.Controls.Add(Me.buildList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.partnumBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qtyBox)
        Me.Controls.Add(Me.addBut)
        Me.Controls.Add(Me.removeBut)
        Me.Controls.Add(Me.exitBut)
        Me.Controls.Add(Me.helpbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "buildForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Build List"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
