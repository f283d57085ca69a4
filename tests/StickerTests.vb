''' <summary>
''' Tests sticker printing through the project's shared listForm and barcodeForm instances: parts
''' and number sequences queued into barcode0, settings checked and saved, and pages drawn into
''' bitmaps. Because the instances are shared, tests that change settings put them back at the end.
''' PrintPage calls listForm's print handler with a Graphics on a letter-size bitmap with
''' 100-hundredths margins. Dark and Inked then probe the pixels where a sticker or a text line
''' should fall.
''' </summary>
Public Class StickerTests

    Private ReadOnly parts As listForm
    Private ReadOnly stickers As barcodeForm

    Public Sub New()
        NewDataFolder()
        parts = Global.pricebook.My.MyProject.Forms.listForm
        stickers = Global.pricebook.My.MyProject.Forms.barcodeForm
        WriteStock("111111", "222222", "333333")
        listnum = 1
        stickercount = 0
        ' Fills the part list so its rows can be selected.
        parts.resetlist()
    End Sub

    <Fact>
    Public Sub SelectedRowsAndSequenceNumbersFillThePrintList()
        parts.Show()
        For Each row As ListViewItem In parts.Listall.Items
            row.Selected = True
        Next
        ' Each selected row is queued twice, so three parts give six stickers.
        stickers.amountBox.Text = "2"
        Run(stickers, "AddToPrintBut_Click")
        stickers.seqPartNumBox.Text = "500" : stickers.seqcountbox.Text = "5" : stickers.SeqPriceBox.Text = "1.5"
        ' A sequence of 5 from 500 adds 500 to 504, making 11; barcode0 counts from 1.
        Run(stickers, "addseqBut_Click")
        Assert.Equal(11, stickercount)
        Assert.Equal("11", stickers.pendingLabel.Text)
        Assert.Equal({"111111", "111111", "222222", "222222", "333333", "333333", "500", "501", "502", "503", "504"}, barcode0.Skip(1).Take(11).Select(Function(s) s.Bpartnum0).ToArray())
        ' 989 more bring the count to exactly 1000, which is still accepted.
        stickers.seqcountbox.Text = "989"
        Run(stickers, "addseqBut_Click")
        Assert.Equal(1000, stickercount)
        Run(stickers, "clearBut_Click")
        Assert.Equal(0, stickercount)
    End Sub

    <Fact>
    Public Sub SettingsOutOfRangeAreReset()
        ' Each value is out of range and must come back as the one listed in the assertion below.
        stickers.BarWidthBox.Text = "9" : stickers.NumColumnsBox.Text = "7" : stickers.VgapBox.Text = "5"
        stickers.WidthBox.Text = "200" : stickers.barHeightBox.Text = "1" : stickers.bNameCombo.Text = "30"
        stickers.BNameUpDown.Value = 0
        stickers.setsetings()
        Assert.Equal({"2", "2", "25.4", "100", "8", "8"}, {stickers.BarWidthBox.Text, stickers.NumColumnsBox.Text, stickers.VgapBox.Text, stickers.WidthBox.Text, stickers.barHeightBox.Text, stickers.bNameCombo.Text})
        ' The 25.4 gap gives a sticker height of 99.949 hundredths of an inch.
        Assert.Equal(99.949, stkHeight, 6)
        Assert.Equal(1, BusNameTop)
        Assert.Equal(12, stickers.bcodeBox.NarrowBarWidth)
    End Sub

    <Fact>
    Public Sub EachListedSymbologyIsDrawnAndTheCheckDigitOnlyWhereOptional()
        ' UPC-A takes no optional check digit, so ticking the box is undone.
        stickers.ComboBox_Symbology.SelectedIndex = 3
        Assert.Equal(EaseSoftBarcode.Symbology.Upca, stickers.bcodeBox.SymbologyID)
        stickers.addchecksumCk.Checked = True
        Assert.False(stickers.addchecksumCk.Checked)
        stickers.ComboBox_Symbology.SelectedIndex = 2
        Assert.Equal(EaseSoftBarcode.Symbology.Code39, stickers.bcodeBox.SymbologyID)
        ' Code 39 has an optional check digit, so the tick reaches the barcode control.
        stickers.addchecksumCk.Checked = True
        Assert.True(stickers.bcodeBox.AddCheckDigit)
        stickers.addchecksumCk.Checked = False
        ' Back to the first symbology for the tests that share this form.
        stickers.ComboBox_Symbology.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub SavedSettingsLoadBack()
        computer = "testpc"
        stickers.NumColumnsBox.Text = "3" : stickers.WidthBox.Text = "60" : stickers.PriceCk.Checked = True
        Run(stickers, "SaveBut_Click")
        stickers.NumColumnsBox.Text = "1" : stickers.WidthBox.Text = "90" : stickers.PriceCk.Checked = False
        ' Loading the last save restores all three values changed after it.
        Run(stickers, "loadlastsaveBut_Click")
        Assert.Equal("3", stickers.NumColumnsBox.Text)
        Assert.Equal("60", stickers.WidthBox.Text)
        Assert.True(stickers.PriceCk.Checked)
        ' Defaults are put back for the other tests.
        stickers.PriceCk.Checked = False
        stickers.NumColumnsBox.Text = "2" : stickers.WidthBox.Text = "100"
        stickers.setsetings()
    End Sub

    ' Prints the list onto a letter-size page of hundredths of an inch; True where a page follows.
    Private Function PrintPage(ByVal page As Bitmap) As Boolean
        Using g As Graphics = Graphics.FromImage(page)
            g.Clear(Color.White)
            ' Page bounds of 850 × 1100 are a letter page in hundredths of an inch; margins of 100
            ' leave 650 × 900.
            Dim e As New Printing.PrintPageEventArgs(g, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            ' The handler is called directly, so each call draws one page and sets HasMorePages.
            parts.PrintDocument1_PrintPage(parts.PrintDocument1, e)
            Return e.HasMorePages
        End Using
    End Function

    Private Function Dark(ByVal page As Bitmap, ByVal x As Double, ByVal y As Double) As Boolean
        ' Probes a plus shape of five pixels, so a line one pixel off the point still counts.
        For d As Integer = -1 To 1
            If page.GetPixel(CInt(x) + d, CInt(y)).GetBrightness() < 0.5 Or page.GetPixel(CInt(x), CInt(y) + d).GetBrightness() < 0.5 Then Return True
        Next
        Return False
    End Function

    <Fact>
    Public Sub StickersFillTheSheetFromTheStartRowInTheSetColumns()
        stickers.showboxCk.Checked = True
        stickers.bNameCk.Checked = True : stickers.PriceCk.Checked = True : stickers.DescripCk.Checked = True
        stickers.NumColumnsBox.Text = "2" : stickers.WidthBox.Text = "100" : stickers.VgapBox.Text = "25.4"
        ' Top and left offsets of 10 and 5 are read back below as stkPageTop 39 and stkPageLeft
        ' 20.
        stickers.pagealineBox.Text = "10" : stickers.LeftpageBox.Text = "5"
        stickers.setsetings()
        stickers.seqPartNumBox.Text = "700" : stickers.seqcountbox.Text = "25"
        Run(stickers, "addseqBut_Click")
        doctype = doctypes.stickerlist
        ' Printing starts at row 2, so row 1 of the first page stays empty.
        startrow = 2
        Run(parts, "PrintDocument1_BeginPrint", Nothing, New Printing.PrintEventArgs())
        Dim page As New Bitmap(850, 1100)
        ' 25 stickers start at row 2 in two columns: rows 2 to 10 take 18 on page 1, and a second
        ' page follows.
        Assert.True(PrintPage(page))
        Assert.Equal(39, stkPageTop)
        Assert.Equal(20, stkPageLeft)
        Assert.False(Dark(page, stkPageLeft + 150, stkPageTop))
        Assert.True(Dark(page, stkPageLeft, stkPageTop + stkHeight + 50))
        Assert.True(Dark(page, stkPageLeft + 2 * stkWidth, stkPageTop + stkHeight + 50))
        Assert.True(Dark(page, stkPageLeft + 2 * stkWidth, stkPageTop + 9 * stkHeight + 50))
        ' Page 2 holds the other 7: three full rows and one more in row 4, column 1, so row 4,
        ' column 2 is blank.
        Assert.False(PrintPage(page))
        Assert.True(Dark(page, stkPageLeft, stkPageTop + 50))
        Assert.True(Dark(page, stkPageLeft, stkPageTop + 3 * stkHeight + 50))
        Assert.False(Dark(page, stkPageLeft + 2 * stkWidth, stkPageTop + 3 * stkHeight + 50))
        stickers.showboxCk.Checked = False
        stickers.bNameCk.Checked = False : stickers.PriceCk.Checked = False : stickers.DescripCk.Checked = False
        stickers.pagealineBox.Text = "0" : stickers.LeftpageBox.Text = "0"
        Run(stickers, "clearBut_Click")
    End Sub

    ' Line n of a part page is drawn 24 hundredths below line n - 1, from the top margin.
    Private Function Inked(ByVal page As Bitmap, ByVal line As Integer) As Boolean
        ' A band 18 hundredths deep from the top of line n, across the left part of the text.
        For y As Integer = 100 + line * 24 To 100 + line * 24 + 18
            For x As Integer = 100 To 400
                If page.GetPixel(x, y).GetBrightness() < 0.5 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub PartPageHasTheHeadingAndOnlyTheTickedPrices()
        HEAD0(1).textdata0 = "Test Shop"
        partrec0 = part0(1)
        doctype = 25
        parts.letterheadCk.Checked = False
        parts.bulkCk.Checked = False : parts.TradeCk.Checked = False
        parts.wholesaleCk.Checked = True : parts.RetailCk.Checked = True
        Dim page As New Bitmap(850, 1100)
        PrintPage(page)
        Assert.Equal({True, False, True, True, True, True, True, False}, Enumerable.Range(0, 8).Select(Function(n) Inked(page, n)).ToArray())
        parts.wholesaleCk.Checked = False
        PrintPage(page)
        Assert.False(Inked(page, 6))
        ' Restores the shared form's ticks for later tests.
        parts.letterheadCk.Checked = True : parts.RetailCk.Checked = True
    End Sub

End Class
