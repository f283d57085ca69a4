' Fills the shared partrec0 structure with one fixed-width part record built from the current
' import row in fielddata, numbered rcnum. Most mapping boxes on the form hold a column number
' into fielddata. When that number is 0 or blank, the field comes from the matching default box, a
' check box or a constant instead. Prices go through three stages in order: buy and cost are
' normalised, tax is optionally taken out of them, and then four sell tiers are derived. The
' caller must load fielddata before each call, and must read partrec0 before the next call
' overwrites it. The fields tax and temp are shared scratch values that this method reuses.
Partial Public Class Importform
    Inherits System.Windows.Forms.Form

    Public Sub MakeImportrec(ByVal rcnum As Integer)
        ' The number is padded and cut to exactly 5 characters. The same Mid(PadRight(n),1,n)
        ' pattern below gives every text field its exact width n.
        partrec0.recordNum0 = Mid(rcnum.ToString & Space(5), 1, 5)
        If Val(GroupBox.Text) > 0 Then
            ' A group column number above 0 takes the group from the row. Otherwise the typed
            ' default group is used.
            partrec0.groupNam0 = BCaseF(Mid(Trim(fielddata(Val(GroupBox.Text))).PadRight(15), 1, 15))
        Else
            partrec0.groupNam0 = BCaseF(Mid(Trim(dfGroupBox.Text).PadRight(15), 1, 15))
        End If
        ' Part number, description and catalogue number have no default box. If their mapping box
        ' is 0, Val gives index 0 and fielddata(0) is read.
        partrec0.partnum0 = UCase(Mid(Trim(fielddata(Val(PartBox.Text))).PadRight(15), 1, 15))
        partrec0.partname0 = BCaseF(Mid(Trim(fielddata(Val(Desbox.Text))).PadRight(45), 1, 45))
        partrec0.catalogNum0 = Mid(Trim(fielddata(Val(Catologbox.Text))).PadRight(20), 1, 20)
        partrec0.LinkPartNum0 = Space(15)
        partrec0.LinkPartQut0 = Space(6)
        partrec0.LinkPartrecnum0 = Space(5)
        If minStockCk.Checked = True Then
            partrec0.minstk0 = "1"
        Else
            partrec0.minstk0 = "0"
        End If
        If Val(pointsBox.Text) > 0 Then
            ' Only the first character of the points value is kept.
            partrec0.Points0 = Mid(Trim(fielddata(Val(pointsBox.Text))).PadRight(1), 1, 1)
        Else
            partrec0.Points0 = Mid(Trim(dfPointsBox.Text).PadRight(1), 1, 1)
        End If
        If MustHaveCk.Checked = True Then
            partrec0.Musthave0 = "1"
        Else
            partrec0.Musthave0 = "0"
        End If
        partrec0.Build0 = " "

        If AskQutCk.Checked = True Then
            partrec0.AskQut0 = "1"
        Else
            partrec0.AskQut0 = "0"
        End If
        If AskPriceCk.Checked Then
            partrec0.AskPrice0 = "1"
        Else
            partrec0.AskPrice0 = "0"
        End If
        If AskDisCk.Checked Then
            partrec0.AskDiscount0 = "1"
        Else
            partrec0.AskDiscount0 = "0"

        End If
        If AskCostAtCk.Checked Then
            partrec0.AskCostAt0 = "1"
        Else
            partrec0.AskCostAt0 = "0"
        End If

        If Val(Taxbox.Text) > 0 Then
            partrec0.tax0 = Mid(Trim(fielddata(Val(Taxbox.Text))).PadRight(4), 1, 4)
        Else
            partrec0.tax0 = Mid(Trim(dfTaxBox.Text).PadRight(4), 1, 4)
        End If
        ' Val turns a blank or non-numeric cell into 0. A trailing space is appended to each price
        ' string.
        partrec0.buy0 = Val(fielddata(Val(buyBox.Text))).ToString & " "
        partrec0.cost0 = Val(fielddata(Val(Pricebox.Text))).ToString & " "
        ' Cost is raised to at least buy, and a zero buy takes the cost. For example, buy 10 and
        ' cost 8 give cost "10 ". Buy 0 and cost 12 give buy "12 ".
        If Val(partrec0.cost0) < Val(partrec0.buy0) Then partrec0.cost0 = partrec0.buy0
        If Val(partrec0.buy0) = 0 Then partrec0.buy0 = partrec0.cost0

        ' When imported prices already include tax, the tax share is removed. With tax 15 and buy
        ' 115, the share is 115/115*15 = 15, so buy becomes 100.
        If costTaxCK.Checked = True And GSTCk.Checked = True Then
            tax = Val(partrec0.tax0)
            tax = (Val(partrec0.buy0) / (100 + tax)) * (tax)
            partrec0.buy0 = (Val(partrec0.buy0) - tax).ToString & " "
            tax = Val(partrec0.tax0)
            tax = (Val(partrec0.cost0) / (100 + tax)) * (tax)
            partrec0.cost0 = (Val(partrec0.cost0) - tax).ToString & " "
        End If

        Dim taxA As Decimal
        ' taxA is 0 when GSTCk is checked and 1 otherwise. It is passed to GetSellF for each tier.
        ' TaxBeforMarkup0 below stores the same choice as "0"/"1".
        If GSTCk.Checked Then
            taxA = 0
        Else
            taxA = 1
        End If

        ' tax is reset to the record's own rate. The earlier block reused it for the tax share.
        tax = Val(partrec0.tax0)
        'whole sale
        If Val(WSalebox.Text) > 0 Then
            ' Each tier is chosen in this order: a mapped column, then a percentage box passed to
            ' GetSellF with cost, then a plain copy of cost. A mapped value is padded to at least
            ' 10 characters.
            partrec0.wholeSale0 = Trim(fielddata(Val(WSalebox.Text))).PadRight(10)
            If sellTaxCk.Checked = True Then
                ' With sellTaxCk checked, tax is added on top. At tax 15, a wholesale of 100
                ' becomes 115.
                partrec0.wholeSale0 = Mid((Val(partrec0.wholeSale0) + Val(partrec0.wholeSale0) * (tax / 100)).ToString.PadRight(10), 1, 10)
            End If
        ElseIf Val(WSalePerBox.Text) > 0 Then
            temp = GetSellF(Val(partrec0.cost0), Val(WSalePerBox.Text), tax, taxA)
            partrec0.wholeSale0 = Mid(temp.ToString.PadRight(10), 1, 10)
        Else
            partrec0.wholeSale0 = Mid(Trim(partrec0.cost0).PadRight(10), 1, 10)
        End If

        'bulk
        If Val(bulkBox.Text) > 0 Then
            ' Bulk follows the same three-way choice as wholesale.
            partrec0.Bulk0 = Trim(fielddata(Val(bulkBox.Text))).PadRight(10)
            If sellTaxCk.Checked = True Then
                partrec0.Bulk0 = Mid((Val(partrec0.Bulk0) + Val(partrec0.Bulk0) * (tax / 100)).ToString.PadRight(10), 1, 10)
            End If
        ElseIf Val(BulkPerBox.Text) > 0 Then
            temp = GetSellF(Val(partrec0.cost0), Val(BulkPerBox.Text), tax, taxA)
            partrec0.Bulk0 = Mid(temp.ToString.PadRight(10), 1, 10)
        Else
            partrec0.Bulk0 = Mid(Trim(partrec0.cost0).PadRight(10), 1, 10)

        End If

        'trade
        If Val(Tradebox.Text) > 0 Then
            ' Trade follows the same three-way choice as wholesale.
            partrec0.Trade0 = Trim(fielddata(Val(Tradebox.Text))).PadRight(10)
            If sellTaxCk.Checked = True Then
                partrec0.Trade0 = Mid((Val(partrec0.Trade0) + Val(partrec0.Trade0) * (tax / 100)).ToString.PadRight(10), 1, 10)
            End If
        ElseIf Val(TradePerBox.Text) > 0 Then
            temp = GetSellF(Val(partrec0.cost0), Val(TradePerBox.Text), tax, taxA)
            partrec0.Trade0 = Mid(temp.ToString.PadRight(10), 1, 10)
        Else
            partrec0.Trade0 = Mid(Trim(partrec0.cost0).PadRight(10), 1, 10)
        End If

        'retail
        If Val(Retailbox.Text) > 0 Then
            ' Retail follows the same three-way choice as wholesale.
            partrec0.Retail0 = Trim(fielddata(Val(Retailbox.Text))).PadRight(10)
            If sellTaxCk.Checked = True Then
                partrec0.Retail0 = Mid((Val(partrec0.Retail0) + Val(partrec0.Retail0) * (tax / 100)).ToString.PadRight(10), 1, 10)
            End If
        ElseIf Val(RetailPerBox.Text) > 0 Then
            temp = GetSellF(Val(partrec0.cost0), Val(RetailPerBox.Text), tax, taxA)
            partrec0.Retail0 = Mid(temp.ToString.PadRight(10), 1, 10)
        Else
            partrec0.Retail0 = Mid(Trim(partrec0.cost0).PadRight(10), 1, 10)
        End If


        ' The roll-back code, roll-back points and the second price set are blank-filled at their
        ' fixed widths.
        partrec0.RollBackCode0 = Space(3)
        partrec0.RBPoints0 = " "
        partrec0.buy20 = Space(10)
        partrec0.cost20 = Space(10)
        partrec0.wholeSale20 = Space(10)
        partrec0.bulk20 = Space(10)
        partrec0.Trade20 = Space(10)
        partrec0.Retail20 = Space(10)

        If Val(PackBox.Text) > 0 Then
            partrec0.PerPack0 = Mid(Trim(fielddata(Val(PackBox.Text))).PadRight(6), 1, 6)
        Else
            ' Defaults for pack, normally held, reorder level, stock and on-order go through Val.
            ' Non-numeric default text is therefore stored as 0.
            partrec0.PerPack0 = Mid((Val(dfPackBox.Text)).ToString.PadRight(6), 1, 6)
        End If
        If Val(Normbox.Text) > 0 Then
            partrec0.NormHeld0 = Mid(Trim(fielddata(Val(Normbox.Text))).PadRight(6), 1, 6)
        Else
            partrec0.NormHeld0 = Mid((Val(dfNormbox.Text)).ToString.PadRight(6), 1, 6)
        End If
        If Val(ReOrderBox.Text) > 0 Then
            partrec0.ReOrderAt0 = Mid(Trim(fielddata(Val(ReOrderBox.Text))).PadRight(6), 1, 6)
        Else
            partrec0.ReOrderAt0 = Mid((Val(dfReOrderBox.Text)).ToString.PadRight(6), 1, 6)
        End If

        If Val(Stockbox.Text) > 0 Then
            partrec0.Stock0 = Mid(Trim(fielddata(Val(Stockbox.Text))).PadRight(8), 1, 8)
        Else
            partrec0.Stock0 = Mid((Val(dfStockbox.Text)).ToString.PadRight(8), 1, 8)
        End If
        If Val(OnOrderBox.Text) > 0 Then
            partrec0.OnOrder0 = Mid(Trim(fielddata(Val(OnOrderBox.Text))).PadRight(6), 1, 6)
        Else
            partrec0.OnOrder0 = Mid((Val(dfOnOrderBox.Text)).ToString.PadRight(6), 1, 6)
        End If
        ' The date stamp is a two-digit month, a dash, and the last two digits of the year. Str
        ' puts a leading space before the year, and Trim removes it before characters 3 and 4 are
        ' taken.
        partrec0.PartDate0 = Format(Month(Now), "00") & "-" & Mid(Trim(Str(Year(Now))), 3, 2)
        If Val(supplierbox.Text) > 0 Then
            partrec0.SuppAct0 = Mid(Trim(fielddata(Val(supplierbox.Text))).PadRight(5), 1, 5)
        Else
            partrec0.SuppAct0 = Mid((Val(supLabel.Text)).ToString.PadRight(5), 1, 5)
        End If
        ' A supplier account below 1, including blank, is forced to account 1 at the 5-character
        ' width.
        If Val(partrec0.SuppAct0) < 1 Then
            partrec0.SuppAct0 = "1    "
        End If
        If stockAddCk.Checked = True Then
            partrec0.AddValInStock0 = "Y"
        Else
            partrec0.AddValInStock0 = "N"
        End If
        If GSTCk.Checked = True Then
            partrec0.TaxBeforMarkup0 = "0"
        Else
            partrec0.TaxBeforMarkup0 = "1"
        End If
        If Val(Catbox.Text) > 0 Then
            partrec0.categoryNum0 = Mid(Trim(fielddata(Val(Catbox.Text))).PadRight(3), 1, 3)
        Else
            ' Without a mapped category column, the number shown in catLabel is used.
            partrec0.categoryNum0 = Mid((Val(catLabel.Text)).ToString.PadRight(3), 1, 3)
        End If
        ' Any category below 100, including 0 from a blank, becomes "101". A value such as 150 is
        ' kept.
        If Val(partrec0.categoryNum0) < 100 Then partrec0.categoryNum0 = "101"
        If TempTagCk.Checked = True Then
            partrec0.TempTag0 = "1"
        Else
            partrec0.TempTag0 = "0"
        End If
        partrec0.NoPrint0 = "0"
        partrec0.Documents0 = "0"

        If Val(PictureBox.Text) > 0 Then
            partrec0.partpict0 = Mid(Trim(fielddata(Val(PictureBox.Text))).PadRight(35), 1, 35)
        Else
            ' A missing picture column leaves the picture field blank, with no default box.
            partrec0.partpict0 = Space(35)
        End If

        If Val(BinBox.Text) > 0 Then
            partrec0.bin0 = Mid(Trim(fielddata(Val(BinBox.Text))).PadRight(6), 1, 6)
        Else
            partrec0.bin0 = Mid(Trim(dfBinBox.Text).PadRight(6), 1, 6)
        End If
        If HireCk.Checked = True Then
            partrec0.Hire0 = "1"
        Else
            partrec0.Hire0 = "0"
        End If
        ' The back-order and old-stock fields are always blank-filled for a new import.
        partrec0.backord0 = Space(6)
        partrec0.oldStock0 = Space(6)
        If Val(NoteBox.Text) > 0 Then
            ' A note comes from the row when mapped. Otherwise the default note text is used, cut
            ' to 50 characters.
            partrec0.partnote0 = Mid(Trim(fielddata(Val(NoteBox.Text))).PadRight(50), 1, 50)
        Else
            partrec0.partnote0 = Mid(Trim(dfNoteBox.Text).PadRight(50), 1, 50)
        End If


        ' rowsSinceShown counts calls across rows and is never reset per import. On every 50th row
        ' the label shows the record number, and DoEvents lets the form repaint. DoEvents can also
        ' run other queued event handlers on this form in the middle of an import.
        rowsSinceShown = rowsSinceShown + 1
        If rowsSinceShown = 50 Then
            countbox.Text = rcnum.ToString
            System.Windows.Forms.Application.DoEvents()
            rowsSinceShown = 0
        End If

    End Sub

End Class
