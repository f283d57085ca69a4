' Edits one part record on a form, saves it, and handles the form's buttons, keyboard movement and
' help text. okbut_Click copies the form into partrec0 as padded strings and flags, then either
' rewrites the existing record or appends a new one. Appending also writes zeroed sales rows into
' three yearly sales files. OkNext, OkCOPY, Print and Doc clear nopartnum, call okbut_Click, and
' stop if it set nopartnum to 1. The flag partnew (0 edits, 1 adds) is shared across these paths,
' and so are the arrays part0 and parttemp0 with their end counters. Leave and Enter handlers
' check for duplicate part numbers, resolve linked parts, and carry a buy-price change into the
' cost price.
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    Private Sub okbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles okbut.Click
        '   *              *****     TEST PART FOR A NUMBER       ****
        If Trim(PartBox.Text) = "" Then
            MsgBox("No Part Number has been entered", MsgBoxStyle.Critical)
            PartBox.Focus()
            nopartnum = 1
            Exit Sub
        End If
        '               ************    END OF PART TEST ********
        ' SET UP TO either ADD or SUB from STOCK
        If Trim(addQutBox.Text) <> "" And addQutBox.Enabled = True Then
            If setToQut = 2 Then
                ' setToQut 2 adds the entered amount to the stock on hand, so stock "10" plus "5"
                ' gives "15". Val reads text that is not a number as 0, so a blank stock box plus
                ' "5" also gives "5".
                Stockbox.Text = Trim(Str(Val(Stockbox.Text) + Val(addQutBox.Text)))
            End If
            If setToQut = 3 Then
                ' setToQut 3 replaces the stock with the entered amount. Any other value leaves
                ' the stock alone, yet the amount box is still cleared below.
                Stockbox.Text = Trim(Str(Val(addQutBox.Text)))
            End If
            addQutBox.Text = ""
        End If
        '*****    END ADD amount stock / sub amount from Stock
        If Val(partrec0.Documents0) <> 0 Then
            ' The document button is highlighted when Documents0 holds a nonzero number.
            Docbut.BackColor = Color.DeepSkyBlue
        Else
            Docbut.BackColor = Color.Transparent
        End If
        ' PadRight only pads and never cuts, so a part number longer than 15 characters is stored
        ' at full length.
        partrec0.partnum0 = UCase(Trim(PartBox.Text)).PadRight(15)
        partrec0.catalogNum0 = UCase(Trim(Catologbox.Text)).PadRight(20)
        partrec0.groupNam0 = BCaseF(Trim(GroupBox.Text)).PadRight(15)
        partrec0.partname0 = BCaseF(Trim(Desbox.Text)).PadRight(45)
        ' Most free-text and numeric fields get one trailing space, so each stored field has at
        ' least one character even when its box is empty.
        partrec0.LinkPartNum0 = UCase(Trim(LinkPartnumBox.Text)) + " "
        ' With no linked part, the link record and quantity boxes become a single space, and the
        ' two lines below store them as " ".
        If Trim(partrec0.LinkPartNum0) = "" Then
            LinkrecnumBox.Text = " "
            LinkQtyBox.Text = " "
        End If
        partrec0.LinkPartrecnum0 = Trim(LinkrecnumBox.Text) + " "
        partrec0.LinkPartQut0 = Trim(LinkQtyBox.Text) + " "
        ' Str puts a leading space before non-negative numbers and Trim removes it. Val stops at
        ' the first character that is not numeric, so "12.5x" is stored as "12.5 ".
        partrec0.buy0 = Trim(Str(Val(buyBox.Text))) + " "
        partrec0.cost0 = Trim(Str(Val(Pricebox.Text))) + " "
        partrec0.tax0 = Trim(Str(Val(Taxbox.Text))) + " "
        ' This flag is inverted compared with the flags below: a checked box stores "0" and an
        ' unchecked one stores "1".
        If GSTCk.Checked = True Then
            partrec0.TaxBeforMarkup0 = "0"
        Else
            partrec0.TaxBeforMarkup0 = "1"
        End If
        partrec0.Points0 = Trim(Str(Val(pointsBox.Text))) + " "
        partrec0.wholeSale0 = Trim(WSalebox.Text) + " "
        partrec0.Bulk0 = Trim(bulkBox.Text) + " "
        partrec0.Trade0 = Trim(Tradebox.Text) + " "
        partrec0.Retail0 = Trim(Retailbox.Text) + " "
        ' These second-price values come from form variables, not text boxes.
        partrec0.buy20 = Trim(Str(Buy2)) + " "
        partrec0.cost20 = Trim(Str(Price2)) + " "
        partrec0.RBPoints0 = Trim(Str(Points2)) + " "
        partrec0.wholeSale20 = Trim(Str(wSale2)) + " "
        partrec0.bulk20 = Trim(Str(bulk2)) + " "
        partrec0.Trade20 = Trim(Str(Trade2)) + " "
        ' Retail2 is zero-padded to five whole digits, with two to four decimals. For example,
        ' 12.5 gives "00012.50" and 3.14159 gives "00003.1416".
        partrec0.Retail20 = Format(Retail2, "00000.00##")
        partrec0.RollBackCode0 = Trim(RBackNum.Text) + " "
        partrec0.PartDate0 = Trim(dateBox.Text) + " "
        If Trim(dateBox.Text) = "" Then
            ' An empty date becomes month-year, as in "07-25". Str(Year) has a leading space that
            ' Trim removes, and Mid then takes the last two digits of the year.
            partrec0.PartDate0 = Format(Month(Now), "00") + "-" + Mid(Trim(Str(Year(Now))), 3, 2)
        End If
        If MustHaveCk.Checked = True Then
            partrec0.Musthave0 = "1"
        Else
            partrec0.Musthave0 = "0"
        End If
        If AskQutCk.Checked = True Then
            partrec0.AskQut0 = "1"
        Else
            partrec0.AskQut0 = "0"
        End If
        If AskPriceCk.Checked = True Then
            partrec0.AskPrice0 = "1"
        Else
            partrec0.AskPrice0 = "0"
        End If
        If AskDisCk.Checked = True Then
            partrec0.AskDiscount0 = "1"
        Else
            partrec0.AskDiscount0 = "0"
        End If
        If AskCostCk.Checked = True Then
            partrec0.AskCostAt0 = "1"
        Else
            partrec0.AskCostAt0 = "0"
        End If
        ' Stock always has exactly eight characters. "123" is padded to "123     ", and anything
        ' longer than eight characters is cut.
        partrec0.Stock0 = Mid(Trim(Stockbox.Text) + "        ", 1, 8)
        partrec0.NormHeld0 = Trim(Normbox.Text) + " "
        partrec0.ReOrderAt0 = Trim(ReOrderBox.Text) + " "
        partrec0.PerPack0 = Trim(PackBox.Text) + " "
        partrec0.backord0 = Trim(bOrdBox.Text) + " "
        partrec0.OnOrder0 = Trim(OnOrderBox.Text) + " "
        partrec0.bin0 = Trim(BinBox.Text) + " "
        partrec0.AddValInStock0 = UCase(Trim(addvaluebox.Text))
        ' Any answer other than Y, including a blank, is stored as N.
        If Trim(partrec0.AddValInStock0) <> "Y" Then partrec0.AddValInStock0 = "N"
        If minStkCk.Checked = True Then
            partrec0.minstk0 = "1"
        Else
            partrec0.minstk0 = "0"
        End If
        If BuildCk.Checked = True Then
            partrec0.Build0 = "1"
        Else
            partrec0.Build0 = "0"
        End If
        If DontPrnRetailCk.Checked = True Then
            partrec0.NoPrint0 = "1"
        Else
            partrec0.NoPrint0 = "0"
        End If
        If HireCk.Checked = True Then
            partrec0.Hire0 = "1"
        Else
            partrec0.Hire0 = "0"
        End If
        If OnHireCk.Checked = True Then
            ' When OnHireCk is checked, it overrides HireCk and stores "2", whatever HireCk shows.
            partrec0.Hire0 = "2"
        End If
        If TempTagCk.Checked = True Then
            partrec0.TempTag0 = "1"
        Else
            partrec0.TempTag0 = "0"
        End If
        partrec0.SuppAct0 = Trim(supplierbox.Text) + " "
        ' Categories must fall between 101 and 150. For example, "99", "151" and non-numeric text
        ' (which Val reads as 0) all become "101", while "150" is kept.
        If Val(Catbox.Text) < 101 Or Val(Catbox.Text) > 150 Then Catbox.Text = "101"
        partrec0.categoryNum0 = Trim(Catbox.Text) + " "
        partrec0.partnote0 = Trim(NoteBox.Text).PadRight(50)
        partrec0.partpict0 = Trim(PictureBox.Text).PadRight(35)
        ' partnew 0 means the form holds an existing record. It is written back at partrecnum, in
        ' both the full array and the list entry listnum.
        If partnew = 0 Then
            partrec0.recordNum0 = Format(partrecnum, "####0")
            part0(partrecnum) = partrec0
            parttemp0(listnum) = partrec0
            saveone(FILENAME + ".Pbf", 0, partrecnum, 1, 416)
        Else
            ' After this call, a partarayENDI of 0 means the save failed. The in-memory arrays are
            ' then left as they were, and nopartnum tells the callers to keep the entered part.
            SaveNewRec(FILENAME + ".Pbf", partarayENDI, partrecnum, 416)
            If partarayENDI = 0 Then
                MsgBox("There was an error saving reccord file full or bad file", MsgBoxStyle.OkOnly)
                nopartnum = 1
                Exit Sub
            End If
            ' The record number is set only after SaveNewRec succeeds, because that call supplies
            ' partrecnum.
            partrec0.recordNum0 = Format(partrecnum, "####0")
            part0(partrecnum) = partrec0
            ' The new part is appended to the end of the temporary list rather than placed at
            ' listnum.
            temparayENDI += 1
            parttemp0(temparayENDI) = part0(partrecnum)
            ' All thirteen monthly entries (0 to 12) get "0" padded to twelve characters. This row
            ' is written at the new record position in the sales files for taxyear and the two
            ' years before it.
            For I = 0 To 12
                salefileRec0.salesmonth0(I).partcost0 = "0" + Space(11)
                salefileRec0.salesmonth0(I).partSoldEx0 = "0" + Space(11)
                salefileRec0.salesmonth0(I).partsold0 = "0" + Space(11)
                salefileRec0.salesmonth0(I).partsoldQut0 = "0" + Space(11)
            Next
            saveone(FILENAME + taxyear + ".Pbs", 0, partrecnum, 8, saleLn)
            saveone(FILENAME + Trim(Str(Val(taxyear) - 1)) + ".Pbs", 0, partrecnum, 8, saleLn)
            saveone(FILENAME + Trim(Str(Val(taxyear) - 2)) + ".Pbs", 0, partrecnum, 8, saleLn)
            ' Resetting partnew makes a second OK on the same part update the record instead of
            ' appending it again.
            partnew = 0
        End If
        PartBox.Focus()
        ' Only the OK button itself hides the form. The other buttons that call this method pass
        ' their own sender, so the form stays open for them.
        If sender.NAME = "okbut" Then Me.Hide()
    End Sub

    ''' <summary>
    ''' Saves the part and then clears the form for a new entry. nopartnum is reset before the call
    ''' and read after it, so a failed save keeps the entered data on screen.
    ''' </summary>
    Private Sub OkNextBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkNextBut.Click
        PartBox.Focus()
        nopartnum = 0
        okbut_Click(sender, e)
        If nopartnum = 1 Then
            nopartnum = 0
            Exit Sub
        End If
        savenote.Visible = True
        setToQut = 0
        ' Timer1 is started at a 1700 ms interval once savenote is shown.
        Timer1.Interval = 1700
        Timer1.Enabled = True
        clearpart(partrec0)
        partnew = 1
        ' The visibility handler is called directly to reload the now-cleared form as a new part.
        partinputform_VisibleChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Saves the part but keeps its fields, so it serves as the template for the next new part.
    ''' Setting partnew to 1 makes the next OK append a new record.
    ''' </summary>
    Private Sub OkCOPYBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkCOPYBut.Click
        PartBox.Focus()
        nopartnum = 0
        okbut_Click(sender, e)
        If nopartnum = 1 Then
            nopartnum = 0
            Exit Sub
        End If
        savenote.Visible = True
        addQutBox.BackColor = ColorTranslator.FromOle(RGB(220, 240, 190))
        ' Greys out and disables the stock amount box, so okbut_Click skips the stock adjustment
        ' for the copy.
        addQutBox.Enabled = False
        instocklabel.Enabled = False
        setToQut = 0
        Timer1.Interval = 1700
        Timer1.Enabled = True
        partnew = 1
        ' The copy starts with no documents attached, and the button colour is changed to match.
        partrec0.Documents0 = "0"
        Docbut.BackColor = Color.Transparent
    End Sub

    Private Sub exitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.Click
        PartBox.Focus()
        Me.Hide()
    End Sub

    Private Sub texitbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles texitbut.Click
        ' The sender is passed as 0, which exitbut_Click never reads.
        exitbut_Click(0, e)
    End Sub

    ''' <summary>
    ''' Enter and Down move to the next tab stop, and Up moves to the previous one, wrapping at
    ''' either end. SuppressKeyPress stops the key from also reaching the control.
    ''' </summary>
    Private Sub PartBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PartBox.KeyDown, Desbox.KeyDown, Catologbox.KeyDown, Catbox.KeyDown, supplierbox.KeyDown, Normbox.KeyDown, Stockbox.KeyDown, GroupBox.KeyDown, RBackNum.KeyDown, ReOrderBox.KeyDown, OnOrderBox.KeyDown, PictureBox.KeyDown, pointsBox.KeyDown, GSTCk.KeyDown, dateBox.KeyDown, RollbackCk.KeyDown, AskQutCk.KeyDown, AskCostCk.KeyDown, AskDisCk.KeyDown, AskPriceCk.KeyDown, PackBox.KeyDown, BinBox.KeyDown, TempTagCk.KeyDown, DontPrnRetailCk.KeyDown, HireCk.KeyDown, OnHireCk.KeyDown, addvaluebox.KeyDown, LinkQtyBox.KeyDown, LinkPartnumBox.KeyDown, MustHaveCk.KeyDown, BuildCk.KeyDown, minStkCk.KeyDown, bOrdBox.KeyDown
        If (e.KeyData = Keys.Enter Or e.KeyData = Keys.Down) Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
            Exit Sub
        End If
        If (e.KeyData = Keys.Up) Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Arrow and Enter keys in the price boxes move focus the same way as in the general fields.
    ''' </summary>
    Private Sub buyBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles buyBox.KeyDown, Taxbox.KeyDown, WSalebox.KeyDown, Pricebox.KeyDown, Retailbox.KeyDown, Tradebox.KeyDown, RetailPerBox.KeyDown, TradePerBox.KeyDown, WSalePerBox.KeyDown, bulkBox.KeyDown, BulkPerBox.KeyDown
        If (e.KeyData = Keys.Enter Or e.KeyData = Keys.Down) Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.SuppressKeyPress = True
            Exit Sub
        End If
        If (e.KeyData = Keys.Up) Then
            Me.SelectNextControl(sender, False, True, True, True)
            e.SuppressKeyPress = True
            Exit Sub
        End If
        ' Any other key in a price box stamps the current month-year into the date box. This
        ' records that the prices were changed.
        dateBox.Text = Format(Month(Now), "00") + "-" + Mid(Trim(Str(Year(Now))), 3, 2)
    End Sub


    Private Sub Tminbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tminbut.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tmaxbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmaxbut.Click
        PartBox.Focus()
        ' Restores a fixed window size instead of maximising the form.
        Me.Height = 674
        Me.Width = 768
    End Sub

    Private Sub exitbut_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles exitbut.MouseEnter, AskQutCk.MouseEnter, AskCostCk.MouseEnter, AskDisCk.MouseEnter, AskPriceCk.MouseEnter, PackBox.MouseEnter, BinBox.MouseEnter, TempTagCk.MouseEnter, DontPrnRetailCk.MouseEnter, HireCk.MouseEnter, OnHireCk.MouseEnter, addvaluebox.MouseEnter, listsuppBut.MouseEnter, LinkQtyBox.MouseEnter, LinkQtyBox.Enter, LinkPartnumBox.MouseEnter, LinkPartnumBox.Enter, catLabel.MouseEnter, supLabel.MouseEnter, PictBut.MouseEnter, PictBut.Enter, OkNextBut.MouseEnter, OkNextBut.Enter, OkCOPYBut.Enter, OkCOPYBut.MouseEnter, MustHaveCk.MouseEnter, BuildCk.MouseEnter, minStkCk.MouseEnter, addQutBox.MouseEnter
        ' Shows the Tag text of the control under the mouse as help. The lookup is late bound, so
        ' each listed control needs a Tag.
        helpbox.Text = sender.tag
    End Sub

    Private Sub helpBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles helpBut.Click
        PartBox.Focus()
        loadhelp("stadd.htm")
    End Sub

    ''' <summary>
    ''' Capitalises the first letter of the description or group when the field is left.
    ''' </summary>
    Private Sub desbox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Desbox.Leave, GroupBox.Leave
        Dim temptext As String
        ' The text is padded to 45 characters, and only the first 45 are kept. For example, "bolt"
        ' becomes "Bolt" followed by 41 spaces, and longer text is cut.
        temptext = CType(sender.Text, String).PadRight(45)
        sender.Text = UCase(Mid(temptext, 1, 1)) + Mid(temptext, 2, 44)
    End Sub

    ''' <summary>
    ''' In the note box, Enter jumps to OK and its key press is suppressed. Down also jumps to OK
    ''' without suppression, and Up moves back one control.
    ''' </summary>
    Private Sub memoBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles NoteBox.KeyDown
        If e.KeyData = Keys.Enter Then
            okbut.Focus()
            e.SuppressKeyPress = True
        End If
        If e.KeyData = Keys.Down Then
            okbut.Focus()
        End If
        If e.KeyData = Keys.Up Then Me.SelectNextControl(sender, False, True, True, True)
    End Sub

    Private Sub Printbut1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles printBut1.Click
        mainpanel.Enabled = True
        PrintPanel.Visible = False
        nopartnum = 0
        ' The part is saved before printing, and printing is cancelled if the save fails.
        okbut_Click(sender, e)
        If nopartnum = 1 Then
            nopartnum = 0
            Exit Sub
        End If
        PartBox.Focus()
        Me.Hide()
        landPort = 0
        ' doctype and landPort are set before listForm.printtype is called.
        doctype = 25
        listForm.printtype()
        Activate()
    End Sub

    Private Sub Docbut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Docbut.Click

        PartBox.Focus()
        nopartnum = 0
        ' Saves first, so that documents are managed for the stored part. The form is hidden while
        ' the document dialog is open.
        okbut_Click(sender, e)
        If nopartnum = 1 Then
            nopartnum = 0
            Exit Sub
        End If
        docmanform.listNameLabel.Text = "For " + partrec0.partnum0
        okbut.Focus()
        Visible = False
        docmanform.ShowDialog()
        Visible = True
        BringToFront()
        ' The button colour is worked out again from Documents0 after the dialog returns.
        If Val(partrec0.Documents0) <> 0 Then
            Docbut.BackColor = Color.DeepSkyBlue
        Else
            Docbut.BackColor = Color.Transparent
        End If
    End Sub

    Private Sub namebox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.MouseEnter, helpBut.MouseEnter, tmaxbut.MouseEnter, texitbut.MouseEnter, Tminbut.MouseEnter, okbut.MouseEnter, Docbut.MouseEnter, Printbut.MouseEnter, Desbox.MouseEnter, Taxbox.MouseEnter, WSalebox.MouseEnter, Pricebox.MouseEnter, Catologbox.MouseEnter, Catbox.MouseEnter, supplierbox.MouseEnter, Normbox.MouseEnter, Stockbox.MouseEnter, GroupBox.MouseEnter, RBackNum.MouseEnter, Retailbox.MouseEnter, Tradebox.MouseEnter, ReOrderBox.MouseEnter, OnOrderBox.MouseEnter, PictureBox.MouseEnter, pointsBox.MouseEnter, BuildBut.MouseEnter, NoteBox.MouseEnter, listCatBut.MouseEnter, GSTCk.MouseEnter, RetailPerBox.MouseEnter, TradePerBox.MouseEnter, WSalePerBox.MouseEnter, TaxRBox.MouseEnter, TaxTBox.MouseEnter, Taxwbox.MouseEnter, dateBox.MouseEnter, RollbackCk.MouseEnter, TaxBBox.MouseEnter, BulkPerBox.MouseEnter, bulkBox.MouseEnter, buyBox.MouseEnter, bOrdBox.MouseEnter
        helpbox.Text = sender.tag
    End Sub

    Private Sub PictBut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictBut.Click
        ' BROWSER FOR THE IMAGE JPG,JPEG,TIF,BMP,GIF,PNG FILES
        Dim FName, imagepath, path As String
        ' Errors are ignored from here on. These include MkDir when the folder already exists and
        ' a cancelled dialog. Only a failed copy of the picture is reported.
        On Error Resume Next
        ' The current folder is remembered so it can be restored after the file dialog, which can
        ' change it.
        imagepath = CurDir() & "\"
        If Trim(NetPath) = "" Then
            path = CurDir() & "\Pictures\"
        Else
            path = NetPath & "Pictures\"
        End If
        ' With NetPath empty, "Pictures" is relative, so it is created under the current folder,
        ' which matches path.
        MkDir(NetPath + "Pictures")
        docmanform.OpenFileDialog1.InitialDirectory = path
        docmanform.OpenFileDialog1.FileName = ""
        docmanform.OpenFileDialog1.Filter = "Documents ( *.bmp *.jpg *.gif *.wmf *.tif *.pif)|*.bmp;*.gif;*.jpg;*.wmf;*.tif;*.pif|All files (*.*)|*.*"

        docmanform.OpenFileDialog1.ShowDialog()

        BringToFront()
        FName = docmanform.OpenFileDialog1.FileName

        ' The folder is restored before any relative file work is done.
        ChDir(imagepath)

        ' A cancelled dialog leaves FileName as "". LastIndexOfAny then returns -1, the substring
        ' starts at 0, the result is "", and the method exits.
        If FName.Substring(FName.LastIndexOfAny({"\"c, "/"c}) + 1) = "" Then Exit Sub
        ' A file already in the pictures folder is only referenced, whichever slash each path uses.
        ' Any other file is copied in under the same name.
        If Trim(UCase(FName)).Replace("\", "/") = UCase(path + FName.Substring(FName.LastIndexOfAny({"\"c, "/"c}) + 1)).Replace("\", "/") Then
            bareName = FName.Substring(FName.LastIndexOfAny({"\"c, "/"c}) + 1)
        Else
            bareName = FName.Substring(FName.LastIndexOfAny({"\"c, "/"c}) + 1)
            Err.Clear()
            FileCopy(FName, path + bareName)
            If Err.Number <> 0 Then MsgBox("The picture could not be copied to " & path, MsgBoxStyle.Critical) : Exit Sub
        End If
        PictureBox.Text = Trim(bareName)
        PictureBox.Focus()

        On Error Resume Next
        ' The preview loads the chosen picture from the pictures folder under NetPath.
        Pictureview.ImageLocation = NetPath + "Pictures/" + PictureBox.Text
        Pictureview.Load()
    End Sub

    ''' <summary>
    ''' Looks up the typed linked part number in part0, from 1 to partarayENDI.
    ''' </summary>
    Private Sub LinkPartnumBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkPartnumBox.Leave
        ' LINKED PART NUMBER
        If Trim(LinkPartnumBox.Text) = "" And Trim(partrec0.partnum0) <> "" Then
            MsgBox("Please check (Add value of item in stock Value) is set right.", MsgBoxStyle.Information)
            Exit Sub
        End If
        For I = 1 To partarayENDI
            If Trim(part0(I).partnum0) = UCase(Trim(LinkPartnumBox.Text)) Then
                ' When editing, a part cannot link to its own record, so that match is skipped and
                ' the search continues.
                If partnew = 0 And partrec0.recordNum0 = part0(I).recordNum0 Then
                Else
                    LinkrecnumBox.Text = part0(I).recordNum0
                    linknameLabel.Text = Trim(part0(I).partname0)
                    ' A linked part keeps no stock of its own, so its add-value flag, reorder
                    ' level, stock and normally-held quantity are cleared.
                    addvaluebox.Text = "N"
                    ReOrderBox.Text = "0"
                    Stockbox.Text = "0"
                    Normbox.Text = "0"
                    Exit Sub
                End If
            End If
        Next
        ' Reached only when no other record has that part number. Focus returns to the link box.
        MsgBox("Link not found in this File !", MsgBoxStyle.Critical, "Linked Part")
        LinkPartnumBox.Focus()
    End Sub

    Private Sub BuildCk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BuildCk.CheckedChanged
        PartBox.Focus()
        ' The build button shows green while Build is checked.
        If BuildCk.Checked = True Then
            BuildBut.BackColor = Color.LawnGreen
        Else
            BuildBut.BackColor = ColorTranslator.FromOle(RGB(220, 240, 190))
        End If
    End Sub

    ''' <summary>
    ''' Flags a blank part number, or one already used by another record, by colouring the box
    ''' tomato.
    ''' </summary>
    Private Sub PartBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.Leave
        If Trim(PartBox.Text) = "" Then
            PartBox.BackColor = Color.Tomato
            Beep()
            Exit Sub
        End If
        PartBox.Text = UCase(Trim(PartBox.Text))
        ' An existing record whose number has not changed skips the search.
        If partnew = 0 And PartBox.Text = Trim(partrec0.partnum0) Then Exit Sub
        Cursor = Cursors.WaitCursor
        For I = 1 To partarayENDI
            If Trim(part0(I).partnum0) = PartBox.Text Then
                ' The same record number means the match is the part being edited, not a
                ' duplicate.
                If partnew = 0 And Val(partrec0.recordNum0) = Val(part0(I).recordNum0) Then
                Else
                    ' The extra warning appears only when the catalogue number also matches the
                    ' duplicate. Either way, the box is flagged.
                    If UCase(Trim(part0(I).catalogNum0)) = UCase(Trim(Catologbox.Text)) Then MsgBox("Part/Barcode number and Catelogue number are the same as another part in the list Please change one of these numbers so they not the same as the other part! It's best to change the Part/Barcode number.", MsgBoxStyle.Critical, " PART INPUT ERROR ")
                    PartBox.BackColor = Color.Tomato
                    repLabel.Visible = True
                    Beep()
                    Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        Next
        PartBox.BackColor = Color.White
        repLabel.Visible = False
        Cursor = Cursors.Default
    End Sub

    Private Sub PartBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PartBox.Enter
        helpbox.Text = sender.tag
        ' Entering the box clears any earlier duplicate flag until the field is left again.
        PartBox.BackColor = Color.White
        repLabel.Visible = False
    End Sub

    Private Sub buyBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles buyBox.Enter
        helpbox.Text = sender.tag
        ' The buy price at entry is stored so that buyBox_Leave can work out how much it changed.
        OLDBUY = CDec(Val(buyBox.Text))
        CALCbox_Leave(0, e)
    End Sub

    Private Sub Pricebox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pricebox.Enter
        helpbox.Text = sender.tag
        ' The cost at entry is kept in OLDCOST, and buyBox_Leave also updates it before it calls
        ' Pricebox_Leave.
        OLDCOST = CDec(Val(Pricebox.Text))
        CALCbox_Leave(0, e)
    End Sub

    Private Sub buyBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles buyBox.Leave
        ' The change in buy price is added to the cost price. For example, a buy price of 10
        ' changed to 12, with a cost of 15, gives "17.00". Pricebox_Leave then runs with OLDCOST
        ' holding the cost from before the change.
        If OLDBUY <> CDec(Val(buyBox.Text)) Then
            OLDCOST = CDec(Val(Pricebox.Text))
            Pricebox.Text = Format(Val(Pricebox.Text) + (Val(buyBox.Text) - OLDBUY), "0.00##")
            Pricebox_Leave(0, e)
        End If
    End Sub
End Class
