<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class catsuppform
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

    Friend WithEvents listLabel As System.Windows.Forms.Label
    Friend WithEvents catList As System.Windows.Forms.ListView
    Friend WithEvents numCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents nameCol As System.Windows.Forms.ColumnHeader
    Friend WithEvents okBut As System.Windows.Forms.Button
    Friend WithEvents exitBut As System.Windows.Forms.Button
    Friend WithEvents helpbox As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.listLabel = New System.Windows.Forms.Label
        Me.catList = New System.Windows.Forms.ListView
        Me.numCol = New System.Windows.Forms.ColumnHeader
        Me.nameCol = New System.Windows.Forms.ColumnHeader
        Me.okBut = New System.Windows.Forms.Button
        Me.exitBut = New System.Windows.Forms.Button
        Me.helpbox = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'listLabel
        '
        Me.listLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listLabel.Location = New System.Drawing.Point(12, 9)
        Me.listLabel.Name = "listLabel"
        Me.listLabel.Size = New System.Drawing.Size(296, 20)
        Me.listLabel.TabIndex = 3
        Me.listLabel.Tag = "Pick one from the list."
        Me.listLabel.Text = "Categories"
        '
        'catList
        '
        Me.catList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.numCol, Me.nameCol})
        Me.catList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.catList.FullRowSelect = True
        Me.catList.HideSelection = False
        Me.catList.Location = New System.Drawing.Point(12, 32)
        Me.catList.MultiSelect = False
        Me.catList.Name = "catList"
        Me.catList.Size = New System.Drawing.Size(296, 300)
        Me.catList.TabIndex = 0
        Me.catList.Tag = "Double click or press Enter to pick the highlighted one."
        Me.catList.UseCompatibleStateImageBehavior = False
        Me.catList.View = System.Windows.Forms.View.Details
        '
        'numCol
        '
        Me.numCol.Text = "No."
        Me.numCol.Width = 50
        '
        'nameCol
        '
        Me.nameCol.Text = "Name"
        Me.nameCol.Width = 220
        '
        'okBut
        '
        Me.okBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.okBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.okBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.okBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.okBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.okBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.okBut.Location = New System.Drawing.Point(12, 340)
        Me.okBut.Name = "okBut"
        Me.okBut.Size = New System.Drawing.Size(90, 28)
        Me.okBut.TabIndex = 1
        Me.okBut.Tag = "Click to take the highlighted one and return."
        Me.okBut.Text = "&Ok"
        '
        'exitBut
        '
        Me.exitBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.exitBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.exitBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.exitBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.exitBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitBut.Location = New System.Drawing.Point(218, 340)
        Me.exitBut.Name = "exitBut"
        Me.exitBut.Size = New System.Drawing.Size(90, 28)
        Me.exitBut.TabIndex = 2
        Me.exitBut.Tag = "Click or press Esc to return without picking."
        Me.exitBut.Text = "E&xit"
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(12, 376)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(296, 36)
        Me.helpbox.TabIndex = 4
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'catsuppform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(320, 420)
        Me.Controls.Add(Me.listLabel)
        Me.Controls.Add(Me.catList)
        Me.Controls.Add(Me.okBut)
        Me.Controls.Add(Me.exitBut)
        Me.Controls.Add(Me.helpbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "catsuppform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Categories"
        Me.ResumeLayout(False)

    End Sub
End Class
