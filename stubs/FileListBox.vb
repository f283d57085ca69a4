' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FileListBox (the VB6 compatibility library, not on this machine).
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox
        Private mPath As String = ""
        Private mPattern As String = "*.*"

        ' Folder to list; "" means the current working directory.
        Public Property Path As String
            Get
                Return mPath
            End Get
            Set(ByVal value As String)
                mPath = value
                Refresh()
            End Set
        End Property

        ' Wildcards such as "*.pbf", several separated by ";", matched without regard to case.
        Public Property Pattern As String
            Get
                Return mPattern
            End Get
            Set(ByVal value As String)
                mPattern = value
                Refresh()
            End Set
        End Property

        ' Reads the folder again.
        Public Overrides Sub Refresh()
            Dim folder As String = If(mPath = "", System.IO.Directory.GetCurrentDirectory(), mPath)
            Dim names As New List(Of String)
            If System.IO.Directory.Exists(folder) Then
                ' Every file is listed, hidden and system ones included, unlike the VB6
                ' FileListBox, which leaves those out unless its Hidden or System property is set.
                For Each f As String In System.IO.Directory.GetFiles(folder)
                    Dim name As String = System.IO.Path.GetFileName(f)
                    For Each p As String In mPattern.Split(";"c)
                        p = Trim(p)
                        If p = "*.*" Then p = "*"
                        If p <> "" AndAlso LCase(name) Like LCase(p) Then
                            names.Add(name)
                            Exit For
                        End If
                    Next
                Next
            End If
            names.Sort(StringComparer.OrdinalIgnoreCase)
            Items.Clear()
            Items.AddRange(names.ToArray())
            MyBase.Refresh()
        End Sub
    End Class
End Namespace
