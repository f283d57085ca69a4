' Keeps the part form's cost, tax rate, markup percentages, sell prices and tax amounts consistent
' with each other whenever one of those boxes loses focus. A cost change replays each percentage
' handler to rebuild the four sell prices. A sell-price change runs CALCbox_Leave to derive
' percentages and tax amounts back from the prices. A tax-rate change uses OLDTAX, captured on
' entry, to swap old-rate tax for new-rate tax in each price. The rest of the form shows each
' control's Tag as help text, snapshots and restores prices for rollback, hands catnum/custnum to
' the shared catsuppform picker, and mirrors print options onto listForm.
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Cost may not fall below buyBox: with buy 12 and price 10, Pricebox becomes "12". The four
    ''' percentage handlers then rebuild each sell price from the new cost at its current markup.
    ''' CALCbox_Leave must run after them, because it derives percentages from the sell boxes; run
    ''' first, it would read stale prices and overwrite the markups.
    ''' </summary>
    Private Sub Pricebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pricebox.Leave


        If Val(buyBox.Text) > Val(Pricebox.Text) Then
            Pricebox.Text = buyBox.Text
        End If

        Dim curcost As Decimal = Val(Pricebox.Text)
        ' When the cost is unchanged, nothing is recomputed, so hand-edited sell prices survive
        ' just tabbing through the cost box.
        If OLDCOST <> curcost Then
            Call WSalePerBox_Leave(0, e)
            Call BulkPerBox_Leave(0, e)
            Call TradePerBox_Leave(0, e)
            Call RetailPerBox_Leave(0, e)
            Call CALCbox_Leave(0, e)
        End If
    End Sub


    ''' <summary>
    ''' Besides the sell boxes' Leave events, this is the shared refresh that the cost, tax and GST
    ''' handlers call after changing values.
    ''' </summary>
    Private Sub CALCbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles WSalebox.Leave, Retailbox.Leave, Tradebox.Leave, bulkBox.Leave


        ' The date box is stamped only when the cost differs from the stored record. Str gives a
        ' leading space that Trim removes, so Mid takes the last two digits of a four-digit year;
        ' month 3 gives "03-" plus those two digits.
        If Val(Pricebox.Text) = Val(partrec0.cost0) Then
        Else
            dateBox.Text = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
        End If


        ' Ticking GST gives taxA = 0 and unticking gives 1. Every price handler works this out the
        ' same way, so the box must mean the same thing to all of them.
        Dim taxA As Decimal
        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If


        'update percentages
        WSalePerBox.Text = Format(GetMarkupF(Val(Pricebox.Text), Val(WSalebox.Text), Val(Taxbox.Text), taxA), "0.00####")
        BulkPerBox.Text = Format(GetMarkupF(Val(Pricebox.Text), Val(bulkBox.Text), Val(Taxbox.Text), taxA), "0.00####")
        TradePerBox.Text = Format(GetMarkupF(Val(Pricebox.Text), Val(Tradebox.Text), Val(Taxbox.Text), taxA), "0.00####")
        RetailPerBox.Text = Format(GetMarkupF(Val(Pricebox.Text), Val(Retailbox.Text), Val(Taxbox.Text), taxA), "0.00####")

        'update taxes
        Taxwbox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(WSalebox.Text), Val(Taxbox.Text), taxA), "0.00")
        TaxBBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(bulkBox.Text), Val(Taxbox.Text), taxA), "0.00")
        TaxTBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(Tradebox.Text), Val(Taxbox.Text), taxA), "0.00")
        TaxRBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(Retailbox.Text), Val(Taxbox.Text), taxA), "0.00")

        'put all sells and costs into same format
        WSalebox.Text = Format(Val(WSalebox.Text), "0.00##")
        bulkBox.Text = Format(Val(bulkBox.Text), "0.00##")
        Tradebox.Text = Format(Val(Tradebox.Text), "0.00##")
        Retailbox.Text = Format(Val(Retailbox.Text), "0.00##")

        Pricebox.Text = Format(Val(Pricebox.Text), "0.00##")
        buyBox.Text = Format(Val(buyBox.Text), "0.00##")

    End Sub

    ''' <summary>
    ''' The rate is captured on entry so that Taxbox_Leave can remove tax calculated at the previous
    ''' rate.
    ''' </summary>
    Private Sub Taxbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Taxbox.Enter
        OLDTAX = Val(Taxbox.Text)
        helpbox.Text = sender.tag
    End Sub

    ''' <summary>
    ''' For each tier, the tax GetTaxF gives at OLDTAX is subtracted and tax at the new rate is
    ''' added. With GST ticked, if the old amount on a sell of 110 is 10 and the new rate is 15, the
    ''' new tax is (110 - 10) * 0.15 = 15, giving 115.
    ''' </summary>
    Private Sub Taxbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Taxbox.Leave

        Dim taxA As Decimal

        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If

        Dim oldTaxAmount, tax As Decimal

        'same for wholesale
        oldTaxAmount = GetTaxF(Val(Pricebox.Text), Val(WSalebox.Text), OLDTAX, taxA)
        ' GST ticked bases the new tax on the sell price less its old tax; unticked bases it on
        ' cost alone.
        If taxA = 0 Then
            tax = (Val(WSalebox.Text) - oldTaxAmount) * (Val(Taxbox.Text) / 100)
        Else
            tax = (Val(Pricebox.Text) * (Val(Taxbox.Text) / 100))
        End If

        WSalebox.Text = Format(Val(WSalebox.Text) - oldTaxAmount + tax, "0.00##")

        'same for bulk
        oldTaxAmount = GetTaxF(Val(Pricebox.Text), Val(bulkBox.Text), OLDTAX, taxA)
        If taxA = 0 Then
            tax = (Val(bulkBox.Text) - oldTaxAmount) * (Val(Taxbox.Text) / 100)
        Else
            tax = (Val(Pricebox.Text) * (Val(Taxbox.Text) / 100))
        End If
        bulkBox.Text = Format((Val(bulkBox.Text) - oldTaxAmount + tax), "0.00##")

        'same for trade
        oldTaxAmount = GetTaxF(Val(Pricebox.Text), Val(Tradebox.Text), OLDTAX, taxA)
        If taxA = 0 Then
            tax = (Val(Tradebox.Text) - oldTaxAmount) * (Val(Taxbox.Text) / 100)
        Else
            tax = (Val(Pricebox.Text) * (Val(Taxbox.Text) / 100))
        End If
        Tradebox.Text = Format(Val(Tradebox.Text) - oldTaxAmount + tax, "0.00##")

        'same for retail
        oldTaxAmount = GetTaxF(Val(Pricebox.Text), Val(Retailbox.Text), OLDTAX, taxA)
        If taxA = 0 Then
            tax = (Val(Retailbox.Text) - oldTaxAmount) * (Val(Taxbox.Text) / 100)
        Else
            tax = (Val(Pricebox.Text) * (Val(Taxbox.Text) / 100))
        End If
        Retailbox.Text = Format(Val(Retailbox.Text) - oldTaxAmount + tax, "0.00##")


        ' Percentages and tax boxes are refreshed at the new rate once all four prices are
        ' adjusted.
        Call CALCbox_Leave(sender, e)

    End Sub


    ''' <summary>
    ''' Sell price comes from cost and percentage through GetSellF. The tax line reads the price
    ''' back from WSalebox, so the price must be written first; Pricebox_Leave calls this with
    ''' sender 0.
    ''' </summary>
    Private Sub WSalePerBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WSalePerBox.Leave
        Dim taxA As Decimal

        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If
        WSalebox.Text = Format(GetSellF(Val(Pricebox.Text), Val(WSalePerBox.Text), Val(Taxbox.Text), taxA), "0.00##")
        Taxwbox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(WSalebox.Text), Val(Taxbox.Text), taxA), "0.00")
    End Sub
    ''' <summary>
    ''' Same as the wholesale handler, for the bulk tier.
    ''' </summary>
    Private Sub BulkPerBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BulkPerBox.Leave
        Dim taxA As Decimal

        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If
        bulkBox.Text = Format(GetSellF(Val(Pricebox.Text), Val(BulkPerBox.Text), Val(Taxbox.Text), taxA), "0.00##")
        TaxBBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(bulkBox.Text), Val(Taxbox.Text), taxA), "0.00")
    End Sub

    ''' <summary>
    ''' Same as the wholesale handler, for the retail tier.
    ''' </summary>
    Private Sub RetailPerBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailPerBox.Leave
        Dim taxA As Decimal
        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If
        Retailbox.Text = Format(GetSellF(Val(Pricebox.Text), Val(RetailPerBox.Text), Val(Taxbox.Text), taxA), "0.00##")
        TaxRBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(Retailbox.Text), Val(Taxbox.Text), taxA), "0.00")
    End Sub

    ''' <summary>
    ''' Same as the wholesale handler, for the trade tier.
    ''' </summary>
    Private Sub TradePerBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TradePerBox.Leave
        Dim taxA As Decimal
        If GSTCk.Checked = True Then
            taxA = 0.0
        Else
            taxA = 1.0
        End If
        Tradebox.Text = Format(GetSellF(Val(Pricebox.Text), Val(TradePerBox.Text), Val(Taxbox.Text), taxA), "0.00##")
        TaxTBox.Text = Format(GetTaxF(Val(Pricebox.Text), Val(Tradebox.Text), Val(Taxbox.Text), taxA), "0.00")
    End Sub


    Private Sub GSTCk_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GSTCk.CheckStateChanged
        ' While stopCk is 1, the box can change state without triggering a recalculation.
        If stopCk = 1 Then Exit Sub
        Call CALCbox_Leave(sender, e)
    End Sub


    ''' <summary>
    ''' Ticking stores month*31+day in RBackNum and snapshots the current values into Buy2..Retail2.
    ''' Because a day is at most 31, each day of a year maps to its own number: month 1 day 31 gives
    ''' 62 and month 2 day 1 gives 63. Unticking blanks RBackNum and writes the stored values back
    ''' as unformatted text.
    ''' </summary>
    Private Sub RollbackCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RollbackCk.CheckedChanged
        If stopCk = 1 Then Exit Sub
        If RollbackCk.CheckState = CheckState.Checked Then
            RBackNum.Text = Trim(Str(Month(Now) * 31 + Now.Day))
            Beep()
            Buy2 = Val(buyBox.Text)
            Price2 = Val(Pricebox.Text)
            Points2 = Val(pointsBox.Text)
            wSale2 = Val(WSalebox.Text)
            bulk2 = Val(bulkBox.Text)
            Trade2 = Val(Tradebox.Text)
            Retail2 = Val(Retailbox.Text)

        Else
            RBackNum.Text = "  "
            buyBox.Text = Trim(Str(Buy2))
            Pricebox.Text = Trim(Str(Price2))
            pointsBox.Text = Trim(Str(Points2))
            WSalebox.Text = Trim(Str(wSale2))
            bulkBox.Text = Trim(Str(bulk2))
            Tradebox.Text = Trim(Str(Trade2))
            Retailbox.Text = Trim(Str(Retail2))
        End If
    End Sub


    ''' <summary>
    ''' catsuppform is shared by both pickers: catlistType tells it which list to show, and catnum
    ''' carries the starting and the chosen category. The label is filled only when catnum comes
    ''' back positive, so 0 leaves both boxes as they were.
    ''' </summary>
    Private Sub listCatBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listCatBut.Click

        catlistType = 1
        catnum = Val(Catbox.Text)
        catsuppform.ShowDialog()
        Me.BringToFront()
        If catnum > 0 Then
            Catbox.Text = Trim(Str(catnum))
            catLabel.Text = cat0(catnum).catnam0
        End If

    End Sub

    ''' <summary>
    ''' Supplier variant: catlistType 0 with custnum. A positive result loads that supplier's record
    ''' through loadone and shows custrec0.name0.
    ''' </summary>
    Private Sub listsuppBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles listsuppBut.Click
        catlistType = 0
        custnum = Val(supplierbox.Text)
        catsuppform.ShowDialog()
        Me.BringToFront()
        If custnum > 0 Then
            supplierbox.Text = Trim(Str(custnum))
            Call loadone("SNamedata.bw1", 0, custnum, 10, custln)
            supLabel.Text = custrec0.name0
        End If

    End Sub

    ''' <summary>
    ''' Double-clicking either the picture name box or the preview acts like the picture button.
    ''' </summary>
    Private Sub Pictureview_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox.DoubleClick, Pictureview.DoubleClick
        Call PictBut_Click(0, e)
    End Sub

    Private Sub addvaluebox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles addvaluebox.Leave
        ' Case and surrounding spaces are ignored; any value other than y, including empty text,
        ' becomes "N".
        If Trim(UCase(addvaluebox.Text)) = "Y" Then
            addvaluebox.Text = "Y"
        Else
            addvaluebox.Text = "N"
        End If
    End Sub

    ''' <summary>
    ''' One-shot timer: it hides the save note, moves focus to the quantity box when setToQut
    ''' exceeds 1, then disables itself.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        savenote.Visible = False
        If setToQut > 1 Then
            addQutBox.Focus()
        End If
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox.Leave
        ' Any error while setting or loading the image is skipped. A blank name shows white.JPG;
        ' otherwise the file is looked for under NetPath's Pictures folder.
        On Error Resume Next
        If Trim(PictureBox.Text) = "" Then
            Pictureview.ImageLocation = NetPath & "white.JPG"
        Else
            Pictureview.ImageLocation = NetPath & "Pictures/" & Trim(PictureBox.Text)
        End If
        Pictureview.Load()
    End Sub

    Private Sub addQutBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles addQutBox.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Suppressing the key stops Enter from reaching the box. Quantities of 1,000,000 or
            ' more play the error sound and clear the box; anything smaller is confirmed through
            ' okbut_Click and the form hides.
            e.SuppressKeyPress = True
            If Val(addQutBox.Text) >= 1000000 Then 'stop those crazy numbers
                Dim sndPlayer As New System.Media.SoundPlayer("posqterrr.wav")
                sndPlayer.Play()
                addQutBox.Text = ""
            Else
                okbut_Click(sender, e)
                Me.Hide()
            End If
        End If

    End Sub

    Private Sub BuildBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuildBut.Click
        ' Moving focus first makes the previously focused box raise its Leave event, so its
        ' calculation runs before okbut_Click saves. If okbut_Click sets nopartnum to 1, the flag
        ' is reset and the form stays open without setting buildtag.
        PartBox.Focus()
        nopartnum = 0
        Call okbut_Click(sender, e)
        If nopartnum = 1 Then
            nopartnum = 0
            Exit Sub
        End If
        buildtag = 2
        Me.Hide()
    End Sub


    Private Sub minStkCk_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GSTCk.Enter, RollbackCk.Enter, AskQutCk.Enter, AskCostCk.Enter, AskDisCk.Enter, AskPriceCk.Enter, TempTagCk.Enter, DontPrnRetailCk.Enter, HireCk.Enter, OnHireCk.Enter, MustHaveCk.Enter, BuildCk.Enter, minStkCk.Enter
        ' Focused option boxes turn blue and show their Tag as help; minStkCk_Leave returns them
        ' to the dark green that RGB(0, 64, 0) gives, converted through FromOle.
        sender.ForeColor = Color.Blue
        helpbox.Text = sender.tag
    End Sub

    Private Sub minStkCk_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GSTCk.Leave, RollbackCk.Leave, AskQutCk.Leave, AskCostCk.Leave, AskDisCk.Leave, AskPriceCk.Leave, TempTagCk.Leave, DontPrnRetailCk.Leave, HireCk.Leave, OnHireCk.Leave, MustHaveCk.Leave, BuildCk.Leave, minStkCk.Leave
        sender.ForeColor = ColorTranslator.FromOle(RGB(0, 64, 0))
    End Sub

    Private Sub exitPrnBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exitPrnBut.Click
        ' The main panel is disabled while the print panel shows, so only print options can be
        ' used; closing the panel re-enables it.
        mainpanel.Enabled = True
        PrintPanel.Visible = False
    End Sub

    Private Sub Printbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Printbut.Click
        mainpanel.Enabled = False
        PrintPanel.Visible = True
    End Sub


    Private Sub letterheadCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles letterheadCk.Click
        ' Each print option here is copied onto the matching checkbox on listForm, which holds the
        ' settings used for printing.
        If letterheadCk.Checked = True Then
            listForm.letterheadCk.Checked = True
        Else
            listForm.letterheadCk.Checked = False
        End If
    End Sub

    Private Sub bulkCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bulkCk.Click
        If bulkCk.Checked = True Then
            listForm.bulkCk.Checked = True
        Else
            listForm.bulkCk.Checked = False
        End If
    End Sub

    Private Sub TradeCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TradeCk.Click
        If TradeCk.Checked = True Then
            listForm.TradeCk.Checked = True
        Else
            listForm.TradeCk.Checked = False
        End If
    End Sub

    Private Sub wholesaleCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles wholesaleCk.Click
        If wholesaleCk.Checked = True Then
            listForm.wholesaleCk.Checked = True
        Else
            listForm.wholesaleCk.Checked = False
        End If
    End Sub


    Private Sub exitPrnBut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitPrnBut.MouseEnter, exitPrnBut.Enter, printBut1.Enter, printBut1.MouseEnter, letterheadCk.Enter, letterheadCk.MouseEnter, wholesaleCk.Enter, wholesaleCk.MouseEnter, RetailCk.Enter, RetailCk.MouseEnter, TradeCk.Enter, TradeCk.MouseEnter, bulkCk.Enter, bulkCk.MouseEnter
        ' Help text follows both keyboard focus and mouse hover for the print-panel controls.
        helpbox.Text = sender.tag
    End Sub

    Private Sub GroupBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox.Enter
        helpbox.Text = sender.tag
        ' Spell checking while typing is attached to this box through priceform's C1Spell1
        ' component each time it gains focus.
        priceform.C1Spell1.CheckTyping(GroupBox)
    End Sub

    Private Sub desboxhelp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpBut.Enter, tmaxbut.Enter, texitbut.Enter, Tminbut.Enter, exitbut.Enter, okbut.Enter, Docbut.Enter, Printbut.Enter, WSalebox.Enter, Catologbox.Enter, Catbox.Enter, supplierbox.Enter, Normbox.Enter, Stockbox.Enter, RBackNum.Enter, Retailbox.Enter, Tradebox.Enter, ReOrderBox.Enter, OnOrderBox.Enter, PictureBox.Enter, pointsBox.Enter, BuildBut.Enter, listCatBut.Enter, RetailPerBox.Enter, TradePerBox.Enter, WSalePerBox.Enter, PackBox.Enter, BinBox.Enter, addvaluebox.Enter, BulkPerBox.Enter, bulkBox.Enter, addQutBox.Enter, bOrdBox.Enter
        helpbox.Text = sender.tag
    End Sub


    Private Sub Desbox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Desbox.Enter
        helpbox.Text = sender.tag
        priceform.C1Spell1.CheckTyping(Desbox)
    End Sub

    Private Sub NoteBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles NoteBox.Enter
        helpbox.Text = sender.tag
        priceform.C1Spell1.CheckTyping(NoteBox)
    End Sub

    Private Sub partInputForm_KeyDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape runs the exit button's handler and F1 the help handler; each key is then
        ' suppressed so the focused control does not also receive it.
        If e.KeyData = Keys.Escape Then
            texitbut_Click(0, e)
            e.SuppressKeyPress = True
        End If

        If e.KeyData = Keys.F1 Then
            helpBut_Click(0, e)
            e.SuppressKeyPress = True
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the retail print option onto listForm, like the other print checkboxes.
    ''' </summary>
    Private Sub RetailCk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RetailCk.Click
        If RetailCk.Checked = True Then
            listForm.RetailCk.Checked = True
        Else
            listForm.RetailCk.Checked = False
        End If
    End Sub


End Class
