' Barcode sticker setup form: it loads one layout record from a setup file named per computer,
' applies it to a barcode control and preview labels, lets the user adjust it, saves it back and
' starts printing. loadfile fills the controls from CompSetup0 and then calls setsetings. Nearly
' every control change also calls setsetings, which bounds each value, resets bad entries to
' defaults and fills shared layout globals (stkHeight, stkWidth, BusNameTop, PriceLeft and others)
' that printing reads. SaveBut_Click does the reverse of loadfile, copying the controls into
' CompSetup0 before saveone writes it.
Partial Public Class barcodeForm
    Inherits System.Windows.Forms.Form

    Private Sub barcodeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The caption joins the current directory with the business name, and the print start row
        ' starts at 1.
        Me.Text = CurDir() & "\ Stock - " & bizName
        startrow = 1
    End Sub

    ''' <summary>
    ''' Runs when the form becomes visible as well as when it hides, so the Me.Visible test limits
    ''' the work to showing. Settings are read from file only once per settingsLoaded flag, and the
    ''' start row goes back to 1 on every show.
    ''' </summary>
    Private Sub newexitbut_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles newexitbut.VisibleChanged
        If Me.Visible = True Then
            amountBox.Focus()
            If settingsLoaded = 0 Then loadfile()
            StartRowBox.Text = "1"
            setsetings()
            ' A new array is made only when no stickers are pending, so a queued list survives
            ' hiding and showing. The bound 1000 gives 1001 elements, indices 0 to 1000.
            If stickercount = 0 Then barcode0 = New barcode(1000) {}
        End If
    End Sub

    Public Sub loadfile()
        ' Any failing statement below, such as a missing file or a Value outside an up-down's
        ' range, is skipped and the next one still runs.
        On Error Resume Next
        ' The file name includes the computer value, so each machine keeps its own layout; the
        ' fields read below come from CompSetup0.
        loadone("StkSetup" & computer & ".fil", 0, 1, rectypes.compsetup, compsetupln)
        ' The flag is set before the fields are applied, so a partly failed load is not retried
        ' when the form is next shown.
        settingsLoaded = 1
        ComboBox_Symbology.SelectedIndex = Val(CompSetup0.barcodeType0)
        BarWidthBox.Text = Trim(CompSetup0.BarWidth0)
        barHeightBox.Text = Trim(CompSetup0.Barcodeheight0)
        pagealineBox.Text = Val(CompSetup0.pagetop0).ToString
        LeftpageBox.Text = Val(CompSetup0.pageleft0).ToString
        VgapBox.Text = Trim(CompSetup0.Vgap0)
        WidthBox.Text = Trim(CompSetup0.stkWidth0)
        NumColumnsBox.Text = Trim(CompSetup0.colAcross0)
        bNameCk.Checked = Val(CompSetup0.ShowBusName0) = 1
        PriceCk.Checked = Val(CompSetup0.showPrice0) = 1
        DescripCk.Checked = Val(CompSetup0.showDescription0) = 1
        priceRightJustCk.Checked = Val(CompSetup0.priceRightJust0) = 1
        addchecksumCk.Checked = Val(CompSetup0.Addchecksum0) = 1
        leftMarginBox.Text = Val(CompSetup0.LeftMargin0).ToString
        RightMarginBox.Text = Val(CompSetup0.RightMargin0).ToString
        ' The maxima are raised to 160 first because assigning a Value above Maximum fails.
        ' setsetings later lowers them to stkHeight - 1.
        BNameUpDown.Maximum = 160
        barcodeUpDown.Maximum = 160
        PriceUpDown.Maximum = 160
        DescriptionUpDown.Maximum = 160
        BNameUpDown.Value = CInt(Val(CompSetup0.TopBusName0))
        barcodeUpDown.Value = CInt(Val(CompSetup0.TopBarcode0))
        PriceUpDown.Value = CInt(Val(CompSetup0.TopPrice0))
        DescriptionUpDown.Value = CInt(Val(CompSetup0.TopDescription0))
        bNameCombo.Text = Trim(CompSetup0.fontBusName0)
        PriceCombo.Text = Trim(CompSetup0.fontPrice0)
        DescriptionCombo.Text = CompSetup0.fontDescription0
        setsetings()
    End Sub

    ''' <summary>
    ''' Validates every layout field and applies it to the preview. An out-of-range entry is
    ''' overwritten in its box with a default, so the corrected text is also what SaveBut_Click
    ''' stores. Sizes are scaled by 3.935 before being used as control dimensions.
    ''' </summary>
    Public Sub setsetings()
        pendingLabel.Text = stickercount.ToString
        ' The alignment offsets are subtracted from the page top and left further down, shifting
        ' the whole page.
        alinex = Val(CompSetup0.LEFTaline0) * 3.935
        aliney = Val(CompSetup0.TOPaline0) * 3.935
        ' Wrapped so that a value the barcode control rejects leaves its previous width in place.
        ' Example: bar width 2 gives NarrowBarWidth 12.
        Try
            If Val(BarWidthBox.Text) < 1 Or Val(BarWidthBox.Text) > 4 Then BarWidthBox.Text = "2"
            bcodeBox.NarrowBarWidth = CInt(6 * Val(BarWidthBox.Text))
        Catch
        End Try
        BusNameLabel.Text = BCaseF(Trim(HEAD0(1).textdata0))
        bcodeBox.TextToEncode = Trim(parttemp0(listnum).partnum0)
        PriceLabel.Text = Format(Val(parttemp0(listnum).Retail0), "C")
        DescripionLabel.Text = Trim(parttemp0(listnum).partname0)
        ' The usable width is the sticker width minus both margins. Example: width 100 with
        ' margins 3 and 3 gives 94 * 3.935, about 370.
        DescripionLabel.Width = 3.935 * (Val(WidthBox.Text) - Val(leftMarginBox.Text) - Val(RightMarginBox.Text))
        ' Example: description font 8 gives a label height of 32.
        DescripionLabel.Height = Val(DescriptionCombo.Text) * 4
        If Val(barHeightBox.Text) < 2 Or Val(barHeightBox.Text) > 15 Then barHeightBox.Text = "8" 'must have
        ' Example: height 8 gives 8 * 3.935 * 13, about 409.
        bcodeBox.BarHeight = CInt(Val(barHeightBox.Text) * 3.935 * 13)
        If Val(NumColumnsBox.Text) < 1 Or Val(NumColumnsBox.Text) > 5 Then NumColumnsBox.Text = "2"
        NumColumns = Val(NumColumnsBox.Text)
        stkPageTop = CInt(Val(pagealineBox.Text) * 3.935) - aliney
        stkPageLeft = CInt(Val(LeftpageBox.Text) * 3.935) - alinex
        ' Sticker height comes from the vertical gap. The default 25.4 gives a height of about
        ' 99.9.
        If Val(VgapBox.Text) < 10 Or Val(VgapBox.Text) > 50 Then VgapBox.Text = "25.4"
        stickerPanel.Height = Val(VgapBox.Text) * 3.935
        stkHeight = Val(VgapBox.Text) * 3.935
        If Val(WidthBox.Text) < 20 Or Val(WidthBox.Text) > 105 Then WidthBox.Text = "100"
        stickerPanel.Width = Val(WidthBox.Text) * 3.935
        stkWidth = Val(WidthBox.Text) * 3.935
        'leftmargin
        LeftMargin = Val(leftMarginBox.Text) * 3.935
        rightMargin = Val(RightMarginBox.Text) * 3.935
        ' A ticked box hides its label, and an unticked box shows it.
        If bNameCk.Checked = True Then
            BusNameLabel.Visible = False
        Else
            BusNameLabel.Visible = True
        End If
        If PriceCk.Checked = True Then
            PriceLabel.Visible = False
        Else
            PriceLabel.Visible = True
        End If
        If DescripCk.Checked = True Then
            DescripionLabel.Visible = False
        Else
            DescripionLabel.Visible = True
        End If
        ' Each assignment has its own Try, so a rejected check-digit setting does not stop the
        ' rest.
        Try
            bcodeBox.AddCheckDigit = addchecksumCk.Checked
        Catch
        End Try
        Try
            bcodeBox.AddCheckDigitToText = bcodeBox.AddCheckDigit
        Catch
        End Try

        ' Puts the tick back in line with what the control actually holds. If it changes,
        ' CheckedChanged calls setsetings again, and that pass finds nothing to change.
        addchecksumCk.Checked = bcodeBox.AddCheckDigit
        ' Each up-down value is a height measured from the bottom of the sticker: top = stkHeight
        ' - value. Setting Value below raises ValueChanged and re-enters setsetings, which then
        ' finds the value in range.
        BNameUpDown.Maximum = stkHeight - 1
        barcodeUpDown.Maximum = stkHeight - 1
        PriceUpDown.Maximum = stkHeight - 1
        DescriptionUpDown.Maximum = stkHeight - 1
        ' A value is kept only between 12 and stkHeight - 1. The default stkHeight - 1 puts the
        ' name at top 1, drawn at -1.
        If stkHeight - BNameUpDown.Value < 1 Or stkHeight - BNameUpDown.Value > stkHeight - 12 Then BNameUpDown.Value = stkHeight - 1 'must have
        BusNameTop = Convert.ToInt32(stkHeight - BNameUpDown.Value)
        BusNameLabel.Top = BusNameTop - 2
        ' The default stkHeight - 14 places the barcode at top 14.
        If stkHeight - barcodeUpDown.Value < 1 Or stkHeight - barcodeUpDown.Value > stkHeight - 12 Then barcodeUpDown.Value = stkHeight - 14 'must have
        BarcodeTop = Convert.ToInt32(stkHeight - barcodeUpDown.Value)
        PictureBox1.Top = BarcodeTop - 2
        ' Price falls back to top 67 when the sticker is tall enough. Otherwise it uses value 12,
        ' which puts it 12 above the bottom. Example: height 100 gives value 33 and top 67.
        If stkHeight - PriceUpDown.Value < 1 Or stkHeight - PriceUpDown.Value > stkHeight - 12 Then
            If stkHeight - 12 > 67 Then
                PriceUpDown.Value = stkHeight - 67 'must have
            Else
                PriceUpDown.Value = 12
            End If
        End If
        PriceTop = Convert.ToInt32(stkHeight - PriceUpDown.Value)
        PriceLabel.Top = PriceTop - 2
        ' The default 14 puts the description 14 above the bottom edge.
        If stkHeight - DescriptionUpDown.Value < 1 Or stkHeight - DescriptionUpDown.Value > stkHeight - 12 Then DescriptionUpDown.Value = 14 'must have
        DescriptionTop = Convert.ToInt32(stkHeight - DescriptionUpDown.Value)
        DescripionLabel.Top = DescriptionTop - 2
        ' Font sizes are held to 6 to 20. The font is set before PriceLeft is computed, so right
        ' justification uses the new label width.
        If Val(bNameCombo.Text) < 6 Or Val(bNameCombo.Text) > 20 Then bNameCombo.Text = "8" 'must have
        BusNameLabel.Font = New Font("Times new Roman", CInt(Val(bNameCombo.Text)))
        If Val(PriceCombo.Text) < 6 Or Val(PriceCombo.Text) > 20 Then PriceCombo.Text = "12" 'must have
        PriceLabel.Font = New Font("Arial", CInt(Val(PriceCombo.Text)))
        If Val(DescriptionCombo.Text) < 6 Or Val(DescriptionCombo.Text) > 20 Then DescriptionCombo.Text = "8" 'must have
        DescripionLabel.Font = New Font("Times new Roman", CInt(Val(DescriptionCombo.Text)))
        LeftMargin = Val(leftMarginBox.Text) * 3.935
        rightMargin = Val(RightMarginBox.Text) * 3.935
        If priceRightJustCk.Checked = True Then
            ' Right-justified price ends at the right margin. Example: stkWidth 393.5, label width
            ' 60 and right margin 11.8 give PriceLeft 321.7.
            PriceLeft = stkWidth - (PriceLabel.Size.Width + rightMargin)
        Else
            PriceLeft = LeftMargin
        End If
        PriceLabel.Left = PriceLeft
        DescripionLabel.Left = LeftMargin
        BusNameLabel.Left = LeftMargin
        ' The barcode preview sits 5 further in than the text labels.
        PictureBox1.Left = LeftMargin + 5
        PictureBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Copies the controls into CompSetup0, padding most fields to a fixed minimum width, then
    ''' saves the record. PadRight never truncates, so longer text is stored at full length. Values
    ''' were already bounded by setsetings on each Leave or change.
    ''' </summary>
    Private Sub SaveBut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveBut.Click
        amountBox.Focus()
        CompSetup0.Vgap0 = Trim(VgapBox.Text).PadRight(5)
        CompSetup0.stkWidth0 = Trim(WidthBox.Text).PadRight(5)
        CompSetup0.colAcross0 = Trim(NumColumnsBox.Text)
        CompSetup0.pagetop0 = Trim(pagealineBox.Text).PadRight(3)
        CompSetup0.pageleft0 = Trim(LeftpageBox.Text).PadRight(3)
        ' The index is stored as text, and loadfile reads it back with Val.
        CompSetup0.barcodeType0 = ComboBox_Symbology.SelectedIndex.ToString.PadRight(2)
        CompSetup0.BarWidth0 = Trim(BarWidthBox.Text).PadRight(2)
        CompSetup0.Barcodeheight0 = Trim(barHeightBox.Text).PadRight(2)
        If bNameCk.Checked = True Then
            CompSetup0.ShowBusName0 = "1"
        Else
            CompSetup0.ShowBusName0 = "0"
        End If
        If PriceCk.Checked = True Then
            CompSetup0.showPrice0 = "1"
        Else
            CompSetup0.showPrice0 = "0"
        End If
        If DescripCk.Checked = True Then
            CompSetup0.showDescription0 = "1"
        Else
            CompSetup0.showDescription0 = "0"
        End If
        If priceRightJustCk.Checked = True Then
            CompSetup0.priceRightJust0 = "1"
        Else
            CompSetup0.priceRightJust0 = "0"
        End If
        If addchecksumCk.Checked = True Then
            CompSetup0.Addchecksum0 = "1"
        Else
            CompSetup0.Addchecksum0 = "0"
        End If
        CompSetup0.LeftMargin0 = Trim(leftMarginBox.Text).PadRight(3)
        CompSetup0.RightMargin0 = Trim(RightMarginBox.Text).PadRight(3)
        CompSetup0.TopBusName0 = BNameUpDown.Value.ToString.PadRight(4)
        CompSetup0.TopBarcode0 = barcodeUpDown.Value.ToString.PadRight(4)
        CompSetup0.TopPrice0 = PriceUpDown.Value.ToString.PadRight(4)
        CompSetup0.TopDescription0 = DescriptionUpDown.Value.ToString.PadRight(4)
        CompSetup0.fontBusName0 = Trim(bNameCombo.Text).PadRight(2)
        CompSetup0.fontPrice0 = Trim(PriceCombo.Text).PadRight(2)
        CompSetup0.fontDescription0 = Trim(DescriptionCombo.Text).PadRight(2)
        saveone("StkSetup" & computer & ".fil", 0, 1, rectypes.compsetup, compsetupln)
    End Sub

    Private Sub ComboBox_Symbology_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Symbology.SelectedIndexChanged
        ' Maps the list position to a symbology. Any other index, including -1 when nothing is
        ' selected, falls back to Code 39.
        Select Case ComboBox_Symbology.SelectedIndex
            Case 0 'Code 128
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code128
            Case 1 'Code 39 full ASCII
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code39_Extended
            Case 2 'Code 39
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code39
            Case 3 'UPCA
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Upca
            Case 4 'EAN 13
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Ean13
            Case 5 'EAN 8
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Ean8
            Case 6 'UPCE
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Upce
            Case 7 'Code 93
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code93
            Case 8 'UCC/EAN 128
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.UccEan128
            Case 9 'Industrial 2 of 5
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Industrial2of5
            Case 10 'Interleaved 2 of 5
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Interleaved2of5
            Case 11 'Code 11
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code11
            Case 12 'Codabar
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Codabar
            Case Else
                bcodeBox.SymbologyID = EaseSoftBarcode.Symbology.Code39
        End Select
        setsetings()
    End Sub

    ''' <summary>
    ''' One handler for many controls. Because it also runs on BarWidthBox.TextChanged, clearing
    ''' that box or typing a value outside 1 to 4 resets it to "2" at once.
    ''' </summary>
    Private Sub BarWidthBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LeftpageBox.Leave, pagealineBox.Leave, NumColumnsBox.Leave, BarWidthBox.TextChanged, BarWidthBox.Leave, VgapBox.Leave, PriceCk.CheckedChanged, DescripCk.CheckedChanged, bNameCk.CheckedChanged, WidthBox.Leave, barHeightBox.Leave, BNameUpDown.ValueChanged, PriceUpDown.ValueChanged, DescriptionUpDown.ValueChanged, bNameCombo.SelectedIndexChanged, bNameCombo.Leave, PriceCombo.SelectedIndexChanged, PriceCombo.Leave, DescriptionCombo.SelectedIndexChanged, DescriptionCombo.Leave, barcodeUpDown.ValueChanged, priceRightJustCk.CheckedChanged, addchecksumCk.CheckedChanged, leftMarginBox.Leave, RightMarginBox.Leave
        setsetings()
    End Sub

    Private Sub PagePanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PagePanel.Paint
        ' The border colour is passed as red, green and blue values, the same for all three
        ' panels.
        panborder(PagePanel, e, 205, 166, 84)
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        ' Draws the barcode control's image into a fixed 232 by 128 area, offset by 1.
        e.Graphics.DrawImage(bcodeBox.Picture, 1, 1, 232, 128)
    End Sub

    Private Sub PrintBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintBut.Click
        ' These globals and startrow are set before listForm.printtype runs. The start row is
        ' taken from the box, which is then reset to 1 for the next job.
        landPort = 0
        doctype = doctypes.stickerlist
        startrow = Val(StartRowBox.Text)
        StartRowBox.Text = "1"
        listForm.printtype()
        amountBox.Focus()
        amountBox.BackColor = Color.White
        seqcountbox.BackColor = Color.White
        Me.Activate()
    End Sub

    Private Sub texitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles texitbut.Click
        amountBox.Focus()
        ' With nothing pending, the array shrinks to one element. It is reallocated at full size
        ' when the form is shown again.
        If stickercount = 0 Then
            ReDim barcode0(0)
        End If
        Me.Hide()
    End Sub

    Private Sub newexitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles newexitbut.Click
        ' Shares the exit handler, so both buttons behave the same.
        texitbut_Click(sender, e)
    End Sub

    Private Sub helpBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles helpBut.Click
        loadhelp("stbarcod.htm")
    End Sub

    Private Sub Tminbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        ' Sets a fixed size rather than changing WindowState.
        Me.Height = 600
        Me.Width = 934
    End Sub

    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        panborder(Panel1, e, 205, 166, 84)
    End Sub

    Private Sub loadlastsaveBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loadlastsaveBut.Click
        loadfile()
    End Sub

    Private Sub newexitbut_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Symbology.Enter, ComboBox_Symbology.MouseEnter, LeftpageBox.Enter, LeftpageBox.MouseEnter, pagealineBox.Enter, pagealineBox.MouseEnter, NumColumnsBox.Enter, NumColumnsBox.MouseEnter, BarWidthBox.Enter, BarWidthBox.MouseEnter, VgapBox.Enter, VgapBox.MouseEnter, amountBox.MouseEnter, StartRowBox.Enter, StartRowBox.MouseEnter, newexitbut.MouseEnter, newexitbut.Enter, AddToPrintBut.Enter, AddToPrintBut.MouseEnter, PrintBut.Enter, PrintBut.MouseEnter, stickerPanel.MouseEnter, PriceCk.MouseEnter, DescripCk.MouseEnter, bNameCk.MouseEnter, WidthBox.Enter, WidthBox.MouseEnter, SaveBut.MouseEnter, SaveBut.Enter, barHeightBox.Enter, barHeightBox.MouseEnter, BNameUpDown.Move, PriceUpDown.Move, DescriptionUpDown.Move, bNameCombo.Enter, bNameCombo.MouseEnter, PriceCombo.Enter, PriceCombo.MouseEnter, DescriptionCombo.Enter, DescriptionCombo.MouseEnter, barcodeUpDown.Move, priceRightJustCk.MouseEnter, helpBut.Enter, helpBut.MouseEnter, tmaxbut.Enter, tmaxbut.MouseEnter, texitbut.Enter, texitbut.MouseEnter, Tminbut.Enter, Tminbut.MouseEnter, addchecksumCk.MouseEnter, loadlastsaveBut.Enter, loadlastsaveBut.MouseEnter, seqPartNumBox.Enter, seqPartNumBox.MouseEnter, SeqDescripBox.MouseEnter, SeqPriceBox.Enter, SeqPriceBox.MouseEnter, seqcountbox.MouseEnter, addseqBut.Enter, addseqBut.MouseEnter, clearBut.Enter, clearBut.MouseEnter, showboxCk.MouseEnter, leftMarginBox.Enter, leftMarginBox.MouseEnter, RightMarginBox.Enter, RightMarginBox.MouseEnter, pendingLabel.MouseEnter
        ' Shows the hovered or focused control's Tag as help text. sender is Object, so tag is
        ' resolved late-bound at run time.
        helpbox.Text = sender.tag
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        panborder(Panel3, e, 205, 166, 84)
    End Sub

End Class
