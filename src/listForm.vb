Partial Public Class listForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Index in barcode0 of the next sticker to print. It carries over from page to page and is set
    ''' back to 1 on each BeginPrint.
    ''' </summary>
    Private stickerat As Integer
    ''' <summary>
    ''' True until the first page has been laid out, so startrow applies only to that page.
    ''' </summary>
    Private firstpage As Boolean

    ' Shows the parts of parttemp0; row J is parttemp0(J + 1).
    Public Sub resetlist()
        Text = CurDir() & "\ Stock - " & bizName & " - " & FILENAME
        Listall.BeginUpdate()
        Listall.Items.Clear()
        For J As Integer = 1 To temparayENDI
            Dim row As New ListViewItem(Trim(parttemp0(J).partnum0))
            row.SubItems.Add(Trim(parttemp0(J).partname0))
            row.SubItems.Add(Format(Val(parttemp0(J).Retail0), "C"))
            row.SubItems.Add(Trim(parttemp0(J).Stock0))
            Listall.Items.Add(row)
        Next
        Listall.EndUpdate()
        ' listnum counts from 1, so a listnum of 0 or one past the last row selects nothing.
        If listnum > 0 And listnum <= temparayENDI Then
            Listall.Items(listnum - 1).Selected = True
            Listall.Items(listnum - 1).Focused = True
            Listall.EnsureVisible(listnum - 1)
        End If
    End Sub

    Private Sub openBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles openBut.Click, Listall.DoubleClick
        If Listall.FocusedItem Is Nothing Then Exit Sub
        ' listnum counts from 1 and indexes parttemp0. The row's recordNum0 gives the part's index
        ' in part0.
        listnum = Listall.FocusedItem.Index + 1
        partrecnum = CInt(Val(parttemp0(listnum).recordNum0))
        partrec0 = part0(partrecnum)
        partnew = 0
        setToQut = 0
        ' With neither stock option checked, setToQut stays 0.
        If addStockOpt.Checked Then setToQut = 2
        If setStockOpt.Checked Then setToQut = 3
        showpart()
    End Sub

    Private Sub newBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles newBut.Click
        ' A new part starts from a cleared partrec0, and partnew = 1 marks it as not yet in part0.
        clearpart(partrec0)
        partnew = 1
        setToQut = 0
        showpart()
    End Sub

    ' The part editor; its Build button leaves buildtag = 2 to open the part's build list.
    Private Sub showpart()
        partInputForm.ShowDialog()
        ' Under Mono a dialog that ends by hiding itself leaves the other windows disabled.
        For Each open As Form In Application.OpenForms
            open.Enabled = True
        Next
        ' The list is rebuilt after the editor closes, so edits show at once.
        resetlist()
        ' buildtag is read only after the editor has closed, so the build list opens after it and
        ' not over it.
        If buildtag = 2 Then
            buildtag = 0
            buildForm.ShowDialog()
        End If
    End Sub

    Private Sub barcodeBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles barcodeBut.Click
        ' listnum is 0 when no row has focus.
        listnum = 0
        If Listall.FocusedItem IsNot Nothing Then listnum = Listall.FocusedItem.Index + 1
        barcodeForm.Show()
        barcodeForm.setsetings()
        barcodeForm.BringToFront()
    End Sub

    Private Sub exitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.Click
        Hide()
    End Sub

    Private Sub listForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyData = Keys.Escape Then
            exitbut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Enter And Listall.Focused Then
            openBut_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Listall_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Listall.MouseEnter, changeOpt.MouseEnter, addStockOpt.MouseEnter, setStockOpt.MouseEnter, openBut.MouseEnter, newBut.MouseEnter, barcodeBut.MouseEnter, letterheadCk.MouseEnter, wholesaleCk.MouseEnter, bulkCk.MouseEnter, TradeCk.MouseEnter, RetailCk.MouseEnter, exitbut.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    ' Prints partrec0 (doctype 25) or the sticker print list (doctypes.stickerlist): a preview, then
    ' the printer.
    Public Sub printtype()
        ' A landPort of 1 prints landscape; any other value prints portrait.
        PrintDocument1.DefaultPageSettings.Landscape = (landPort = 1)
        ' Kept so the controller swapped in for the printer can be put back afterwards.
        Dim usual As Printing.PrintController = PrintDocument1.PrintController
        Using preview As New PrintPreviewDialog, choose As New PrintDialog
            preview.Document = PrintDocument1
            preview.ClientSize = New Size(700, 800)
            ' The preview runs BeginPrint, PrintPage and EndPrint with a preview controller, so
            ' EndPrint leaves the sticker list in place.
            preview.ShowDialog()
            ' Mono's preview has no working print button and keeps its own print controller, so the
            ' printer is offered after it.
            choose.Document = PrintDocument1
            PrintDocument1.PrintController = New Printing.StandardPrintController
            ' Printing runs BeginPrint again, so stickerat and firstpage start over.
            If choose.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
        End Using
        PrintDocument1.PrintController = usual
        If doctype = doctypes.stickerlist Then barcodeForm.setsetings()
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        stickerat = 1
        firstpage = True
    End Sub

    ' A print of the sticker list, not its preview, empties the list.
    Private Sub PrintDocument1_EndPrint(ByVal sender As Object, ByVal e As Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' Only the controller used for a real print has IsPreview False.
        If doctype = doctypes.stickerlist And Not PrintDocument1.PrintController.IsPreview Then
            stickercount = 0
            ReDim barcode0(0)
        End If
    End Sub

    ' Units are hundredths of an inch. Stickers fill NumColumns across from (stkPageLeft,
    ' stkPageTop), the first page from row startrow. Mono's printer places text in points while
    ' it draws lines and pictures in hundredths, so the page is drawn on a picture of it at 200
    ' dots an inch and the picture is printed.
    Friend Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The picture is twice the page size and has its scale set to 2, so drawing in hundredths
        ' of an inch lands on 200 dots an inch. A page 850 wide gives a picture 1700 pixels wide.
        Using page As New Bitmap(e.PageBounds.Width * 2, e.PageBounds.Height * 2), g As Graphics = Graphics.FromImage(page)
            page.SetResolution(100, 100)
            g.Clear(Color.White)
            g.ScaleTransform(2, 2)
            If doctype <> doctypes.stickerlist Then
                printpart(g, e.MarginBounds)
            Else
                ' A page 1100 high with stkPageTop 50 and stkHeight 100 gives Int(10.5) = 10 rows.
                ' Max keeps at least one row, so each page takes a sticker even when a sticker is
                ' taller than the page.
                Dim rows As Integer = Math.Max(1, CInt(Int((e.PageBounds.Height - stkPageTop) / stkHeight)))
                Dim slot As Integer = 0
                ' A startrow of 3 with 4 columns starts at slot 8 and leaves the first two rows
                ' blank.
                If firstpage And startrow > 1 Then slot = (startrow - 1) * NumColumns
                firstpage = False
                Do While stickerat <= stickercount And slot < rows * NumColumns
                    ' Slot 5 with 4 columns is column 1 (5 Mod 4) and row 1 (5 \ 4), counting from
                    ' 0.
                    printsticker(g, barcode0(stickerat), CSng(stkPageLeft + (slot Mod NumColumns) * stkWidth), CSng(stkPageTop + (slot \ NumColumns) * stkHeight))
                    stickerat += 1
                    slot += 1
                Loop
                ' Another page is asked for while stickers remain, so the list runs across as many
                ' pages as it needs.
                e.HasMorePages = stickerat <= stickercount
            End If
            ' The picture is drawn into the page bounds at half its pixel size, which maps it back
            ' onto the page.
            e.Graphics.DrawImage(page, e.PageBounds.X, e.PageBounds.Y, e.PageBounds.Width, e.PageBounds.Height)
        End Using
    End Sub

    ' One sticker laid out as barcodeForm's preview shows it.
    Private Sub printsticker(ByVal g As Graphics, ByVal sticker As barcode, ByVal x As Single, ByVal y As Single)
        With barcodeForm
            ' The name, price and description below are drawn only when their boxes are unchecked.
            If .showboxCk.Checked Then g.DrawRectangle(Pens.Black, x, y, CSng(stkWidth), CSng(stkHeight))
            If Not .bNameCk.Checked Then g.DrawString(.BusNameLabel.Text, .BusNameLabel.Font, Brushes.Black, x + CSng(LeftMargin), y + BusNameTop - 2)
            ' The single bcodeBox is set to each sticker's number in turn, and its Picture is read
            ' straight after.
            .bcodeBox.TextToEncode = sticker.Bpartnum0
            ' The clip keeps the barcode picture inside the area of PictureBox1 on barcodeForm.
            g.SetClip(New RectangleF(x + .PictureBox1.Left, y + .PictureBox1.Top, .PictureBox1.Width, .PictureBox1.Height))
            g.DrawImage(.bcodeBox.Picture, x + .PictureBox1.Left + 1, y + .PictureBox1.Top + 1, 232, 128)
            g.ResetClip()
            Dim price As String = Format(Val(sticker.BRetail0), "C")
            Dim left As Single = CSng(PriceLeft)
            ' Right justified, the price starts at stkWidth minus its width and rightMargin. A
            ' sticker 250 wide with a price 60 wide and a margin of 10 puts it at 180.
            If .priceRightJustCk.Checked Then left = CSng(stkWidth - (g.MeasureString(price, .PriceLabel.Font).Width + rightMargin))
            If Not .PriceCk.Checked Then g.DrawString(price, .PriceLabel.Font, Brushes.Black, x + left, y + PriceTop - 2)
            ' The rectangle makes a long description wrap inside the size of the description
            ' label.
            If Not .DescripCk.Checked Then g.DrawString(sticker.Bpartname0, .DescripionLabel.Font, Brushes.Black, New RectangleF(x + CSng(LeftMargin), y + DescriptionTop - 2, .DescripionLabel.Width, .DescripionLabel.Height))
        End With
    End Sub

    ' One page of partrec0: the heading, the part and the prices whose boxes are ticked.
    Private Sub printpart(ByVal g As Graphics, ByVal margin As Rectangle)
        Dim lines As New List(Of String)
        For n As Integer = 1 To If(letterheadCk.Checked, 5, 1)
            If Trim(HEAD0(n).textdata0) <> "" Then lines.Add(Trim(HEAD0(n).textdata0))
        Next
        lines.Add("")
        lines.Add("Part / Barcode:  " & Trim(partrec0.partnum0))
        lines.Add("Description:  " & Trim(partrec0.partname0))
        lines.Add("Catalogue:  " & Trim(partrec0.catalogNum0))
        If wholesaleCk.Checked Then lines.Add("Wholesale Price:  " & Format(Val(partrec0.wholeSale0), "C"))
        If bulkCk.Checked Then lines.Add("Bulk Price:  " & Format(Val(partrec0.Bulk0), "C"))
        If TradeCk.Checked Then lines.Add("Trade Price:  " & Format(Val(partrec0.Trade0), "C"))
        If RetailCk.Checked Then lines.Add("Retail Price:  " & Format(Val(partrec0.Retail0), "C"))
        Using font As New Font("Arial", 12)
            For n As Integer = 0 To lines.Count - 1
                ' Lines are 24 hundredths of an inch apart, so line n is drawn at the top margin
                ' plus 24 × n.
                g.DrawString(lines(n), font, Brushes.Black, margin.Left, margin.Top + n * 24)
            Next
        End Using
    End Sub

End Class
