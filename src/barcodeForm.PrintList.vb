' Builds a pending list of sticker entries in barcode0, with stickercount as the running total and
' a cap of 1000. Entries come from a run of sequential numbers typed into the seq boxes, or from
' the rows selected in listForm.Listall, read out of parttemp0. Both add paths reallocate the
' array only when the list is empty and append after the current count. Clearing resets the count
' so the next add starts a fresh array. The rest of the file handles keyboard navigation, focus
' colours and help text drawn from each control's Tag.
Imports System.Drawing.Printing
Imports System.text
Imports System.drawing
Imports System.Media


Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form

    Private Sub addseqBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addseqBut.Click
        Dim seqnum As Decimal, sound As SoundPlayer
        amountBox.Focus()
        ' The overall cap is checked first. For example, 990 pending plus 20 requested gives 1010,
        ' which is rejected before any entry is added.
        If (stickercount + Val(seqcountbox.Text)) > 1000 Then
            MsgBox("Number of stickers is over 1000 Do a print to clear print list", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Val yields 0 for empty or non-numeric text, so such input fails the lower bound here.
        If Val(seqcountbox.Text) < 1 Or Val(seqcountbox.Text) > 1000 Then
            MsgBox("Number of stickers to print is 0 OR > 1000", MsgBoxStyle.Critical)
            Exit Sub
        End If
        seqnum = Val(seqPartNumBox.Text)
        If seqnum < 1 Then
            MsgBox("Sequential Barcode Number not valid.", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' ReDim without Preserve discards contents, so it runs only when nothing is pending. It
        ' allocates indices 0 to 1000, and entries fill from index 1, matching the 1000 cap.
        If stickercount = 0 Then
            ReDim barcode0(1000)
        End If
        If CompSetup0.soundoff0 <> "1" Then
            sound = New SoundPlayer("posdone.wav")
            sound.Play()
        End If
        ' Each sticker gets the next number. With a start of 500 and a count of 3, the entries are
        ' "500", "501" and "502", all with the same description and price.
        For I = 1 To Val(seqcountbox.Text)
            stickercount += 1
            barcode0(stickercount).Bpartnum0 = seqnum.ToString
            barcode0(stickercount).Bpartname0 = BCaseF(Trim(SeqDescripBox.Text))
            barcode0(stickercount).BRetail0 = Trim(SeqPriceBox.Text)
            ' A single space is stored because sequential stickers have no wholesale value.
            barcode0(stickercount).Bwhole0 = " "
            seqnum += 1
        Next
        pendingLabel.Text = stickercount.ToString
        ' Yellow marks the box whose batch was just added. The matching Enter handler turns it
        ' white again.
        seqcountbox.BackColor = Color.Yellow
    End Sub
    Private Sub clearBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearBut.Click
        amountBox.Focus()
        stickercount = 0
        ' The array shrinks to one slot. Because stickercount is 0, the next add reallocates the
        ' full 1001-slot array.
        ReDim barcode0(0)
        pendingLabel.Text = stickercount.ToString
        amountBox.BackColor = Color.White
        seqcountbox.BackColor = Color.White
    End Sub
    Private Sub AddToPrintBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToPrintBut.Click

        Dim sound As SoundPlayer
        amountBox.Focus()
        ' The cap counts every selected row times the amount. Two rows at 5 each add 10 stickers.
        If (stickercount + Val(amountBox.Text) * listForm.Listall.SelectedIndices.Count) > 1000 Then
            MsgBox("Number of stickers is over 1000 Do a print to clear print list", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Val(amountBox.Text) < 1 Or Val(amountBox.Text) > 1000 Then
            MsgBox("Number of stickers to print is 0 OR > 1000", MsgBoxStyle.Critical)
            Exit Sub

        End If
        If CompSetup0.soundoff0 <> "1" Then
            sound = New SoundPlayer("posdone.wav")
            sound.Play()
        End If
        If stickercount = 0 Then
            ReDim barcode0(1000)
        End If

        For Each J In listForm.Listall.SelectedIndices
            For I = 1 To Val(amountBox.Text)
                stickercount += 1
                ' Selected list index J is read from parttemp0 at J+1, so list row 0 maps to
                ' parttemp0(1).
                barcode0(stickercount).Bpartnum0 = Trim(parttemp0(J + 1).partnum0)
                barcode0(stickercount).Bpartname0 = Trim(parttemp0(J + 1).partname0)
                barcode0(stickercount).BRetail0 = parttemp0(J + 1).Retail0
                ' Wholesale is reformatted to two decimals. Non-numeric text becomes "0.00"
                ' through Val.
                barcode0(stickercount).Bwhole0 = Format$(Val(parttemp0(J + 1).wholeSale0), "0.00")
            Next
        Next
        pendingLabel.Text = stickercount.ToString
        amountBox.BackColor = Color.Yellow

    End Sub
    Private Sub amountBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles amountBox.Enter
        amountBox.BackColor = Color.White
    End Sub

    Private Sub seqcountbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles seqcountbox.Enter
        seqcountbox.BackColor = Color.White
    End Sub
    Private Sub amountBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox_Symbology.KeyDown, LeftpageBox.KeyDown, pagealineBox.KeyDown, NumColumnsBox.KeyDown, BarWidthBox.KeyDown, VgapBox.KeyDown, amountBox.KeyDown, StartRowBox.KeyDown, PriceCk.KeyDown, DescripCk.KeyDown, bNameCk.KeyDown, WidthBox.KeyDown, barHeightBox.KeyDown, BNameUpDown.KeyDown, PriceUpDown.KeyDown, DescriptionUpDown.KeyDown, bNameCombo.KeyDown, PriceCombo.KeyDown, DescriptionCombo.KeyDown, barcodeUpDown.KeyDown, priceRightJustCk.KeyDown, addchecksumCk.KeyDown, seqPartNumBox.KeyDown, SeqDescripBox.KeyDown, SeqPriceBox.KeyDown, seqcountbox.KeyDown, showboxCk.KeyDown, leftMarginBox.KeyDown, RightMarginBox.KeyDown
        ' Return or Down moves forward through tab stops, and Up moves backward. The last argument
        ' wraps past the ends. Suppressing the key keeps the focused control from also acting on
        ' it.
        If (e.KeyData = Keys.Return) Or e.KeyData = Keys.Down Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Up Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
        End If
    End Sub
    Private Sub barcodeUpDown_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNameUpDown.Enter, PriceUpDown.Enter, DescriptionUpDown.Enter, barcodeUpDown.Enter
        ' The help text comes from the control's Tag, accessed late-bound through Object. The blue
        ' background is undone by the Leave handler below.
        helpbox.Text = sender.tag
        sender.BackColor = Color.DodgerBlue
    End Sub
    Private Sub barcodeUpDown_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BNameUpDown.Leave, PriceUpDown.Leave, DescriptionUpDown.Leave, barcodeUpDown.Leave
        sender.BackColor = Color.PaleGoldenrod
    End Sub

    Private Sub bNameCk_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceCk.Enter, DescripCk.Enter, bNameCk.Enter, priceRightJustCk.Enter, addchecksumCk.Enter, showboxCk.Enter
        sender.ForeColor = Color.Blue
        helpbox.Text = sender.tag
    End Sub
    Private Sub bNameCk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PriceCk.Leave, DescripCk.Leave, bNameCk.Leave, priceRightJustCk.Leave, addchecksumCk.Leave, showboxCk.Leave
        ' RGB(64, 0, 0) is converted through OLE colour to restore the dark red text set aside on
        ' Enter.
        sender.ForeColor = ColorTranslator.FromOle(RGB(64, 0, 0))
    End Sub
    Private Sub Label9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label15.MouseEnter, Label16.MouseEnter, Label17.MouseEnter, Label9.MouseEnter
        helpbox.Text = sender.tag
    End Sub
    Private Sub SeqDescripBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeqDescripBox.Enter
        priceform.C1Spell1.CheckTyping(SeqDescripBox)
    End Sub
    Private Sub barcodeForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            ' Escape and F1 reuse the existing button handlers, passing 0 as the sender.
            texitbut_Click(0, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        End If

    End Sub
End Class
