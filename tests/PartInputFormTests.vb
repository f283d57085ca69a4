''' <summary>
''' Exercises the part entry form over a two-part stock file, checking what reaches Stock.Pbf, the
''' in-memory copies part0 and parttemp0, and the yearly sales files. The constructor sets the
''' globals the part list would set before opening the form: list 1, record 1 loaded into partrec0,
''' partnew 0 for editing an existing part, and setToQut 0 for the normal mode. Each test gets its
''' own form, disposed afterwards. Box values are set before the handlers are called through Run
''' with the control as sender, in the order a user's typing and clicking would follow.
''' </summary>
Public Class PartInputFormTests
    Implements IDisposable

    Private ReadOnly folder As String
    Private ReadOnly form As partInputForm

    ' Part 1 of a two-part stock file, opened for change as the part list opens it.
    Public Sub New()
        folder = NewDataFolder()
        ChDir(AppDomain.CurrentDomain.BaseDirectory)
        WriteStock("AAA", "BBB")
        listnum = 1
        partrecnum = 1
        partrec0 = part0(1)
        partnew = 0
        setToQut = 0
        form = New partInputForm
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub ChangedPartIsRewrittenInPlace()
        form.Show()
        Assert.Equal("Part 1", form.Desbox.Text)
        ' Retail 23 over cost 10 with 15% tax is a 100% markup: 10 × 2 × 1.15 = 23.
        Assert.Equal("100.00", form.RetailPerBox.Text)
        form.Desbox.Text = "new handle"
        Run(form, "okbut_Click", form.okbut)
        Assert.Equal("New Handle", Trim(ReadPart(1).partname0))
        Assert.Equal("New Handle", Trim(parttemp0(1).partname0))
        Assert.Equal("BBB", Trim(ReadPart(2).partnum0))
        ' Still two 416-byte records: the change overwrote record 1 rather than appending.
        Assert.Equal(832L, New IO.FileInfo(folder & "Stock.Pbf").Length)
    End Sub

    <Fact>
    Public Sub OkAndNextThenOkAppendsANewPartWithItsSalesRecords()
        form.Show()
        ' OK and Next turns the form to a blank new part, titled New Part.
        Run(form, "OkNextBut_Click", form.OkNextBut)
        Assert.Equal("New Part", form.topLabel.Text)
        form.PartBox.Text = "CCC"
        form.Desbox.Text = "third part"
        Run(form, "okbut_Click", form.okbut)
        Dim added As partrec = ReadPart(3)
        Assert.Equal("CCC", Trim(added.partnum0))
        Assert.Equal("3", Trim(added.recordNum0))
        Assert.Equal("AAA", Trim(ReadPart(1).partnum0))
        ' The new part is appended as record 3 and also added to parttemp0, raising temparayENDI
        ' to 3.
        Assert.Equal(3, temparayENDI)
        Assert.Equal("CCC", Trim(parttemp0(3).partnum0))
        ' A new part gets a sales record in each of three yearly files counted back from taxyear
        ' 2026, so each file grows to three records of saleLn bytes.
        For Each year As String In {"2026", "2025", "2024"}
            Assert.Equal(3L * saleLn, New IO.FileInfo(folder & "Stock" & year & ".Pbs").Length)
        Next
    End Sub

    <Fact>
    Public Sub OkAndNextKeepsTheEnteredPartWhenTheStockFileCannotBeWritten()
        form.Show()
        Run(form, "OkNextBut_Click", form.OkNextBut)
        form.PartBox.Text = "CCC"
        ' Deleting the data folder makes the next save fail; AnswerDialogs dismisses the error so
        ' the handler returns.
        IO.Directory.Delete(folder, True)
        Using AnswerDialogs()
            Run(form, "OkNextBut_Click", form.OkNextBut)
        End Using
        ' The typed part number survives the failed save instead of being cleared for the next
        ' part.
        Assert.Equal("CCC", form.PartBox.Text)
    End Sub

    <Fact>
    Public Sub APictureChosenInThePicturesFolderIsReferencedAndKept()
        form.Show()
        IO.Directory.CreateDirectory(folder & "Pictures")
        ' The picture lies inside the data folder's Pictures folder, so only its file name is
        ' stored.
        Dim picture As String = folder & "Pictures/saw.png"
        Using image As New Bitmap(4, 4)
            image.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Dim size As Long = New IO.FileInfo(picture).Length
        ' The file dialog is answered by typing the full path and pressing Open.
        Using AnswerDialogs(picture)
            Run(form, "PictBut_Click", form.PictBut)
        End Using
        Assert.Equal("saw.png", form.PictureBox.Text)
        ' Choosing a file already in Pictures leaves its length unchanged.
        Assert.Equal(size, New IO.FileInfo(picture).Length)
    End Sub

    <Fact>
    Public Sub MarkupsSellsAndTaxesMoveTogetherInBothTaxModes()
        form.Show()
        ' With GST ticked, the markup comes first and tax is added on top: 100 × 1.2 = 120, plus
        ' 10% = 132, the tax being 12.
        form.Pricebox.Text = "100" : form.Taxbox.Text = "10" : form.WSalePerBox.Text = "20"
        Run(form, "WSalePerBox_Leave")
        Assert.Equal("132.00", form.WSalebox.Text)
        Assert.Equal("12.00", form.Taxwbox.Text)
        ' Each Enter handler runs before the new value is typed, as focus would arrive first.
        Run(form, "Taxbox_Enter", form.Taxbox)
        form.Taxbox.Text = "20"
        ' Changing the tax keeps the 20% markup and recalculates the sell price: 120 × 1.2 = 144.
        Run(form, "Taxbox_Leave")
        Assert.Equal("144.00", form.WSalebox.Text)
        Assert.Equal("20.00", form.WSalePerBox.Text)
        Run(form, "Pricebox_Enter", form.Pricebox)
        form.Pricebox.Text = "200"
        ' A new price carries both through: 200 × 1.2 × 1.2 = 288.
        Run(form, "Pricebox_Leave")
        Assert.Equal("288.00", form.WSalebox.Text)

        ' Without GST, markup and tax are each taken on the price and added: 200 + 40 + 20 = 260,
        ' the tax being 20.
        form.GSTCk.Checked = False
        form.Taxbox.Text = "10" : form.WSalePerBox.Text = "20"
        Run(form, "WSalePerBox_Leave")
        Assert.Equal("260.00", form.WSalebox.Text)
        Assert.Equal("20.00", form.Taxwbox.Text)
    End Sub

    <Fact>
    Public Sub AQuantityIsAddedToStockAndAMillionRefused()
        ' setToQut 2 opens the form in add-to-stock mode, with addQutBox enabled.
        setToQut = 2
        form.Show()
        Assert.True(form.addQutBox.Enabled)
        Assert.Equal("Increase Stock By", form.instocklabel.Text)
        ' A million is refused: the box is cleared and stock stays 5; 7 then raises it to 12 in
        ' the file.
        form.addQutBox.Text = "1000000"
        Run(form, "addQutBox_KeyDown", form.addQutBox, New KeyEventArgs(Keys.Enter))
        Assert.Equal("", form.addQutBox.Text)
        Assert.Equal("5", Trim(ReadPart(1).Stock0))
        form.addQutBox.Text = "7"
        Run(form, "addQutBox_KeyDown", form.addQutBox, New KeyEventArgs(Keys.Enter))
        Assert.Equal("12", Trim(ReadPart(1).Stock0))
    End Sub

    <Fact>
    Public Sub LinkFindsThePartAndARepeatedPartNumberIsMarked()
        form.Show()
        ' The link lookup ignores case: bbb finds record 2, BBB, and shows its name.
        form.LinkPartnumBox.Text = "bbb"
        Run(form, "LinkPartnumBox_Leave")
        Assert.Equal("2", Trim(form.LinkrecnumBox.Text))
        Assert.Equal("Part 2", form.linknameLabel.Text)
        Assert.Equal("0", form.Stockbox.Text)
        ' The number of another part in the file turns the box Tomato and shows repLabel; an
        ' unused number hides repLabel again.
        form.PartBox.Text = "bbb"
        Run(form, "PartBox_Leave")
        Assert.Equal(Color.Tomato, form.PartBox.BackColor)
        Assert.True(form.repLabel.Visible)
        form.PartBox.Text = "ccc"
        Run(form, "PartBox_Leave")
        Assert.False(form.repLabel.Visible)
    End Sub

    <Fact>
    Public Sub AddToStockAfterAnotherPartDoesNotMarkItRepeated()
        form.Show()
        ' The form is used for part 1 and hidden, then reopened on part 2 in add-to-stock mode.
        form.PartBox.Focus()
        form.Catologbox.Text = "CAT9"
        form.Hide()
        partrec0 = part0(2)
        setToQut = 2
        form.Show()
        ' Part 2's own number must not count as a repeat of another part, so the box stays white.
        Assert.Equal("BBB", form.PartBox.Text)
        Assert.Equal(Color.White, form.PartBox.BackColor)
    End Sub

End Class
