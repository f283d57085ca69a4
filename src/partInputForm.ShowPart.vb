' Fills the form's controls from the shared part record partrec0 each time the form is shown,
' after Load has set the layout once. VisibleChanged reads priceModule.partnew and setToQut to
' pick the header text and to decide whether the stock quantity box can be edited. It formats
' prices, gets markup and tax figures from GetMarkupF and GetTaxF, and turns numeric flag fields
' into check box states. It also corrects a few partrec0 fields in place: the link record number,
' the add-value flag and the category. stopCk is set to 1 while the check boxes are assigned and
' back to 0 afterwards.
Partial Public Class partInputForm
    Inherits System.Windows.Forms.Form

    Private Sub partinputform_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = CurDir() & "\ Stock"
        mainpanel.Dock = DockStyle.Fill
        mainpanel.Enabled = True
        PrintPanel.Left = 175 : PrintPanel.Top = 175 'printout form
        savenote.Top = 139 : savenote.Left = 191
    End Sub

    Private Sub partinputform_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Hiding the form also raises this event, so the refresh only runs when the form becomes
        ' visible.
        If Visible = False Then Exit Sub
        Width = 768
        Height = 674 + 8


        If Val(partrec0.Documents0) <> 0 Then
            Docbut.BackColor = Color.DeepSkyBlue
        Else
            Docbut.BackColor = Color.Transparent
        End If

        If priceModule.partnew = 1 Then topLabel.Text = "New Part" Else topLabel.Text = "Change Part"

        ' Any setToQut above 1 makes the quantity box editable; 2 labels it as an increase, and
        ' every other value above 1 labels it as a new total.
        If priceModule.setToQut > 1 Then
            Me.addQutBox.BackColor = Color.White
            addQutBox.Enabled = True
            addQutBox.Text = " "
            instocklabel.Enabled = True
            If setToQut = 2 Then instocklabel.Text = "Increase Stock By" Else instocklabel.Text = "Change Stock To"
            ' The sound plays unless soundoff0 is exactly "1".
            If CompSetup0.soundoff0 <> "1" Then
                Dim soundplay As New System.Media.SoundPlayer("posQut.wav")
                soundplay.Play()
            End If
            Timer1.Interval = 200
            Timer1.Enabled = True
        Else
            Me.addQutBox.BackColor = ColorTranslator.FromOle(RGB(220, 240, 190))
            addQutBox.Enabled = False
            instocklabel.Enabled = False
        End If
        PartBox.Text = Trim(partrec0.partnum0)
        Catologbox.Text = Trim(partrec0.catalogNum0)
        GroupBox.Text = Trim(partrec0.groupNam0)

        Desbox.Text = Trim(partrec0.partname0)
        ' A blank link part number resets the record number to spaces, so Val gives 0 below and
        ' the link name label is cleared.
        If Trim(partrec0.LinkPartNum0) = "" Then partrec0.LinkPartrecnum0 = "     "
        If Val(partrec0.LinkPartrecnum0) > 0 Then
            linknameLabel.Text = Trim(part0(Val(partrec0.LinkPartrecnum0)).partname0)
        Else
            linknameLabel.Text = ""
        End If
        LinkPartnumBox.Text = Trim(partrec0.LinkPartNum0)
        LinkQtyBox.Text = Trim(partrec0.LinkPartQut0)
        LinkrecnumBox.Text = Trim(partrec0.LinkPartrecnum0)

        ' "0.00##" shows two to four decimals, so 12.5 shows as "12.50" and 1.23456 as "1.2346".
        buyBox.Text = Format(Val(partrec0.buy0), "0.00##")
        Pricebox.Text = Format(Val(partrec0.cost0), "0.00##")
        Taxbox.Text = Trim(partrec0.tax0)

        Buy2 = Val(partrec0.buy20) : Price2 = Val(partrec0.cost20)
        Points2 = Val(partrec0.RBPoints0)
        wSale2 = Val(partrec0.wholeSale20) : bulk2 = Val(partrec0.bulk20)
        Trade2 = Val(partrec0.Trade20) : Retail2 = Val(partrec0.Retail20)


        pointsBox.Text = Trim(partrec0.Points0)
        WSalebox.Text = Format(Val(partrec0.wholeSale0), "0.00##")
        bulkBox.Text = Format(Val(partrec0.Bulk0), "0.00##")
        Tradebox.Text = Format(Val(partrec0.Trade0), "0.00##")
        Retailbox.Text = Format(Val(partrec0.Retail0), "0.00##")

        ' Markup and tax figures are only worked out when cost is non-zero; with zero cost every
        ' box shows "0".
        If Val(partrec0.cost0) <> 0 Then
            WSalePerBox.Text = Format(GetMarkupF(Val(partrec0.cost0), Val(partrec0.wholeSale0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00####")
            BulkPerBox.Text = Format(GetMarkupF(Val(partrec0.cost0), Val(partrec0.Bulk0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00####")
            TradePerBox.Text = Format(GetMarkupF(Val(partrec0.cost0), Val(partrec0.Trade0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00####")
            RetailPerBox.Text = Format(GetMarkupF(Val(partrec0.cost0), Val(partrec0.Retail0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00####")

            Taxwbox.Text = Format(GetTaxF(Val(partrec0.cost0), Val(partrec0.wholeSale0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00")
            TaxBBox.Text = Format(GetTaxF(Val(partrec0.cost0), Val(partrec0.Bulk0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00")
            TaxTBox.Text = Format(GetTaxF(Val(partrec0.cost0), Val(partrec0.Trade0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00")
            TaxRBox.Text = Format(GetTaxF(Val(partrec0.cost0), Val(partrec0.Retail0), Val(partrec0.tax0), Val(partrec0.TaxBeforMarkup0)), "0.00")

        Else
            WSalePerBox.Text = "0"
            BulkPerBox.Text = "0"
            TradePerBox.Text = "0"
            RetailPerBox.Text = "0"

            Taxwbox.Text = "0"
            TaxBBox.Text = "0"
            TaxTBox.Text = "0"
            TaxRBox.Text = "0"
        End If
        stopCk = 1
        ' The box is ticked when TaxBeforMarkup0 is zero or blank.
        GSTCk.Checked = (Val(partrec0.TaxBeforMarkup0) = 0)

        RBackNum.Text = Trim(partrec0.RollBackCode0)
        ' A zero or non-numeric rollback code clears the box, but this code never ticks it.
        If Val(RBackNum.Text) = 0 Then RollbackCk.CheckState = CheckState.Unchecked

        dateBox.Text = Trim(partrec0.PartDate0)
        ' With no stored date, the current month as two digits, a dash and the last two digits of
        ' the year are used.
        If dateBox.Text = "" Then dateBox.Text = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
        minStkCk.Checked = (Val(partrec0.minstk0) = 1)

        MustHaveCk.Checked = (Val(partrec0.Musthave0) = 1)
        AskQutCk.Checked = (Val(partrec0.AskQut0) = 1)
        AskPriceCk.Checked = (Val(partrec0.AskPrice0) = 1)
        AskDisCk.Checked = (Val(partrec0.AskDiscount0) = 1)
        AskCostCk.Checked = (Val(partrec0.AskCostAt0) = 1)

        Stockbox.Text = Trim(partrec0.Stock0)
        Normbox.Text = Trim(partrec0.NormHeld0)
        ReOrderBox.Text = Trim(partrec0.ReOrderAt0)
        PackBox.Text = Trim(partrec0.PerPack0)
        bOrdBox.Text = Trim(partrec0.backord0)
        'On back order
        OnOrderBox.Text = Trim(partrec0.OnOrder0)
        BinBox.Text = Trim(partrec0.bin0)

        ' Any value other than "Y" is stored back into the record as "N", so the box only ever
        ' shows Y or N.
        If Trim(partrec0.AddValInStock0) <> "Y" Then partrec0.AddValInStock0 = "N"
        addvaluebox.Text = Trim(partrec0.AddValInStock0)

        BuildCk.Checked = (Val(partrec0.Build0) = 1)
        DontPrnRetailCk.Checked = (Val(partrec0.NoPrint0) = 1)
        ' A Hire0 of 1 ticks only HireCk; a value of 2 or more ticks both hire boxes.
        HireCk.Checked = (Val(partrec0.Hire0) > 0)
        OnHireCk.Checked = (Val(partrec0.Hire0) > 1)
        TempTagCk.Checked = (Val(partrec0.TempTag0) = 1)

        stopCk = 0

        supplierbox.Text = Trim(partrec0.SuppAct0)
        ' The supplier name is only looked up for account numbers from 1 to custendi minus 1;
        ' otherwise supLabel keeps its earlier text.
        If Val(partrec0.SuppAct0) > 0 And Val(partrec0.SuppAct0) < custendi Then supLabel.Text = custaray0(Val(partrec0.SuppAct0)).name0
        ' A category outside 101 to 150 is rewritten as 101 in the record, so the cat0 lookup on
        ' the next lines uses an index in that range.
        If Val(partrec0.categoryNum0) < 101 Or Val(partrec0.categoryNum0) > 150 Then partrec0.categoryNum0 = "101"
        Catbox.Text = Trim(partrec0.categoryNum0)
        catLabel.Text = cat0(Val(partrec0.categoryNum0)).catnam0

        NoteBox.Text = Trim(partrec0.partnote0)
        ' From here on, errors such as a missing picture file are skipped and the rest of the
        ' handler still runs.
        On Error Resume Next
        PictureBox.Text = Trim(partrec0.partpict0)
        If Trim(PictureBox.Text) = "" Then
            ' With no picture name, white.JPG from NetPath is shown in its place.
            Me.Pictureview.ImageLocation = NetPath & "white.JPG"
        Else
            Pictureview.ImageLocation = NetPath & "Pictures/" & Trim(partrec0.partpict0)
        End If
        Pictureview.Load()
    End Sub
End Class
