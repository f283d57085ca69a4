''' <summary>
''' Drives the import form against a fresh data folder, where a comma-separated price file becomes
''' 416-byte part records in the stock file, one per non-blank line, with prices derived from the
''' buy column and the form's defaults. Each test starts from BlankImportform, which fetches the
''' project's shared default Importform and clears its text boxes and tax ticks. The test then
''' names, by number, which file column feeds each box. MakeImportrec is tested alone by filling
''' fielddata directly. The saved setup is written with okbut_Click and read back by a second,
''' separate form through its file list.
''' </summary>
Public Class ImportformTests

    ' The form that Loadimportdata hands each record to, with every box empty and GST ticked.
    Private Function BlankImportform() As Importform
        ' The default instance is shared by every test, so every text box is emptied below; labels
        ' and the other ticks keep what an earlier test left.
        Dim form As Importform = Global.pricebook.My.MyProject.Forms.Importform
        form.costTaxCK.Checked = False
        form.sellTaxCk.Checked = False
        form.GSTCk.Checked = True
        For Each box As Control In AllControls(form)
            If TypeOf box Is TextBox Then box.Text = ""
        Next
        Return form
    End Function

    <Fact>
    Public Sub ImportWritesOnePartRecordPerLine()
        Dim folder As String = NewDataFolder()
        Dim form As Importform = BlankImportform()
        form.PartBox.Text = "1" : form.Desbox.Text = "2" : form.Catologbox.Text = "3"
        form.buyBox.Text = "4" : form.Pricebox.Text = "4"
        form.dfTaxBox.Text = "10" : form.RetailPerBox.Text = "50"
        ' The quoted description keeps its comma, and the empty line between the two records is
        ' skipped, so CNT comes out as 2 rather than 3.
        IO.File.WriteAllText(folder & "prices.csv", "ham1,""claw hammer, 16oz"",C1,20" & vbLf & vbLf & "saw2,hand saw,C2,40" & vbLf)
        ' A blank record is saved first so the stock file exists before the import, which then
        ' leaves exactly two 416-byte records, 832 bytes.
        clearpart(partrec0)
        saveone("Stock.Pbf", 0, 1, 1, 416)
        Loadimportdata(folder & "prices.csv", "stock.pbf", CNT, 4, 44)
        Assert.Equal(2, CNT)
        Assert.Equal(832L, New IO.FileInfo(folder & "Stock.Pbf").Length)
        Dim first As partrec = ReadPart(1)
        ' Part numbers are upper-cased and descriptions capitalised word by word.
        Assert.Equal("HAM1", Trim(first.partnum0))
        Assert.Equal("Claw Hammer, 16oz", Trim(first.partname0))
        ' Retail is the buy column marked up by RetailPerBox and then taxed by dfTaxBox: 20 × 1.5
        ' = 30, × 1.1 = 33; the second line gives 40 × 1.5 × 1.1 = 66.
        Assert.Equal(33D, CDec(Val(first.Retail0)))
        Dim second As partrec = ReadPart(2)
        Assert.Equal("2", Trim(second.recordNum0))
        Assert.Equal(66D, CDec(Val(second.Retail0)))
    End Sub

    <Fact>
    Public Sub ImportOverAStockFileFromAMissingFileStopsWithTheFormOpen()
        Dim folder As String = NewDataFolder()
        WriteStock("AAA")
        Dim form As Importform = BlankImportform()
        ' FromFileBox names a file that was never written, while Stock already exists from
        ' WriteStock, so the import cannot read its source.
        form.bwNameBox.Text = "Stock" : form.FieldsBox.Text = "4" : form.FromFileBox.Text = folder & "gone.csv"
        form.PartBox.Text = "1" : form.Desbox.Text = "2" : form.Catologbox.Text = "3"
        form.buyBox.Text = "4" : form.Pricebox.Text = "4"
        form.Show()
        ' Any message box raised is answered with Yes or OK; the form must end still shown and
        ' enabled.
        Using AnswerDialogs()
            Run(form, "ImportBut_Click")
        End Using
        Assert.True(form.Visible)
        Assert.True(form.Enabled)
        form.Hide()
    End Sub

    <Fact>
    Public Sub MakeImportrecTakesColumnsOverDefaultsAndAppliesTaxAndFloors()
        NewDataFolder()
        Dim form As Importform = BlankImportform()
        form.PartBox.Text = "1" : form.buyBox.Text = "2" : form.Pricebox.Text = "2"
        form.GroupBox.Text = "3" : form.dfGroupBox.Text = "default group"
        form.dfStockbox.Text = "7"
        form.dfTaxBox.Text = "15"
        form.Retailbox.Text = "4"
        form.TradePerBox.Text = "20"
        form.costTaxCK.Checked = True
        form.sellTaxCk.Checked = True
        ' Columns count from 1, so slot 0 is unused: 1 is the part number, 2 the buy and price, 3
        ' the group, 4 the retail.
        fielddata = {"", "p9", "115", "power tools", "100"}
        ' With costTaxCK ticked, the 115 buy column includes the 15% tax, so buy and cost come out
        ' as 115 / 1.15 = 100. With sellTaxCk ticked, the retail column 100 is taken before tax
        ' and gives 115. Trade is 100 × 1.2 × 1.15 = 138, and with no wholesale markup, wholesale
        ' stays at cost, 100.
        form.MakeImportrec(9)
        Assert.Equal("9", Trim(partrec0.recordNum0))
        ' The group column wins over dfGroupBox and is capitalised word by word.
        Assert.Equal("Power Tools", Trim(partrec0.groupNam0))
        ' No stock column is mapped, so dfStockbox supplies 7.
        Assert.Equal("7", Trim(partrec0.Stock0))
        Assert.Equal(100.0, Val(partrec0.buy0), 6)
        Assert.Equal(100.0, Val(partrec0.cost0), 6)
        Assert.Equal(115.0, Val(partrec0.Retail0), 6)
        Assert.Equal(138.0, Val(partrec0.Trade0), 6)
        Assert.Equal(100.0, Val(partrec0.wholeSale0), 6)
        ' Before this test sets the labels, the record takes supplier 1 and category 101.
        Assert.Equal("1", Trim(partrec0.SuppAct0))
        Assert.Equal("101", partrec0.categoryNum0)
        ' Without costTaxCK the buy column is used as cost unchanged, 115; with the group column
        ' empty the default group is taken, and the labels now supply supplier and category.
        form.costTaxCK.Checked = False
        form.GroupBox.Text = ""
        form.supLabel.Text = "3"
        form.catLabel.Text = "104"
        form.MakeImportrec(10)
        Assert.Equal("Default Group", Trim(partrec0.groupNam0))
        Assert.Equal(115.0, Val(partrec0.cost0), 6)
        Assert.Equal("3", Trim(partrec0.SuppAct0))
        Assert.Equal("104", partrec0.categoryNum0)
    End Sub

    <Fact>
    Public Sub SavedSetupLoadsBackIntoEveryBox()
        Dim folder As String = NewDataFolder()
        ' A tab-delimited sample whose last field comes back as "CR - c" in fieldlist once the
        ' setup reloads.
        IO.File.WriteAllText(folder & "prices.csv", "a" & vbTab & "b" & vbTab & "c" & vbLf)
        Dim form As Importform = BlankImportform()
        form.bwNameBox.Text = "Supplier1" : form.FieldsBox.Text = "3" : form.FromFileBox.Text = folder & "prices.csv"
        form.TabOpt.Checked = True
        form.PartBox.Text = "1" : form.Desbox.Text = "2" : form.RetailPerBox.Text = "45.5"
        form.dfNoteBox.Text = "imported" : form.catLabel.Text = "103" : form.HireCk.Checked = True
        ' okbut_Click writes the setup as bwNameBox plus .pbi in the data folder, 315 bytes.
        Run(form, "okbut_Click")
        Assert.Equal(315L, New IO.FileInfo(folder & "Supplier1.pbi").Length)

        ' A new form rather than the shared default, so every value checked must have come from
        ' the file.
        Dim loaded As New Importform
        ' Setting Path refreshes the list, so the saved .pbi can be found and selected.
        loaded.FileListBox.Path = folder
        loaded.FileListBox.SelectedIndex = loaded.FileListBox.FindStringExact("Supplier1.pbi")
        ' The double-click handler fills every box from the selected file and re-reads the sample
        ' file as tab-delimited, which refills fieldlist.
        Run(loaded, "FileListBox_MouseDoubleClick", Nothing, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        Assert.Equal("Supplier1", loaded.bwNameBox.Text)
        Assert.Equal("3", loaded.FieldsBox.Text)
        Assert.True(loaded.TabOpt.Checked)
        Assert.Equal("2", loaded.Desbox.Text)
        Assert.Equal("45.5", loaded.RetailPerBox.Text)
        Assert.Equal("imported", loaded.dfNoteBox.Text)
        Assert.Equal("103", loaded.catLabel.Text)
        Assert.True(loaded.HireCk.Checked)
        Assert.Equal("CR - c", fieldlist(3))
    End Sub

End Class
