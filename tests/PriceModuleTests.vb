''' <summary>
''' Checks the shared price module directly: the fixed-width part record round trip, the sell,
''' markup and tax formulas, import field splitting and word capitalisation.
''' </summary>
Public Class PriceModuleTests

    <Fact>
    Public Sub PartRecordIs416BytesAndLoadsBackFieldForField()
        Dim folder As String = NewDataFolder()
        Dim fields() As Reflection.FieldInfo = GetType(partrec).GetFields()
        ' Held as ValueType so that FieldInfo.SetValue changes this boxed structure; on a partrec
        ' variable each call would change a copy.
        Dim written As ValueType = New partrec
        For Each field As Reflection.FieldInfo In fields
            Dim width As Integer = CType(field.GetCustomAttributes(GetType(VBFixedStringAttribute), False)(0), VBFixedStringAttribute).Length
            ' Each field gets its own name, padded with # and cut to its fixed width, so every
            ' field's text differs from its neighbours'.
            field.SetValue(written, Left(field.Name & "#########################################################", width))
        Next
        partrec0 = CType(written, partrec)
        saveone("Stock.Pbf", 0, 1, 1, 416)
        Assert.Equal(416L, New IO.FileInfo(folder & "Stock.Pbf").Length)
        clearpart(partrec0)
        loadone("stock.pbf", 0, 1, 1, 416)
        For Each field As Reflection.FieldInfo In fields
            Assert.Equal(field.GetValue(written), field.GetValue(partrec0))
        Next
        ' Saving and loading left only one file in the folder.
        Assert.Single(IO.Directory.GetFiles(folder))
    End Sub

    <Theory>
    <InlineData(0, 110, 10)>
    <InlineData(1, 108, 8)>
    Public Sub SellFromMarkupGivesMarkupAndTaxBack(ByVal taxA As Integer, ByVal sell As Decimal, ByVal taxIn As Decimal)
        ' Cost 80, markup 25%, tax 10%. Mode 0 taxes after markup: 80 × 1.25 = 100, + 10 = 110.
        ' Mode 1 taxes the cost and adds: 80 + 20 + 8 = 108.
        Assert.Equal(sell, GetSellF(80, 25, 10, taxA))
        Assert.Equal(25D, GetMarkupF(80, sell, 10, taxA))
        Assert.Equal(taxIn, GetTaxF(80, sell, 10, taxA))
        ' A zero cost gives a zero markup rather than a division error.
        Assert.Equal(0D, GetMarkupF(0, 0, 10, taxA))
    End Sub

    <Fact>
    Public Sub ImportFieldsMarkLineEndsAndKeepQuotedDelimiters()
        Dim file As String = NewDataFolder() & "prices.csv"
        IO.File.WriteAllText(file, "P1,""Hammer, claw"",9.5" & vbCrLf & "P2,Saw,4" & vbCrLf)
        Dim count As Integer
        Loadimportfields(file, count, 4, 44)
        Assert.Equal(4, count)
        ' The quoted comma stays inside its field, and the last field of a line is prefixed "CR -
        ' "; reading stops at the asked count, 4.
        Assert.Equal({"P1", "Hammer, claw", "CR - 9.5", "P2"}, fieldlist.Skip(1).ToArray())
        Loadimportfields(file, count, 99, 44)
        Assert.Equal(3, count)
        Assert.Null(fieldlist(4))
        IO.File.WriteAllText(file, "P1" & vbTab & "Hammer, claw" & vbTab & "9.5")
        ' Delimiter 9 is tab, so the comma no longer splits the field.
        Loadimportfields(file, count, 3, 9)
        Assert.Equal("Hammer, claw", fieldlist(2))
    End Sub

    <Fact>
    Public Sub BCaseCapitalisesEachWord()
        Assert.Equal("Claw Hammer 16 Oz", BCaseF("CLAW hammer 16 oz"))
    End Sub

End Class
