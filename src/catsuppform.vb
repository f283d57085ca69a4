''' <summary>
''' Lets the user pick one category or one supplier, as catlistType chooses, and returns the choice
''' through the shared catnum or custnum. Each time the form is shown it fills the list, selects the
''' row for the current number and sets both numbers to 0. OK, a double-click or Enter on a selected
''' row sets the matching number before closing. Escape and the exit button close without setting
''' it.
''' </summary>
Public Class catsuppform

    Private Sub catsuppform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The same instance is shown again for each pick, so the list is filled on every show.
        If Me.Visible = False Then Exit Sub
        ' Holds the number to preselect, because catnum and custnum are set to 0 before the rows
        ' are searched.
        Dim current As Integer
        catList.Items.Clear()
        ' catlistType 1 lists the categories 101 to 150, 0 the suppliers. Blank names are left out.
        If catlistType = 1 Then
            Me.Text = "Categories"
            listLabel.Text = "Pick a category"
            current = catnum
            For n As Integer = 101 To 150
                If Trim(cat0(n).catnam0) <> "" Then catList.Items.Add(CStr(n)).SubItems.Add(Trim(cat0(n).catnam0))
            Next
        Else
            Me.Text = "Suppliers"
            listLabel.Text = "Pick a supplier"
            current = custnum
            ' Suppliers run from 1 to custendi - 1, so a custendi of 5 lists suppliers 1 to 4.
            For n As Integer = 1 To custendi - 1
                If Trim(custaray0(n).name0) <> "" Then catList.Items.Add(CStr(n)).SubItems.Add(Trim(custaray0(n).name0))
            Next
        End If
        ' The number stays 0 unless one is picked, so any other way out leaves the caller as it was.
        catnum = 0
        custnum = 0
        For Each item As ListViewItem In catList.Items
            ' The row text is the number added with CStr, so Val compares it as a number. A
            ' current number of 0, or one whose name is blank, selects no row.
            If Val(item.Text) = current Then
                item.Selected = True
                item.Focused = True
                item.EnsureVisible()
            End If
        Next
        catList.Focus()
    End Sub

    Private Sub okBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBut.Click, catList.DoubleClick
        ' With no row selected, the form stays open and both numbers stay 0.
        If catList.SelectedItems.Count = 0 Then Exit Sub
        If catlistType = 1 Then
            ' The row text holds only digits, so CInt gives back the number that was listed.
            catnum = CInt(catList.SelectedItems(0).Text)
        Else
            custnum = CInt(catList.SelectedItems(0).Text)
        End If
        Me.Close()
    End Sub

    Private Sub exitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitBut.Click
        Me.Close()
    End Sub

    Private Sub catList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles catList.KeyDown
        If e.KeyData = Keys.Return Then
            okBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub catsuppform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitBut_Click(0, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub catList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles listLabel.MouseEnter, catList.Enter, catList.MouseEnter, okBut.Enter, okBut.MouseEnter, exitBut.Enter, exitBut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

End Class
