<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class docmanform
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

    Friend WithEvents listNameLabel As System.Windows.Forms.Label
    Friend WithEvents docList As System.Windows.Forms.ListBox
    Friend WithEvents addBut As System.Windows.Forms.Button
    Friend WithEvents openBut As System.Windows.Forms.Button
    Friend WithEvents removeBut As System.Windows.Forms.Button
    Friend WithEvents exitBut As System.Windows.Forms.Button
    Friend WithEvents helpbox As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.listNameLabel = New System.Windows.Forms.Label
        Me.docList = New System.Windows.Forms.ListBox
        Me.addBut = New System.Windows.Forms.Button
        Me.openBut = New System.Windows.Forms.Button
        Me.removeBut = New System.Windows.Forms.Button
        Me.exitBut = New System.Windows.Forms.Button
        Me.helpbox = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SuspendLayout()
        '
        'listNameLabel
        '
        Me.listNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listNameLabel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.listNameLabel.Location = New System.Drawing.Point(12, 9)
        Me.listNameLabel.Name = "listNameLabel"
        Me.listNameLabel.Size = New System.Drawing.Size(396, 20)
        Me.listNameLabel.TabIndex = 5
        Me.listNameLabel.Tag = "The part these documents belong to."
        Me.listNameLabel.Text = "For"
        '
        'docList
        '
        Me.docList.BackColor = System.Drawing.Color.White
        Me.docList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.docList.IntegralHeight = False
        Me.docList.Location = New System.Drawing.Point(12, 32)
        Me.docList.Name = "docList"
        Me.docList.Size = New System.Drawing.Size(396, 240)
        Me.docList.Sorted = True
        Me.docList.TabIndex = 0
        Me.docList.Tag = "The documents kept for this part. Double click one to open it."
        '
        'addBut
        '
        Me.addBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.addBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.addBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.addBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.addBut.Location = New System.Drawing.Point(12, 280)
        Me.addBut.Name = "addBut"
        Me.addBut.Size = New System.Drawing.Size(90, 28)
        Me.addBut.TabIndex = 1
        Me.addBut.Tag = "Click to pick a file and copy it into this part's documents."
        Me.addBut.Text = "&Add"
        '
        'openBut
        '
        Me.openBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.openBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.openBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.openBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.openBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.openBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.openBut.Location = New System.Drawing.Point(114, 280)
        Me.openBut.Name = "openBut"
        Me.openBut.Size = New System.Drawing.Size(90, 28)
        Me.openBut.TabIndex = 2
        Me.openBut.Tag = "Click to open the highlighted document."
        Me.openBut.Text = "&Open"
        '
        'removeBut
        '
        Me.removeBut.FlatAppearance.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.removeBut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Goldenrod
        Me.removeBut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.removeBut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.removeBut.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.removeBut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.removeBut.Location = New System.Drawing.Point(216, 280)
        Me.removeBut.Name = "removeBut"
        Me.removeBut.Size = New System.Drawing.Size(90, 28)
        Me.removeBut.TabIndex = 3
        Me.removeBut.Tag = "Click to delete the highlighted document from this part."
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
        Me.exitBut.Location = New System.Drawing.Point(318, 280)
        Me.exitBut.Name = "exitBut"
        Me.exitBut.Size = New System.Drawing.Size(90, 28)
        Me.exitBut.TabIndex = 4
        Me.exitBut.Tag = "Click or press Esc to return."
        Me.exitBut.Text = "E&xit"
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.helpbox.ForeColor = System.Drawing.Color.Black
        Me.helpbox.Location = New System.Drawing.Point(12, 316)
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(396, 20)
        Me.helpbox.TabIndex = 6
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        '
        'docmanform
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(420, 344)
        Me.Controls.Add(Me.listNameLabel)
        Me.Controls.Add(Me.docList)
        Me.Controls.Add(Me.addBut)
        Me.Controls.Add(Me.openBut)
        Me.Controls.Add(Me.removeBut)
        Me.Controls.Add(Me.exitBut)
        Me.Controls.Add(Me.helpbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "docmanform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Part Documents"
        Me.ResumeLayout(False)

    End Sub
End Class
