Partial Public Class priceform
    Inherits System.Windows.Forms.Form

    Private Sub priceform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is the process's current directory, then "\ Stock - " and bizName.
        Me.Text = CurDir() & "\ Stock - " & bizName
        FileListBox.Path = NetPath
    End Sub

    ' Loads every record of the chosen stock file into part0, and the parts with a part number
    ' into parttemp0 for the parts list.
    Private Sub openBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles openBut.Click, FileListBox.MouseDoubleClick
        If FileListBox.Text = "" Then Exit Sub
        FILENAME = IO.Path.GetFileNameWithoutExtension(FileListBox.Text)
        ' The record count is the file length integer-divided by the 416-byte record size, so a
        ' trailing partial record is ignored; for example, 4200 bytes gives 10 records. Records
        ' are numbered from 1, so index 0 of both arrays stays unused.
        partarayENDI = CInt(FileLen(NetPath & FileListBox.Text) \ 416)
        ReDim part0(partarayENDI)
        ReDim parttemp0(partarayENDI)
        ' Resets the counter so that parttemp0 is rebuilt from scratch on every open.
        temparayENDI = 0
        For I = 1 To partarayENDI
            loadone(FILENAME & ".Pbf", 0, I, 1, 416)
            part0(I) = partrec0
            ' A blank or spaces-only part number keeps the record in part0 but leaves it out of
            ' parttemp0, which is filled only up to temparayENDI.
            If Trim(partrec0.partnum0) <> "" Then
                temparayENDI += 1
                parttemp0(temparayENDI) = partrec0
            End If
        Next
        ' The list form is reset only after both arrays are filled.
        listForm.resetlist()
        listForm.Show()
        listForm.BringToFront()
    End Sub

    Private Sub FileListBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FileListBox.KeyDown
        If e.KeyData = Keys.Enter Then
            openBut_Click(sender, e)
            ' Stops the Enter key from also reaching the list box.
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub ImportBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportBut.Click
        Importform.FileListBox.Refresh()
        Importform.Show()
        Me.Hide()
    End Sub

    Private Sub exitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.Click
        Me.Close()
    End Sub

    Private Sub openBut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles openBut.MouseEnter, openBut.Enter, ImportBut.MouseEnter, ImportBut.Enter, exitbut.MouseEnter, exitbut.Enter, FileListBox.MouseEnter, FileListBox.Enter
        ' The help text is the Tag of the control that was hovered over or focused.
        helpbox.Text = sender.tag
    End Sub

End Class
