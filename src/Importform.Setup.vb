' Builds and stores an import setup that maps each stock field to a column of a comma- or
' tab-delimited text file, with default values and yes/no flags. Picking a saved setup from
' FileListBox calls loadone with the name plus ".pbi". loadsettings then copies the shared
' importsetup0 record onto the controls, and loadListBut_Click reloads the column list for the
' source file. Saving runs the other way: savesettings pads each control's text into importsetup0,
' then saveone is called with the same file name. While the user moves around the form, the Tag
' text of the entered or hovered control is shown in helpbox.
Option Strict Off
Option Explicit On
Imports System.IO
Partial Public Class Importform
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Sets up the form each time it loads. FileListBox stays hidden until FindBut is pressed, and
    ''' it is pinned at fixed coordinates so it appears over the main panel.
    ''' </summary>
    Private Sub Importform_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Me.Text = CurDir() & "\ Stock - " & bizName
        mainpanel.Dock = DockStyle.Fill
        FileListBox.Visible = False
        ' Pointing the list at NetPath makes it show the files kept in that folder.
        FileListBox.Path = NetPath
        FileListBox.Top = 112
        FileListBox.Left = 224
        recordPanel.Top = 483
        recordPanel.Left = 554
    End Sub
	
	Private Sub exitbut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles exitbut.Click
		' The form is hidden rather than closed, so its control values are still there the next
		' time it is shown; priceform is brought back in its place.
		Cursor = System.Windows.Forms.Cursors.Default
        priceform.Show()
		Me.Hide()
        Exit Sub
	End Sub
	
	Private Sub texitbut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles texitbut.Click
        ' The title-bar exit button reuses the main exit handler so both paths behave the same.
        exitbut_Click(eventSender, eventArgs)
        Exit Sub
	End Sub

	
	
    ''' <summary>
    ''' Opens the saved-setup picker. mainpanel is disabled while the list is visible, so the user
    ''' must choose an entry; the double-click or Enter handler re-enables the panel.
    ''' </summary>
    Private Sub FindBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FindBut.Click
        If FileListBox.Items.Count = 0 Then

            MsgBox("No Import file have been saved Just type in a name for a new file.", MsgBoxStyle.OkOnly, "No Files")
            Exit Sub

        End If

        mainpanel.Enabled = False

        FileListBox.Visible = True
        Exit Sub
    End Sub

    Private Sub FileListBox_MouseDoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles FileListBox.MouseDoubleClick
        ' With On Error Resume Next, any failing step below is skipped and the remaining steps
        ' still run.
        On Error Resume Next
        ' Drops the extension from the chosen entry, e.g. "SHOP.pbi" becomes "SHOP", so the name
        ' can be reused when saving.
        bwNameBox.Text = FileListBox.Text.Substring(0, FileListBox.Text.LastIndexOf("."))
        mainpanel.Enabled = True
        FileListBox.Visible = False

        ' The order matters: loadsettings copies importsetup0 into the text boxes, and
        ' loadListBut_Click then checks those boxes and uses them to rebuild the column list.
        Call loadone(Trim(bwNameBox.Text) & ".pbi", 0, 1, 14, importLN)
        loadsettings()
        loadListBut_Click(eventSender, eventArgs)
        Exit Sub
    End Sub
    ''' <summary>
    ''' Lets the user pick the text file to import. The dialog starts in NetPath, or in the current
    ''' directory when NetPath is blank, and falls back to the user's Personal folder if that is
    ''' still empty.
    ''' </summary>
    Private Sub BrowseBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BrowseBut.Click
        On Error Resume Next
        ' Remembers the working directory so it can be restored with ChDir after the dialog, in
        ' case the dialog changed it.
        currentdirectory = CurDir() & "\"
        If Trim(NetPath) = "" Then

            myDocumentsPath = CurDir() & "\"

        Else

            myDocumentsPath = NetPath

        End If
        If Trim(myDocumentsPath) = "" Then
            myDocumentsPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal)
        End If
        OpenFileDialog1.InitialDirectory = myDocumentsPath
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Text Data (*.csv *.txt )|*.csv;*.txt|All files (*.*)|*.*"

        OpenFileDialog1.ShowDialog()
        Me.BringToFront()

        newfile = OpenFileDialog1.FileName

        ChDir(currentdirectory)


        ' When the dialog is cancelled, FileName is "": LastIndexOf gives -1, Substring(0) returns
        ' "", and FromFileBox is left unchanged.
        If newfile.Substring(newfile.LastIndexOf("\") + 1) = "" Then Exit Sub
        FromFileBox.Text = newfile
        noFileLabel.Visible = False

    End Sub
    ''' <summary>
    ''' Any input box that gains focus puts its Tag text in helpbox. The late-bound tag access works
    ''' because Option Strict is Off.
    ''' </summary>
    Private Sub bwNameBox_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles buyBox.Enter, BulkPerBox.Enter, bulkBox.Enter, BinBox.Enter, PackBox.Enter, RetailPerBox.Enter, TradePerBox.Enter, WSalePerBox.Enter, NoteBox.Enter, pointsBox.Enter, PictureBox.Enter, OnOrderBox.Enter, ReOrderBox.Enter, Retailbox.Enter, Tradebox.Enter, GroupBox.Enter, Catbox.Enter, supplierbox.Enter, Normbox.Enter, Stockbox.Enter, Desbox.Enter, Taxbox.Enter, WSalebox.Enter, Pricebox.Enter, Catologbox.Enter, PartBox.Enter, dfPointsBox.Enter, dfReOrderBox.Enter, dfOnOrderBox.Enter, dfNormbox.Enter, dfPackBox.Enter, dfStockbox.Enter, dfTaxBox.Enter, dfBinBox.Enter, dfGroupBox.Enter, FromFileBox.Enter, bwNameBox.MouseEnter, bwNameBox.Enter, FieldsBox.Enter, FindBut.Enter, FindBut.MouseEnter
        helpbox.Text = eventSender.tag
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads the column headings of the chosen import file into fieldsList. It needs a setup name,
    ''' a field count of at least 1 and a source file, checked in that order; the first failure
    ''' stops the handler.
    ''' </summary>
    Private Sub loadListBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles loadListBut.Click

        PartBox.Focus()
        If Trim(bwNameBox.Text) = "" Then
            Beep()
            MsgBox("A Stock File Name has not been entered", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Val returns 0 for empty or non-numeric text, so either is rejected; "3x" reads as 3 and
        ' passes.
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

        ' The delimiter is passed as a character code: 9 (tab) when TabOpt is checked, otherwise
        ' 44 (comma).
        If TabOpt.Checked Then
            delimit = 9
        Else
            delimit = 44
        End If
        Call Loadimportfields(Trim(FromFileBox.Text), I, CInt(Val(FieldsBox.Text)), delimit)

        ' After the fields are read, the virtual list is resized to the entered field count so it
        ' can show them.
        resetlistall()
        Exit Sub
    End Sub


    ''' <summary>
    ''' Saves the current setup under the name in bwNameBox, using the same three checks as
    ''' loadListBut_Click.
    ''' </summary>
    Private Sub okbut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles okbut.Click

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

        ' savesettings must run first so that importsetup0 holds the current control values when
        ' saveone is called.
        Call savesettings()
        Call saveone(Trim(bwNameBox.Text) & ".pbi", 0, 1, 14, importLN)

        Exit Sub
    End Sub

    Private Sub Panel1_Paint(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        panborder(Panel1, eventArgs, 19, 128, 0)
    End Sub
    ''' <summary>
    ''' Redraws fieldsList in virtual mode. Setting VirtualListSize to the field count makes the
    ''' list request that many rows through RetrieveVirtualItem; BeginUpdate and EndUpdate keep it
    ''' from repainting partway through.
    ''' </summary>
    Sub resetlistall()
        On Error Resume Next
        fieldsList.BeginUpdate()
        fieldsList.VirtualListSize = CInt(Val(FieldsBox.Text))
        fieldsList.MultiSelect = False
        fieldsList.EnsureVisible(listindex)
        fieldsList.EndUpdate()

        Exit Sub

    End Sub

    Private Sub fieldsList_RetrieveVirtualItem(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.RetrieveVirtualItemEventArgs) Handles fieldsList.RetrieveVirtualItem

        ' fieldlist is read from index 1, so list row 0 shows "1 - " followed by fieldlist(1).
        eventArgs.Item = New ListViewItem(CStr(eventArgs.ItemIndex + 1) & " - " & fieldlist(eventArgs.ItemIndex + 1))
        eventArgs.Item.ForeColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 64, 0))
        ' Entries that start with "CR -" are drawn in blue instead of the usual dark green.
        If Mid(fieldlist(eventArgs.ItemIndex + 1), 1, 4) = "CR -" Then
            eventArgs.Item.ForeColor = System.Drawing.Color.Blue
        End If

        ' Rows are striped by their 1-based number: row index 0 (number 1, odd) gets the cream
        ' colour, and row index 1 (number 2) gets the pale green.
        If (eventArgs.ItemIndex + 1) Mod 2 = 0 Then
            eventArgs.Item.BackColor = Color.FromArgb(239, 250, 218)
        Else
            eventArgs.Item.BackColor = Color.FromArgb(255, 250, 240)

        End If

    End Sub
    ''' <summary>
    ''' Copies the importsetup0 record onto the controls. Trim removes the padding that savesettings
    ''' adds.
    ''' </summary>
    Private Sub loadsettings()

        FieldsBox.Text = Trim(importsetup0.fields0)
        ' A field count of exactly 99 ticks CrCk; any other count clears it.
        If Val(FieldsBox.Text) = 99 Then
            CrCk.Checked = True
        Else
            CrCk.Checked = False
        End If
        FromFileBox.Text = Trim(importsetup0.csvFile0)


        ' comma0 of "1" selects comma and "0" selects tab. Any other value leaves both options
        ' unchecked.
        commaOpt.Checked = (Val(importsetup0.comma0) = 1)
        TabOpt.Checked = (Val(importsetup0.comma0) = 0)
        PartBox.Text = Trim(importsetup0.partnum0)
        Catologbox.Text = Trim(importsetup0.catalog0)
        Desbox.Text = Trim(importsetup0.des0)
        buyBox.Text = Trim(importsetup0.buy0)
        Pricebox.Text = Trim(importsetup0.cost0)

        costTaxCK.Checked = (Val(importsetup0.costtax0) = 1)
        Taxbox.Text = Trim(importsetup0.tax0)
        dfTaxBox.Text = Trim(importsetup0.dftax0)

        GSTCk.Checked = (Val(importsetup0.gst0) = 1)
        sellTaxCk.Checked = (Val(importsetup0.sellTax0) = 1)
        WSalebox.Text = Trim(importsetup0.Wsale0)
        WSalePerBox.Text = Trim(importsetup0.dfWsalePer0)
        bulkBox.Text = Trim(importsetup0.bulk0)
        BulkPerBox.Text = Trim(importsetup0.dfBulkPer0)
        Tradebox.Text = Trim(importsetup0.trade0)
        TradePerBox.Text = Trim(importsetup0.dfTradePer0)
        Retailbox.Text = Trim(importsetup0.retail0)
        RetailPerBox.Text = Trim(importsetup0.dfRetailPer0)
        pointsBox.Text = Trim(importsetup0.points0)
        dfPointsBox.Text = Trim(importsetup0.dfPoints0)
        GroupBox.Text = Trim(importsetup0.group0)
        dfGroupBox.Text = Trim(importsetup0.dfGroup0)
        Stockbox.Text = Trim(importsetup0.stock0)
        dfStockbox.Text = Trim(importsetup0.dfStock0)
        OnOrderBox.Text = Trim(importsetup0.order0)
        dfOnOrderBox.Text = Trim(importsetup0.dfOrder0)
        PackBox.Text = Trim(importsetup0.pack0)
        dfPackBox.Text = Trim(importsetup0.dfPack0)
        Normbox.Text = Trim(importsetup0.held0)
        dfNormbox.Text = Trim(importsetup0.dfHeld0)
        ReOrderBox.Text = Trim(importsetup0.reOrd0)
        dfReOrderBox.Text = Trim(importsetup0.dfReOrd0)
        BinBox.Text = Trim(importsetup0.bin0)
        dfBinBox.Text = Trim(importsetup0.dfBin0)
        supplierbox.Text = Trim(importsetup0.supp0)
        supLabel.Text = Trim(importsetup0.dfSupp0)
        Catbox.Text = Trim(importsetup0.cat0)
        catLabel.Text = Trim(importsetup0.dfCat0)
        PictureBox.Text = Trim(importsetup0.picture0)
        NoteBox.Text = Trim(importsetup0.note0)
        dfNoteBox.Text = Trim(importsetup0.dfNote0)
        ' The flag fields are compared with "1" as text, so a blank or padded value counts as
        ' unchecked.
        AskQutCk.Checked = (importsetup0.askQty0 = "1")
        MustHaveCk.Checked = (importsetup0.MHStock0 = "1")

        AskPriceCk.Checked = (importsetup0.askPrice0 = "1")
        AskDisCk.Checked = (importsetup0.askDis0 = "1")
        AskCostAtCk.Checked = (importsetup0.askCostAT0 = "1")
        stockAddCk.Checked = (importsetup0.StockAdd0 = "1")
        minStockCk.Checked = (importsetup0.MinStock00 = "1")
        TempTagCk.Checked = (importsetup0.Temp0 = "1")

        HireCk.Checked = (importsetup0.hire0 = "1")

        Exit Sub

    End Sub
    ''' <summary>
    ''' Fills importsetup0 from the controls, padding each value on the right to a set width.
    ''' Column-number fields get 2 characters, e.g. "5" becomes "5 ". PadRight never shortens text,
    ''' so a longer entry stays longer than its width.
    ''' </summary>
    Private Sub savesettings()


        importsetup0.fields0 = (Trim(FieldsBox.Text)).PadRight(2)
        importsetup0.csvFile0 = (Trim(FromFileBox.Text)).PadRight(100)


        ' Each check box or option is stored as the single character "1" or "0", which
        ' loadsettings reads back.
        If commaOpt.Checked Then
            importsetup0.comma0 = "1"
        Else
            importsetup0.comma0 = "0"
        End If

        importsetup0.partnum0 = (Trim(PartBox.Text)).PadRight(2)
        importsetup0.catalog0 = (Trim(Catologbox.Text)).PadRight(2)
        importsetup0.des0 = (Trim(Desbox.Text)).PadRight(2)
        importsetup0.buy0 = (Trim(buyBox.Text)).PadRight(2)
        importsetup0.cost0 = (Trim(Pricebox.Text)).PadRight(2)

        If costTaxCK.Checked Then
            importsetup0.costtax0 = "1"
        Else
            importsetup0.costtax0 = "0"
        End If
        importsetup0.tax0 = (Trim(Taxbox.Text)).PadRight(2)
        importsetup0.dftax0 = (Trim(dfTaxBox.Text)).PadRight(4)
        If GSTCk.Checked Then
            importsetup0.gst0 = "1"
        Else
            importsetup0.gst0 = "0"
        End If
        If sellTaxCk.Checked Then
            importsetup0.sellTax0 = "1"
        Else
            importsetup0.sellTax0 = "0"
        End If
        importsetup0.Wsale0 = (Trim(WSalebox.Text)).PadRight(2)

        importsetup0.dfWsalePer0 = (Trim(WSalePerBox.Text)).PadRight(10)
        importsetup0.bulk0 = (Trim(bulkBox.Text)).PadRight(2)

        importsetup0.dfBulkPer0 = (Trim(BulkPerBox.Text)).PadRight(10)
        importsetup0.trade0 = (Trim(Tradebox.Text)).PadRight(2)

        importsetup0.dfTradePer0 = (Trim(TradePerBox.Text)).PadRight(10)
        importsetup0.retail0 = (Trim(Retailbox.Text)).PadRight(2)

        importsetup0.dfRetailPer0 = (Trim(RetailPerBox.Text)).PadRight(10)
        importsetup0.points0 = (Trim(pointsBox.Text)).PadRight(2)
        importsetup0.dfPoints0 = (Trim(dfPointsBox.Text)).PadRight(1)
        importsetup0.group0 = (Trim(GroupBox.Text)).PadRight(2) 'has to be 2 long
        importsetup0.dfGroup0 = (Trim(dfGroupBox.Text)).PadRight(15)
        importsetup0.stock0 = (Trim(Stockbox.Text)).PadRight(2)
        importsetup0.dfStock0 = (Trim(dfStockbox.Text)).PadRight(8)
        importsetup0.order0 = (Trim(OnOrderBox.Text)).PadRight(2)
        importsetup0.dfOrder0 = (Trim(dfOnOrderBox.Text)).PadRight(6)
        importsetup0.pack0 = (Trim(PackBox.Text)).PadRight(2)
        importsetup0.dfPack0 = (Trim(dfPackBox.Text)).PadRight(6)
        importsetup0.held0 = (Trim(Normbox.Text)).PadRight(2)
        importsetup0.dfHeld0 = (Trim(dfNormbox.Text)).PadRight(6)
        importsetup0.reOrd0 = (Trim(ReOrderBox.Text)).PadRight(2)
        importsetup0.dfReOrd0 = (Trim(dfReOrderBox.Text)).PadRight(6)
        importsetup0.bin0 = (Trim(BinBox.Text)).PadRight(2)
        importsetup0.dfBin0 = (Trim(dfBinBox.Text)).PadRight(6)
        importsetup0.supp0 = (Trim(supplierbox.Text)).PadRight(2)
        ' The supplier and category defaults are taken from the labels, which hold the number
        ' picked through catsuppform rather than anything typed.
        importsetup0.dfSupp0 = (Trim(supLabel.Text)).PadRight(5)

        importsetup0.cat0 = (Trim(Catbox.Text)).PadRight(2)

        importsetup0.dfCat0 = (Trim(catLabel.Text)).PadRight(3)
        importsetup0.picture0 = (Trim(PictureBox.Text)).PadRight(2)
        importsetup0.note0 = (Trim(NoteBox.Text)).PadRight(2)
        importsetup0.dfNote0 = (Trim(dfNoteBox.Text)).PadRight(50)

        If AskQutCk.Checked Then
            importsetup0.askQty0 = "1"
        Else
            importsetup0.askQty0 = "0"
        End If
        If MustHaveCk.Checked Then
            importsetup0.MHStock0 = "1"
        Else
            importsetup0.MHStock0 = "0"
        End If

        If AskPriceCk.Checked Then
            importsetup0.askPrice0 = "1"
        Else
            importsetup0.askPrice0 = "0"
        End If
        If AskDisCk.Checked Then
            importsetup0.askDis0 = "1"
        Else
            importsetup0.askDis0 = "0"
        End If
        If AskCostAtCk.Checked Then
            importsetup0.askCostAT0 = "1"
        Else
            importsetup0.askCostAT0 = "0"
        End If
        If stockAddCk.Checked Then
            importsetup0.StockAdd0 = "1"
        Else
            importsetup0.StockAdd0 = "0"
        End If
        If minStockCk.Checked Then
            importsetup0.MinStock00 = "1"
        Else
            importsetup0.MinStock00 = "0"
        End If
        If TempTagCk.Checked Then
            importsetup0.Temp0 = "1"
        Else
            importsetup0.Temp0 = "0"
        End If

        If HireCk.Checked Then
            importsetup0.hire0 = "1"
        Else
            importsetup0.hire0 = "0"
        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Opens catsuppform in category mode (catlistType 1) with catnum seeded from Catbox. After the
    ''' dialog closes, a positive catnum is shown in catLabel; zero or less leaves the label
    ''' unchanged.
    ''' </summary>
    Private Sub listCatBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles listCatBut.Click

        ' the catlist Box
        catlistType = 1
        catnum = CInt(Val(Catbox.Text))
        catsuppform.ShowDialog()
        Me.BringToFront()

        If catnum > 0 Then

            ' Str puts a leading space before positive numbers, e.g. Str(12) gives " 12", so Trim
            ' is needed.
            catLabel.Text = Trim((Str(catnum)))


        End If
        Exit Sub

    End Sub

    ''' <summary>
    ''' Works the same way as listCatBut_Click but for suppliers: catlistType 0, custnum seeded from
    ''' supplierbox, and the result shown in supLabel.
    ''' </summary>
    Private Sub listsuppBut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles listsuppBut.Click

        catlistType = 0
        custnum = CInt(Val(supplierbox.Text))
        catsuppform.ShowDialog()
        Me.BringToFront()

        If custnum > 0 Then

            supLabel.Text = Trim((Str(custnum)))

        End If

        Exit Sub
    End Sub
    ''' <summary>
    ''' Checks the setup name when focus leaves the box. Only A-Z, 0-9, "-" and "_" are allowed once
    ''' the name is upper-cased, e.g. "my shop" becomes "MY SHOP" and fails on the space at position
    ''' 3. On failure, focus is sent back to the box.
    ''' </summary>
    Private Sub bwNameBox_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bwNameBox.Leave

        bareName = UCase(Trim(bwNameBox.Text))

        ' A blank name is accepted here; the load and save buttons report it instead.
        If bareName = "" Then Exit Sub

        For I = 1 To Len(bareName)
            If Mid(bareName, I, 1) < "A" Or Mid(bareName, I, 1) > "Z" Then
                If Mid(bareName, I, 1) < "0" Or Mid(bareName, I, 1) > "9" Then

                    If Not Mid(bareName, I, 1) = "-" And Not Mid(bareName, I, 1) = "_" Then
                        MsgBox("This File Name has Punchuation or Spaces in it, please remove in new file name!", MsgBoxStyle.Critical, "BAD FILE NAME")
                        Beep()
                        bwNameBox.Focus()
                        Exit Sub

                    End If
                End If
            End If
        Next I
        Exit Sub

    End Sub


    ''' <summary>
    ''' Enter in the setup list acts like a double-click. Nothing is passed as the mouse arguments,
    ''' and the double-click handler does not read them.
    ''' </summary>
    Private Sub FileListBox_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles FileListBox.KeyDown
        If eventArgs.KeyData = Keys.Enter Then
            FileListBox_MouseDoubleClick(eventSender, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Lets Enter and Down move to the next control in tab order and Up move to the previous one.
    ''' The SelectNextControl arguments are direction, tab stops only, include nested controls, and
    ''' wrap around.
    ''' </summary>
    Private Sub bwNameBox_KeyDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles buyBox.KeyDown, BulkPerBox.KeyDown, bulkBox.KeyDown, BinBox.KeyDown, PackBox.KeyDown, RetailPerBox.KeyDown, TradePerBox.KeyDown, WSalePerBox.KeyDown, NoteBox.KeyDown, pointsBox.KeyDown, PictureBox.KeyDown, OnOrderBox.KeyDown, ReOrderBox.KeyDown, Retailbox.KeyDown, Tradebox.KeyDown, GroupBox.KeyDown, Catbox.KeyDown, supplierbox.KeyDown, Normbox.KeyDown, Stockbox.KeyDown, Desbox.KeyDown, Taxbox.KeyDown, WSalebox.KeyDown, Pricebox.KeyDown, Catologbox.KeyDown, PartBox.KeyDown, dfPointsBox.KeyDown, dfReOrderBox.KeyDown, dfOnOrderBox.KeyDown, dfNormbox.KeyDown, dfPackBox.KeyDown, dfStockbox.KeyDown, dfTaxBox.KeyDown, dfNoteBox.KeyDown, dfBinBox.KeyDown, dfGroupBox.KeyDown, FromFileBox.KeyDown, bwNameBox.KeyDown, FieldsBox.KeyDown
        If (eventArgs.KeyData = Keys.Enter) Or (eventArgs.KeyData = Keys.Down) Then
            SelectNextControl(eventSender, True, True, True, True)
            eventArgs.SuppressKeyPress = True 'stops the beep
        End If
        If (eventArgs.KeyData = Keys.Up) Then
            SelectNextControl(eventSender, False, True, True, True)
            eventArgs.SuppressKeyPress = True 'stops the beep
        End If

    End Sub

    ''' <summary>
    ''' Hovering over an input box shows its Tag help text, as entering it does.
    ''' </summary>
    Private Sub bwNameBox_mouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles buyBox.MouseEnter, BulkPerBox.MouseEnter, bulkBox.MouseEnter, BinBox.MouseEnter, PackBox.MouseEnter, RetailPerBox.MouseEnter, TradePerBox.MouseEnter, WSalePerBox.MouseEnter, NoteBox.MouseEnter, pointsBox.MouseEnter, PictureBox.MouseEnter, OnOrderBox.MouseEnter, ReOrderBox.MouseEnter, Retailbox.MouseEnter, Tradebox.MouseEnter, GroupBox.MouseEnter, Catbox.MouseEnter, supplierbox.MouseEnter, Normbox.MouseEnter, Stockbox.MouseEnter, Desbox.MouseEnter, Taxbox.MouseEnter, WSalebox.MouseEnter, Pricebox.MouseEnter, Catologbox.MouseEnter, PartBox.MouseEnter, dfPointsBox.MouseEnter, dfReOrderBox.MouseEnter, dfOnOrderBox.MouseEnter, dfNormbox.MouseEnter, dfPackBox.MouseEnter, dfStockbox.MouseEnter, dfTaxBox.MouseEnter, dfNoteBox.MouseEnter, dfBinBox.MouseEnter, dfGroupBox.MouseEnter, FromFileBox.MouseEnter, FieldsBox.MouseEnter, CrCk.MouseEnter
        helpbox.Text = eventSender.tag
        Exit Sub
    End Sub

    ''' <summary>
    ''' Check boxes and delimiter options show their Tag help text when hovered.
    ''' </summary>
    Private Sub commaOpt_MouseEnter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles minStockCk.MouseEnter, MustHaveCk.MouseEnter, HireCk.MouseEnter, TempTagCk.MouseEnter, AskCostAtCk.MouseEnter, AskDisCk.MouseEnter, AskPriceCk.MouseEnter, AskQutCk.MouseEnter, GSTCk.MouseEnter, stockAddCk.MouseEnter, costTaxCK.MouseEnter, sellTaxCk.MouseEnter, commaOpt.MouseEnter, TabOpt.MouseEnter
        helpbox.Text = eventSender.tag
        Exit Sub
    End Sub

    ''' <summary>
    ''' Buttons and the two lists show their Tag help text on both focus and hover.
    ''' </summary>
    Private Sub exitbut_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles listsuppBut.Enter, listsuppBut.MouseEnter, listCatBut.Enter, listCatBut.MouseEnter, ImportBut.Enter, ImportBut.MouseEnter, exitbut.MouseEnter, exitbut.Enter, okbut.Enter, okbut.MouseEnter, helpBut.Enter, helpBut.MouseEnter, tmaxbut.Enter, tmaxbut.MouseEnter, texitbut.Enter, texitbut.MouseEnter, Tminbut.Enter, Tminbut.MouseEnter, BrowseBut.Enter, BrowseBut.MouseEnter, loadListBut.Enter, loadListBut.MouseEnter, fieldsList.Enter, fieldsList.MouseEnter, FileListBox.Enter, FileListBox.MouseEnter
        helpbox.Text = eventSender.tag()
        Exit Sub
    End Sub

   
End Class
