' Checks the import settings, optionally saves them, then resets the named stock file set and
' hands the chosen delimited text file to Loadimportdata. ImportBut_Click runs the whole sequence:
' it checks each required box, deletes any existing stock, sales, note and build files once the
' user confirms, writes fresh starting records through saveone, and then shows priceform with the
' count from CNT. The other handlers warn about a tax settings combination, fix the field count
' when CrCk is ticked, resize or minimize the window, and map Escape and F1 to the exit and help
' buttons. The shared FILENAME is set for the reset and cleared before the load.
Partial Public Class Importform
    Inherits System.Windows.Forms.Form

    Private Sub ImportBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ImportBut.Click

        ' Each check beeps, reports and returns before anything is written. Val gives 0 for blank
        ' or non-numeric text, so an empty field-number box fails its "< 1" test.
        If Trim(bwNameBox.Text) = "" Then
            Beep()
            MsgBox("A Stock File Name has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(FieldsBox.Text) < 1 Then
            Beep()
            MsgBox("Number of fields has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Trim(FromFileBox.Text) = "" Then
            Beep()
            MsgBox("A file to import has not been Selected", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(PartBox.Text) < 1 Then
            Beep()
            MsgBox("Part field Number has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(Desbox.Text) < 1 Then
            Beep()
            MsgBox("Description field Number has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(Catologbox.Text) < 1 Then
            Beep()
            MsgBox("Catologue field Number has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(buyBox.Text) < 1 Then
            Beep()
            MsgBox("Buy field Number has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(Pricebox.Text) < 1 Then
            Beep()
            MsgBox("Cost field Number has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Answering No skips only the settings save; the import still goes ahead.
        If MsgBox("Do You Wish To Save Settings", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = vbYes Then
            savesettings()
            saveone(Trim(bwNameBox.Text) & ".pbi", 0, 1, 14, importLN)

        End If
        ' The form is disabled while files are reset and loaded, and each later exit path sets
        ' Enabled back to True.
        Enabled = False
        recordPanel.Visible = True
        countbox.Text = "0"

        FILENAME = BCaseF(Trim(bwNameBox.Text))
        ' Only an existing .Pbf file leads to the delete step; with no such file the reset goes
        ' straight to step 2.
        Dim stockfileinfo As System.IO.FileInfo = New System.IO.FileInfo(NetPath & FILENAME & ".Pbf")
        If stockfileinfo.Exists Then
            countbox.Text = "step 1"
            ' DefaultButton2 makes No the default, so pressing Enter cancels the delete.
            If MsgBox("You are about to Delete the Current [ " & FILENAME & " ] Stock file" & vbCr & "As well as Build and Sales files!" & vbCr & _
                   "To Continue Deleting this File press Yes", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, " DELETE FILE ") = vbNo Then
                Enabled = True
                Exit Sub
            End If
            ' Missing files must not stop the reset, so Kill errors are skipped.
            On Error Resume Next
            Kill(NetPath & FILENAME & ".Pbf")
            ' Sales files carry a year suffix: with taxyear "10" the names end in 10, 9 and 8. Str
            ' puts a leading space before positive numbers, and Trim removes it.
            Kill(NetPath & FILENAME & taxyear & ".Pbs")
            Kill(NetPath & FILENAME & Trim(Str(Val(taxyear) - 1)) & ".Pbs")
            Kill(NetPath & FILENAME & Trim(Str(Val(taxyear) - 2)) & ".Pbs")
            Kill(NetPath & FILENAME & ".Pbn")
            Kill(NetPath & FILENAME & ".bdf")
            ' The wildcard removes every build file whose name starts with the stock name and a
            ' hyphen.
            Kill(NetPath & FILENAME & "-*.bld")
        End If
        ' From here a failed save or an unreadable import file stops the import with a message.
        On Error GoTo importfail
        countbox.Text = "step 2"
        stockfileinfo = Nothing
        clearpart(partrec0)
        countbox.Text = "step 3"
        partrecnum = 1
        saveone(FILENAME & ".Pbf", 0, partrecnum, 1, 416)
        ' Indexes 0 to 12 give 13 month entries, and each amount is "0" followed by 11 spaces, 12
        ' characters in all.
        For I = 0 To 12
            salefileRec0.salesmonth0(I).partcost0 = "0" & Space(11)
            salefileRec0.salesmonth0(I).partSoldEx0 = "0" & Space(11)
            salefileRec0.salesmonth0(I).partsold0 = "0" & Space(11)
            salefileRec0.salesmonth0(I).partsoldQut0 = "0" & Space(11)
        Next
        ' The same three tax years that were deleted above each get a starting sales record.
        saveone(FILENAME & taxyear & ".Pbs", 0, partrecnum, 8, saleLn)
        saveone(FILENAME & Trim(Str(Val(taxyear) - 1)) & ".Pbs", 0, partrecnum, 8, saleLn)
        saveone(FILENAME & Trim(Str(Val(taxyear) - 2)) & ".Pbs", 0, partrecnum, 8, saleLn)

        fileNote0.Note0 = " "
        saveone(FILENAME & ".Pbn", 0, 1, 11, 40)
        priceform.FileListBox.Refresh()
        ' FILENAME is cleared here because Loadimportdata receives its stock file name directly
        ' from bwNameBox.
        FILENAME = ""

        ' delimit holds a character code: 9 for tab, 44 for comma.
        If TabOpt.Checked Then
            delimit = 9
        Else
            delimit = 44
        End If

        Loadimportdata(Trim(FromFileBox.Text), (Trim(bwNameBox.Text) & ".pbf"), CNT, CInt(Val(FieldsBox.Text)), delimit)

        countbox.Text = CStr(CNT)

        MsgBox(CNT & " Records have been Imported! ")

        Enabled = True
        Cursor = Cursors.Default
        priceform.Show()
        Hide()
        Exit Sub
' Any runtime error after On Error GoTo lands here. The form stays open and is re-enabled, so the
' user can adjust settings and try again.
importfail:
        MsgBox("The import stopped: " & Err.Description, MsgBoxStyle.Critical)
        Enabled = True

    End Sub

    Private Sub costTaxCK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles costTaxCK.CheckedChanged
        ' Both checkbox handlers test the same pair, so the warning appears whichever box is
        ' changed into that combination.
        If costTaxCK.Checked = True And GSTCk.Checked = False Then MsgBox("If You are using sales tax you must have have extax Buy Prices. OR set tax type to GST.", MsgBoxStyle.Critical)

    End Sub

    Private Sub GSTCk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GSTCk.CheckedChanged
        If costTaxCK.Checked = True And GSTCk.Checked = False Then MsgBox("If You are using sales tax you must have have extax Buy Prices. OR set tax type to GST.", MsgBoxStyle.Critical)
    End Sub

    Private Sub dfNoteBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dfNoteBox.Enter
        priceform.C1Spell1.CheckTyping(dfNoteBox)

    End Sub
    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' The maximize button sets a fixed size rather than changing WindowState.
        Height = 698
        Width = 1000
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub CrCk_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CrCk.CheckStateChanged
        If CrCk.Checked = True Then
            FieldsBox.Enabled = False
            ' "99" passes the field-count check, and the box cannot be edited while CrCk is
            ' ticked.
            FieldsBox.Text = "99"
        Else
            FieldsBox.Enabled = True
        End If
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("stimport.htm")
    End Sub

    Private Sub Importform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData

            Case Keys.Escape
                ' Escape and F1 reuse the button handlers with 0 as sender, and SuppressKeyPress
                ' keeps the key from reaching the focused control.
                texitbut_Click(0, e)
                e.SuppressKeyPress = True

            Case Keys.F1
                helpBut_Click(0, e)
                e.SuppressKeyPress = True

            ' All other keys pass through unhandled.
            Case Else

        End Select
    End Sub

End Class
