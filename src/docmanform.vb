''' <summary>
''' Manages the document files kept for partrec0 in a folder of their own under NetPath. Adding
''' copies a chosen file into the folder and replaces a file of the same name. Removing deletes the
''' selected file after a yes/no question, and opening passes its full path to opendesktop. After
''' every show, add and remove, loadlist reads the folder again, and that also sets
''' partrec0.Documents0.
''' </summary>
Public Class docmanform

    ' The documents of partrec0 are the files of this folder.
    Private Function docfolder() As String
        ' The folder is named after the trimmed part number, so each part has its own folder.
        Return NetPath & "Documents/" & Trim(partrec0.partnum0) & "/"
    End Function

    ' Lists the folder again. Documents0 follows it, so it is right whenever the form closes.
    Private Sub loadlist()
        docList.Items.Clear()
        If IO.Directory.Exists(docfolder()) Then
            ' Only files directly in the folder are listed; subfolders are not shown.
            For Each f As String In IO.Directory.GetFiles(docfolder())
                docList.Items.Add(IO.Path.GetFileName(f))
            Next
        End If
        If docList.Items.Count > 0 Then
            partrec0.Documents0 = "1"
        Else
            partrec0.Documents0 = "0"
        End If
    End Sub

    Private Sub docmanform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = True Then loadlist()
    End Sub

    Private Sub addBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBut.Click
        ' The part form borrows this dialog for pictures, so its filter is set back here.
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' CreateDirectory does nothing if the folder exists, so a part's first document
            ' creates it here.
            IO.Directory.CreateDirectory(docfolder())
            ' The copy keeps the file's own name, and the True flag overwrites an earlier document
            ' with that name.
            IO.File.Copy(OpenFileDialog1.FileName, docfolder() & IO.Path.GetFileName(OpenFileDialog1.FileName), True)
        Catch ex As Exception
            MsgBox("The file could not be copied." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Documents")
        End Try
        ' The list is read again even after a failed copy, so it shows what is really in the
        ' folder.
        loadlist()
    End Sub

    Private Sub openBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openBut.Click, docList.DoubleClick
        If docList.SelectedIndex < 0 Then Exit Sub
        Try
            ' docList.Text is the selected file name. GetFullPath turns a relative NetPath into an
            ' absolute path against the current directory.
            opendesktop(IO.Path.GetFullPath(docfolder() & docList.Text))
        Catch
            MsgBox("The document " & docList.Text & " could not be opened.", MsgBoxStyle.Information, "Documents")
        End Try
    End Sub

    Private Sub removeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeBut.Click
        If docList.SelectedIndex < 0 Then Exit Sub
        If MsgBox("Remove " & docList.Text & " from this part ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Documents") <> MsgBoxResult.Yes Then Exit Sub
        Try
            ' Removing the last file leaves the empty folder, and loadlist then sets Documents0 to
            ' "0".
            IO.File.Delete(docfolder() & docList.Text)
        Catch ex As Exception
            MsgBox("The document could not be removed." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, "Documents")
        End Try
        loadlist()
    End Sub

    Private Sub exitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitBut.Click
        Me.Close()
    End Sub

    Private Sub docmanform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub docList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles listNameLabel.MouseEnter, docList.Enter, docList.MouseEnter, addBut.Enter, addBut.MouseEnter, openBut.Enter, openBut.MouseEnter, removeBut.Enter, removeBut.MouseEnter, exitBut.Enter, exitBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

End Class
