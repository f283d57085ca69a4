Public Class buildForm

    ' The build list of partrec0: a text file with one "PARTNO,QTY" line per component part.
    Private Function buildfile() As String
        Return NetPath & FILENAME & "-" & Trim(partrec0.partnum0) & ".bld"
    End Function

    ' The index in part0 of a part number, matched trimmed and without regard to case, or 0.
    Friend Function findpart(ByVal part As String) As Integer
        For n As Integer = 1 To partarayENDI
            If UCase(Trim(part0(n).partnum0)) = UCase(part) Then Return n
        Next
        Return 0
    End Function

    Private Sub addrow(ByVal part As String, ByVal qty As String)
        Dim item As ListViewItem = buildList.Items.Add(part)
        Dim n As Integer = findpart(part)
        If n > 0 Then item.SubItems.Add(Trim(part0(n).partname0)) Else item.SubItems.Add("")
        item.SubItems.Add(qty)
    End Sub

    ' Writes the list after each change; an empty list has no file.
    Private Sub savefile()
        Dim lines As New List(Of String)
        For Each item As ListViewItem In buildList.Items
            lines.Add(item.Text & "," & item.SubItems(2).Text)
        Next
        If lines.Count = 0 Then
            If IO.File.Exists(buildfile()) Then IO.File.Delete(buildfile())
        Else
            IO.File.WriteAllLines(buildfile(), lines.ToArray())
        End If
    End Sub

    Private Sub buildForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The same instance is shown for each part, so the list is read again on every show.
        If Me.Visible = False Then Exit Sub
        partLabel.Text = "Build list for " & Trim(partrec0.partnum0) & "   " & Trim(partrec0.partname0)
        buildList.Items.Clear()
        If IO.File.Exists(buildfile()) Then
            For Each line As String In IO.File.ReadAllLines(buildfile())
                ' The quantity follows the last comma.
                Dim pos As Integer = line.LastIndexOf(",")
                If pos > 0 Then addrow(Trim(line.Substring(0, pos)), Trim(line.Substring(pos + 1)))
            Next
        End If
        partnumBox.Text = ""
        qtyBox.Text = "1"
        partnumBox.Focus()
    End Sub

    Private Sub addBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBut.Click
        Dim part As String = UCase(Trim(partnumBox.Text))
        Dim n As Integer = findpart(part)
        If part = "" Or n = 0 Or part = UCase(Trim(partrec0.partnum0)) Then
            MsgBox("Part not found in this File !", MsgBoxStyle.Exclamation, "Build List")
            partnumBox.Focus()
            Exit Sub
        End If
        If Val(qtyBox.Text) <= 0 Then
            MsgBox("Enter a quantity above 0 !", MsgBoxStyle.Exclamation, "Build List")
            qtyBox.Focus()
            Exit Sub
        End If
        ' Str writes the number with a point whatever the locale; Trim drops its leading space.
        addrow(Trim(part0(n).partnum0), Trim(Str(Val(qtyBox.Text))))
        savefile()
        partnumBox.Text = ""
        qtyBox.Text = "1"
        partnumBox.Focus()
    End Sub

    Private Sub removeBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeBut.Click
        If buildList.SelectedItems.Count = 0 Then Exit Sub
        buildList.Items.Remove(buildList.SelectedItems(0))
        savefile()
    End Sub

    Private Sub exitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitBut.Click
        Me.Close()
    End Sub

    Private Sub partnumBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles partnumBox.KeyDown, qtyBox.KeyDown
        ' Enter moves from the part number to the quantity, and from the quantity adds the part.
        If e.KeyData = Keys.Return Then
            If sender Is partnumBox Then qtyBox.Focus() Else addBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub buildForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub partnumBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles partLabel.MouseEnter, buildList.Enter, buildList.MouseEnter, partnumBox.Enter, partnumBox.MouseEnter, qtyBox.Enter, qtyBox.MouseEnter, addBut.Enter, addBut.MouseEnter, removeBut.Enter, removeBut.MouseEnter, exitBut.Enter, exitBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

End Class
