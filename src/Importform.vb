Imports Stock.other.Config
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Math
Imports Stock.ClassModule
Imports Stock.Form1
Imports stock.Printing
Imports Stock.MainMenu


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Importform
    Inherits System.Windows.Forms.Form

    Private currentdirectory As String
    ''' <summary>
    ''' Starts as one space, not Nothing or an empty string, so a String.IsNullOrEmpty check will
    ''' not treat it as unset.
    ''' </summary>
    Private myDocumentsPath As String = " "
    Private newfile As String
    Private delimit As Integer = 44
    Private rowsSinceShown As Integer

    ''' <summary>
    ''' Every control field below stays Nothing until InitializeComponent runs, so code that touches
    ''' a control must come after that call in this constructor.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor has to run before anything else so that the form exists when
        ' the designer code adds controls to it.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed members are released only when disposing is True. When the finalizer calls this
        ' with False, the objects they refer to may already be finalized, so they must not be
        ' touched.
        If disposing Then
            ' The container stays Nothing when the designer created no components that need one,
            ' so it is checked before use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always called, whether or not disposing is True, so the base Form can free its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CrCk As System.Windows.Forms.CheckBox
End Class
