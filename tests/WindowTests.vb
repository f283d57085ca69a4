' The stock file list, the pickers, the build list and the part documents, as the windows join them.
Public Class WindowTests

    Private ReadOnly folder As String

    Public Sub New()
        folder = NewDataFolder()
        ' Record 2 has no part number, padded as the part form writes it.
        WriteStock("AAA", Space(15), "CCC")
        ' Part 1, AAA, is the current part for the build list and documents tests.
        partrec0 = part0(1)
    End Sub

    <Fact>
    Public Sub OpeningAStockFileListsItsNumberedParts()
        Dim main As priceform = Global.pricebook.My.MyProject.Forms.priceform
        main.Show()
        ' Stock.Pbf is selected in the main form's file list before opening.
        main.FileListBox.SelectedIndex = main.FileListBox.FindStringExact("Stock.Pbf")
        Run(main, "openBut_Click", main.openBut)
        Dim rows As ListView.ListViewItemCollection = Global.pricebook.My.MyProject.Forms.listForm.Listall.Items
        ' Three records are loaded, but the one with a blank part number is not listed, so two
        ' rows show, with CCC second.
        Assert.Equal(2, rows.Count)
        ' The columns are part number, name, retail in currency format, and stock.
        Assert.Equal({"CCC", "Part 3", Format(23, "C"), "5"}, rows(1).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray())
        Assert.Equal(3, partarayENDI)
        main.Hide()
    End Sub

    ' The picker is answered as it opens: the row of the wanted number is chosen with OK.
    <Fact>
    Public Sub ListButtonsPutThePickedNumberAndItsNameBesideIt()
        custrec0.name0 = "Bolt Co"
        ' Bolt Co is saved as record 2 of the supplier file and copied into custaray0 for the
        ' picker.
        saveone("SNamedata.bw1", 0, 2, 10, custln)
        custendi = 3
        ReDim custaray0(custendi)
        custaray0(2) = custrec0
        cat0(103).catnam0 = "Fasteners"
        Dim part As New partInputForm
        Dim picker As catsuppform = Global.pricebook.My.MyProject.Forms.catsuppform
        Dim wanted As String = "103"
        ' One shared picker serves both buttons; this handler answers it when it becomes visible
        ' by selecting the row for wanted and pressing OK.
        Dim choose As EventHandler = Sub()
                                         If Not picker.Visible Then Exit Sub
                                         picker.catList.Items.Cast(Of ListViewItem).First(Function(row) row.Text = wanted).Selected = True
                                         Run(picker, "okBut_Click", picker.okBut)
                                     End Sub
        AddHandler picker.VisibleChanged, choose
        part.Show()
        Run(part, "listCatBut_Click", part.listCatBut)
        ' The same picker then lists suppliers, so the wanted row changes to 2.
        wanted = "2"
        Run(part, "listsuppBut_Click", part.listsuppBut)
        ' Removed so that later tests do not answer the shared picker.
        RemoveHandler picker.VisibleChanged, choose
        Assert.Equal({"103", "Fasteners"}, {part.Catbox.Text, Trim(part.catLabel.Text)})
        Assert.Equal({"2", "Bolt Co"}, {part.supplierbox.Text, Trim(part.supLabel.Text)})
        part.Dispose()
    End Sub

    <Fact>
    Public Sub BuildListTakesPartsOfTheFileAndRemoveTakesThemOut()
        Dim build As buildForm = Global.pricebook.My.MyProject.Forms.buildForm
        build.Show()
        ' Add refuses a number that its lookup does not find in the file; its message is not reached.
        Assert.Equal(0, build.findpart("BBB"))
        build.partnumBox.Text = "ccc" : build.qtyBox.Text = "2.5"
        Run(build, "addBut_Click", build.addBut)
        ' The build list file is named after the stock file and the current part, AAA, and holds
        ' the upper-cased part number and the quantity.
        Assert.Equal({"CCC,2.5"}, IO.File.ReadAllLines(folder & "Stock-AAA.bld"))
        build.buildList.Items(0).Selected = True
        Run(build, "removeBut_Click", build.removeBut)
        ' Removing the last item deletes the file rather than leaving it empty.
        Assert.False(IO.File.Exists(folder & "Stock-AAA.bld"))
        build.Hide()
    End Sub

    <Fact>
    Public Sub DocumentsListTheFilesOfThePartAndMarkThePart()
        Dim docs As docmanform = Global.pricebook.My.MyProject.Forms.docmanform
        ' A part's documents sit in a folder under Documents named by its part number.
        IO.Directory.CreateDirectory(folder & "Documents/AAA")
        IO.File.WriteAllText(folder & "Documents/AAA/spec.txt", "spec")
        docs.Show()
        Assert.Equal({"spec.txt"}, docs.docList.Items.Cast(Of String).ToArray())
        ' Listing a file marks the current part as having documents; showing the form again after
        ' the file is deleted sets the mark back to 0.
        Assert.Equal("1", partrec0.Documents0)
        docs.Hide()
        IO.File.Delete(folder & "Documents/AAA/spec.txt")
        docs.Show()
        Assert.Equal(0, docs.docList.Items.Count)
        Assert.Equal("0", partrec0.Documents0)
        docs.Hide()
    End Sub

End Class
