<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class priceform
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

    Friend WithEvents C1Spell1 As C1Spell
    Friend WithEvents topLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FileListBox As Microsoft.VisualBasic.Compatibility.VB6.FileListBox
    Friend WithEvents openBut As System.Windows.Forms.Button
    Friend WithEvents ImportBut As System.Windows.Forms.Button
    Friend WithEvents exitbut As System.Windows.Forms.Button
    Friend WithEvents helpbox As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.C1Spell1 = New C1Spell
        Me.topLabel = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.FileListBox = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox
        Me.openBut = New System.Windows.Forms.Button
        Me.ImportBut = New System.Windows.Forms.Button
        Me.exitbut = New System.Windows.Forms.Button
        Me.helpbox = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'topLabel
        '
        Me.topLabel.BackColor = System.Drawing.Color.DarkGreen
        Me.topLabel.Dock = System.Windows.Forms.DockStyle.Top
        Me.topLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.topLabel.ForeColor = System.Drawing.Color.White
        Me.topLabel.Name = "topLabel"
        Me.topLabel.Size = New System.Drawing.Size(460, 30)
        Me.topLabel.Text = "  Price Book"
        Me.topLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Stock files"
        '
        'FileListBox
        '
        Me.FileListBox.Location = New System.Drawing.Point(20, 62)
        Me.FileListBox.Name = "FileListBox"
        Me.FileListBox.Pattern = "*.pbf"
        Me.FileListBox.Size = New System.Drawing.Size(260, 270)
        Me.FileListBox.TabIndex = 0
        Me.FileListBox.Tag = "Double click a stock file or press Enter to open its parts list."
        '
        'openBut
        '
        Me.openBut.Location = New System.Drawing.Point(300, 62)
        Me.openBut.Name = "openBut"
        Me.openBut.Size = New System.Drawing.Size(140, 40)
        Me.openBut.TabIndex = 1
        Me.openBut.Tag = "Click to open the parts list of the selected stock file."
        Me.openBut.Text = "&Open Stock File"
        '
        'ImportBut
        '
        Me.ImportBut.Location = New System.Drawing.Point(300, 112)
        Me.ImportBut.Name = "ImportBut"
        Me.ImportBut.Size = New System.Drawing.Size(140, 40)
        Me.ImportBut.TabIndex = 2
        Me.ImportBut.Tag = "Click to import a supplier's price file into a stock file."
        Me.ImportBut.Text = "&Import Price File"
        '
        'exitbut
        '
        Me.exitbut.Location = New System.Drawing.Point(300, 292)
        Me.exitbut.Name = "exitbut"
        Me.exitbut.Size = New System.Drawing.Size(140, 40)
        Me.exitbut.TabIndex = 3
        Me.exitbut.Tag = "Click to close the program."
        Me.exitbut.Text = "E&xit"
        '
        'helpbox
        '
        Me.helpbox.BackColor = System.Drawing.Color.Gainsboro
        Me.helpbox.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.helpbox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.helpbox.Name = "helpbox"
        Me.helpbox.Size = New System.Drawing.Size(460, 22)
        Me.helpbox.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'priceform
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(460, 370)
        Me.Controls.Add(Me.FileListBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.openBut)
        Me.Controls.Add(Me.ImportBut)
        Me.Controls.Add(Me.exitbut)
        Me.Controls.Add(Me.helpbox)
        Me.Controls.Add(Me.topLabel)
        Me.KeyPreview = True
        Me.Name = "priceform"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
