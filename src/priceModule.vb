''' <summary>
''' Holds the stock program's shared state: the fixed-length record layouts, the arrays and globals
''' filled from the data files, and helpers for record I/O, import parsing and price arithmetic.
''' Main reads the business heading, supplier names and categories into HEAD0, custaray0 and cat0
''' before it runs priceform, so forms can index those arrays at any time. Single records pass
''' through one-record globals such as partrec0 and CompSetup0: loadone fills the global from a
''' file, the caller edits it, and saveone writes it back, with each call opening and closing the
''' file through openrec. An import splits a delimited file with nextfield into fielddata, hands
''' each record to Importform.MakeImportrec, then saves partrec0 with saveone. GetSellF, GetTaxF and
''' GetMarkupF share one taxA switch, so the markup that GetMarkupF returns gives back the same sell
''' price through GetSellF.
''' </summary>
Module priceModule

    ' A part of the stock file: one fixed-length record of 416 characters.
    Public Structure partrec
        ''' <summary>
        ''' SaveNewRec writes the record number here with "####0", so record 42 is stored as "42"
        ''' padded with spaces to five characters.
        ''' </summary>
        <VBFixedString(5)> Public recordNum0 As String
        <VBFixedString(15)> Public groupNam0 As String
        <VBFixedString(15)> Public partnum0 As String
        <VBFixedString(45)> Public partname0 As String
        <VBFixedString(20)> Public catalogNum0 As String
        <VBFixedString(15)> Public LinkPartNum0 As String
        <VBFixedString(6)> Public LinkPartQut0 As String
        ''' <summary>
        ''' Read with Val as an index into part0. A blank value gives 0, which the part form treats
        ''' as no linked part.
        ''' </summary>
        <VBFixedString(5)> Public LinkPartrecnum0 As String
        <VBFixedString(1)> Public minstk0 As String
        <VBFixedString(1)> Public Points0 As String
        <VBFixedString(1)> Public Musthave0 As String
        <VBFixedString(1)> Public Build0 As String
        <VBFixedString(1)> Public AskQut0 As String
        <VBFixedString(1)> Public AskPrice0 As String
        <VBFixedString(1)> Public AskDiscount0 As String
        <VBFixedString(1)> Public AskCostAt0 As String
        ''' <summary>
        ''' The tax rate in percent, as text. It is passed through Val as the rate argument of
        ''' GetTaxF and GetMarkupF.
        ''' </summary>
        <VBFixedString(4)> Public tax0 As String
        <VBFixedString(10)> Public buy0 As String
        <VBFixedString(10)> Public cost0 As String
        <VBFixedString(10)> Public wholeSale0 As String
        <VBFixedString(10)> Public Bulk0 As String
        <VBFixedString(10)> Public Trade0 As String
        <VBFixedString(10)> Public Retail0 As String
        <VBFixedString(3)> Public RollBackCode0 As String
        <VBFixedString(1)> Public RBPoints0 As String
        <VBFixedString(10)> Public buy20 As String
        <VBFixedString(10)> Public cost20 As String
        <VBFixedString(10)> Public wholeSale20 As String
        <VBFixedString(10)> Public bulk20 As String
        <VBFixedString(10)> Public Trade20 As String
        <VBFixedString(10)> Public Retail20 As String
        <VBFixedString(6)> Public PerPack0 As String
        <VBFixedString(6)> Public NormHeld0 As String
        <VBFixedString(6)> Public ReOrderAt0 As String
        <VBFixedString(8)> Public Stock0 As String
        <VBFixedString(6)> Public OnOrder0 As String
        <VBFixedString(5)> Public PartDate0 As String
        <VBFixedString(5)> Public SuppAct0 As String
        <VBFixedString(1)> Public AddValInStock0 As String
        ''' <summary>
        ''' Passed as taxA to the price functions: "0" means tax on the sell price (GST), and any
        ''' other value means tax on the cost.
        ''' </summary>
        <VBFixedString(1)> Public TaxBeforMarkup0 As String
        ''' <summary>
        ''' Holds 101 to 150 and indexes cat0, whose record n holds category n+100.
        ''' </summary>
        <VBFixedString(3)> Public categoryNum0 As String
        <VBFixedString(1)> Public TempTag0 As String
        <VBFixedString(1)> Public NoPrint0 As String
        <VBFixedString(1)> Public Documents0 As String
        <VBFixedString(35)> Public partpict0 As String
        <VBFixedString(6)> Public bin0 As String
        <VBFixedString(1)> Public Hire0 As String
        <VBFixedString(6)> Public backord0 As String
        <VBFixedString(6)> Public oldStock0 As String
        <VBFixedString(50)> Public partnote0 As String
    End Structure

    ' The import setup saved as NAME.pbi: the field number of each value and its default.
    Public Structure importsetup
        <VBFixedString(2)> Public fields0 As String
        <VBFixedString(100)> Public csvFile0 As String
        <VBFixedString(1)> Public comma0 As String
        <VBFixedString(2)> Public partnum0 As String
        <VBFixedString(2)> Public catalog0 As String
        <VBFixedString(2)> Public des0 As String
        <VBFixedString(2)> Public buy0 As String
        <VBFixedString(2)> Public cost0 As String
        <VBFixedString(1)> Public costtax0 As String
        <VBFixedString(2)> Public tax0 As String
        <VBFixedString(4)> Public dftax0 As String
        <VBFixedString(1)> Public gst0 As String
        <VBFixedString(1)> Public sellTax0 As String
        <VBFixedString(2)> Public Wsale0 As String
        <VBFixedString(10)> Public dfWsalePer0 As String
        <VBFixedString(2)> Public bulk0 As String
        <VBFixedString(10)> Public dfBulkPer0 As String
        <VBFixedString(2)> Public trade0 As String
        <VBFixedString(10)> Public dfTradePer0 As String
        <VBFixedString(2)> Public retail0 As String
        <VBFixedString(10)> Public dfRetailPer0 As String
        <VBFixedString(2)> Public points0 As String
        <VBFixedString(1)> Public dfPoints0 As String
        <VBFixedString(2)> Public group0 As String
        <VBFixedString(15)> Public dfGroup0 As String
        <VBFixedString(2)> Public stock0 As String
        <VBFixedString(8)> Public dfStock0 As String
        <VBFixedString(2)> Public order0 As String
        <VBFixedString(6)> Public dfOrder0 As String
        <VBFixedString(2)> Public pack0 As String
        <VBFixedString(6)> Public dfPack0 As String
        <VBFixedString(2)> Public held0 As String
        <VBFixedString(6)> Public dfHeld0 As String
        <VBFixedString(2)> Public reOrd0 As String
        <VBFixedString(6)> Public dfReOrd0 As String
        <VBFixedString(2)> Public bin0 As String
        <VBFixedString(6)> Public dfBin0 As String
        <VBFixedString(2)> Public supp0 As String
        <VBFixedString(5)> Public dfSupp0 As String
        <VBFixedString(2)> Public cat0 As String
        <VBFixedString(3)> Public dfCat0 As String
        <VBFixedString(2)> Public picture0 As String
        <VBFixedString(2)> Public note0 As String
        <VBFixedString(50)> Public dfNote0 As String
        <VBFixedString(1)> Public askQty0 As String
        <VBFixedString(1)> Public MHStock0 As String
        <VBFixedString(1)> Public askPrice0 As String
        <VBFixedString(1)> Public askDis0 As String
        <VBFixedString(1)> Public askCostAT0 As String
        <VBFixedString(1)> Public StockAdd0 As String
        <VBFixedString(1)> Public MinStock00 As String
        <VBFixedString(1)> Public Temp0 As String
        <VBFixedString(1)> Public hire0 As String
    End Structure

    ' One month of a part's sales in a yearly sales file.
    Public Structure salesmonth
        <VBFixedString(12)> Public partcost0 As String
        <VBFixedString(12)> Public partSoldEx0 As String
        <VBFixedString(12)> Public partsold0 As String
        <VBFixedString(12)> Public partsoldQut0 As String
    End Structure

    Public Structure salefileRec
        <VBFixedArray(12)> Public salesmonth0() As salesmonth
    End Structure

    Public Structure fileNote
        <VBFixedString(40)> Public Note0 As String
    End Structure

    ' A supplier of SNamedata.bw1; its record number is its account number.
    Public Structure custrec
        <VBFixedString(30)> Public name0 As String
    End Structure

    ' A category of SCatdata.bw1; record 1 is category 101.
    Public Structure catrec
        <VBFixedString(20)> Public catnam0 As String
    End Structure

    ' A line of the business heading in SHeaddata.bw1; line 1 is the business name.
    Public Structure headrec
        <VBFixedString(40)> Public textdata0 As String
    End Structure

    ' The per-computer sticker setup, StkSetup<computer>.fil.
    Public Structure CompSetup
        <VBFixedString(1)> Public soundoff0 As String
        <VBFixedString(2)> Public barcodeType0 As String
        <VBFixedString(2)> Public BarWidth0 As String
        <VBFixedString(2)> Public Barcodeheight0 As String
        <VBFixedString(3)> Public pagetop0 As String
        <VBFixedString(3)> Public pageleft0 As String
        <VBFixedString(5)> Public Vgap0 As String
        <VBFixedString(5)> Public stkWidth0 As String
        <VBFixedString(1)> Public colAcross0 As String
        <VBFixedString(1)> Public ShowBusName0 As String
        <VBFixedString(1)> Public showPrice0 As String
        <VBFixedString(1)> Public showDescription0 As String
        <VBFixedString(1)> Public priceRightJust0 As String
        <VBFixedString(1)> Public Addchecksum0 As String
        <VBFixedString(3)> Public LeftMargin0 As String
        <VBFixedString(3)> Public RightMargin0 As String
        <VBFixedString(4)> Public TopBusName0 As String
        <VBFixedString(4)> Public TopBarcode0 As String
        <VBFixedString(4)> Public TopPrice0 As String
        <VBFixedString(4)> Public TopDescription0 As String
        <VBFixedString(2)> Public fontBusName0 As String
        <VBFixedString(2)> Public fontPrice0 As String
        <VBFixedString(2)> Public fontDescription0 As String
        <VBFixedString(3)> Public LEFTaline0 As String
        <VBFixedString(3)> Public TOPaline0 As String
    End Structure

    ' A sticker of the print list.
    Public Structure barcode
        Public Bpartnum0 As String
        Public Bpartname0 As String
        Public BRetail0 As String
        Public Bwhole0 As String
    End Structure

    Public Enum rectypes
        compsetup = 3
    End Enum

    Public Enum doctypes
        stickerlist = 30
    End Enum

    ' Record lengths; Len() of a structure holding an array of structures is wrong under Mono.
    Public Const importLN As Integer = 315
    ''' <summary>
    ''' 624 is 13 × 48, taken from salefileRec. Each other length equals the sum of its structure's
    ''' fixed strings; for example, compsetupln is 63 and importLN is 315.
    ''' </summary>
    Public Const saleLn As Integer = 624
    Public Const custln As Integer = 30
    Public Const catln As Integer = 20
    Public Const headln As Integer = 40
    Public Const compsetupln As Integer = 63

    Public partrec0 As partrec
    ''' <summary>
    ''' Indexed by record number from 1 and grown by SaveNewRec, so element 0 goes unused.
    ''' </summary>
    Public part0(0) As partrec
    Public parttemp0(0) As partrec
    Public importsetup0 As importsetup
    Public salefileRec0 As salefileRec = New salefileRec With {.salesmonth0 = New salesmonth(12) {}}
    Public fileNote0 As fileNote
    Public custrec0 As custrec
    ''' <summary>
    ''' Main sizes this to custendi and fills elements 1 to custendi-1. A valid supplier account is
    ''' therefore above 0 and below custendi.
    ''' </summary>
    Public custaray0(0) As custrec
    ''' <summary>
    ''' Only elements 101 to 150 are filled; each category number indexes it directly.
    ''' </summary>
    Public cat0(150) As catrec
    ''' <summary>
    ''' Elements 1 to 5 hold the five heading lines; element 0 is not read.
    ''' </summary>
    Public HEAD0(5) As headrec
    Public CompSetup0 As CompSetup
    Public barcode0(0) As barcode

    ''' <summary>
    ''' Put directly in front of every data file name, so a non-empty value must end in a path
    ''' separator. When it is blank, files resolve against the current directory.
    ''' </summary>
    Public NetPath As String = ""
    Public FILENAME As String = ""
    Public taxyear As String
    Public computer As String
    Public bizName As String = ""
    Public partrecnum, partnew, setToQut, buildtag, listnum As Integer
    Public partarayENDI, temparayENDI As Integer
    Public catlistType, catnum, custnum, custendi As Integer
    Public fielddata(0) As String
    Public fieldlist(0) As String
    Public listindex, CNT, I As Integer
    Public bareName As String
    Public temp, tax As Decimal
    Public stickercount, settingsLoaded, startrow As Integer
    Public alinex, aliney, stkHeight, stkWidth, LeftMargin, rightMargin, PriceLeft As Double
    Public NumColumns, stkPageTop, stkPageLeft, BusNameTop, BarcodeTop, PriceTop, DescriptionTop As Integer
    Public landPort, doctype As Integer

    Public Sub Main(ByVal args() As String)
        ' The first argument, if any, sets the data folder. Every openrec call below depends on
        ' it, so it must be set first.
        If args.Length > 0 Then NetPath = args(0)
        computer = My.Computer.Name
        taxyear = Year(Now).ToString
        Dim fnum As Integer = openrec("SHeaddata.bw1", headln)
        For I = 1 To 5
            FileGet(fnum, HEAD0(I), I)
        Next
        FileClose(fnum)
        bizName = Trim(HEAD0(1).textdata0)
        fnum = openrec("SNamedata.bw1", custln)
        ' The record count plus one. For example, a 90-byte file holds 3 records, so custendi is 4
        ' and suppliers 1 to 3 are read.
        custendi = CInt(LOF(fnum) \ custln) + 1
        ReDim custaray0(custendi)
        For I = 1 To custendi - 1
            FileGet(fnum, custaray0(I), I)
        Next
        FileClose(fnum)
        fnum = openrec("SCatdata.bw1", catln)
        For I = 101 To 150
            FileGet(fnum, cat0(I), I - 100)
        Next
        FileClose(fnum)
        ' Blocks until priceform closes. Every array above must already be loaded, because the
        ' forms index them directly.
        Application.Run(priceform)
    End Sub

    ' Opens a file of the data folder as fixed-length records. A file whose name differs only in
    ' case is taken as that file, as on Windows; a missing file is created under the name given.
    Private Function openrec(ByVal file As String, ByVal reclen As Integer) As Integer
        Dim path As String = NetPath & file
        If Not IO.File.Exists(path) Then
            ' Searched only when the exact path is missing. If several names match without regard
            ' to case, the last one listed wins.
            For Each found As String In IO.Directory.GetFiles(If(Trim(NetPath) = "", CurDir(), NetPath))
                If String.Compare(IO.Path.GetFileName(found), file, True) = 0 Then path = found
            Next
        End If
        ' FreeFile gives a file number not in use. Every caller must FileClose it, as loadone,
        ' saveone and SaveNewRec do.
        openrec = FreeFile()
        ' In Random mode, record n starts at byte (n-1) × reclen, so reclen must equal the
        ' structure's length, such as 416 for partrec.
        FileOpen(openrec, path, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, reclen)
    End Function

    Public Sub loadone(ByVal file As String, ByVal branch As Integer, ByVal recnum As Integer, ByVal type As Integer, ByVal reclen As Integer)
        Dim fnum As Integer = openrec(file, reclen)
        ' The type code picks the global that is read: 1 part, 8 sales, 10 supplier, 11 note, 14
        ' import setup, 3 computer setup. Any other code reads nothing.
        Select Case type
            Case 1 : FileGet(fnum, partrec0, recnum)
            Case 8 : FileGet(fnum, salefileRec0, recnum)
            Case 10 : FileGet(fnum, custrec0, recnum)
            Case 11 : FileGet(fnum, fileNote0, recnum)
            Case 14 : FileGet(fnum, importsetup0, recnum)
            Case rectypes.compsetup : FileGet(fnum, CompSetup0, recnum)
        End Select
        FileClose(fnum)
    End Sub

    Public Sub saveone(ByVal file As String, ByVal branch As Integer, ByVal recnum As Integer, ByVal type As Integer, ByVal reclen As Integer)
        Dim fnum As Integer = openrec(file, reclen)
        Select Case type
            ' Writing past the last record lengthens the file, so the same call both updates and
            ' appends.
            Case 1 : FilePut(fnum, partrec0, recnum)
            Case 8 : FilePut(fnum, salefileRec0, recnum)
            Case 10 : FilePut(fnum, custrec0, recnum)
            Case 11 : FilePut(fnum, fileNote0, recnum)
            Case 14 : FilePut(fnum, importsetup0, recnum)
            Case rectypes.compsetup : FilePut(fnum, CompSetup0, recnum)
        End Select
        FileClose(fnum)
    End Sub

    ' Appends partrec0 to the stock file under the next record number. endi ends as the new
    ' record count, or 0 when the save failed.
    Public Sub SaveNewRec(ByVal file As String, ByRef endi As Integer, ByRef recnum As Integer, ByVal reclen As Integer)
        Try
            Dim fnum As Integer = openrec(file, reclen)
            ' The record count plus one. For example, an 832-byte stock file holds 2 parts, so the
            ' new part becomes record 3.
            recnum = CInt(LOF(fnum) \ reclen) + 1
            partrec0.recordNum0 = Format(recnum, "####0")
            FilePut(fnum, partrec0, recnum)
            FileClose(fnum)
            endi = recnum
            ' part0 grows so that the new record number can index it. parttemp0 grows by one past
            ' temparayENDI, which this method leaves unchanged.
            ReDim Preserve part0(endi)
            ReDim Preserve parttemp0(temparayENDI + 1)
        Catch
            ' Any failure in opening or writing lands here. recnum may already hold the new number
            ' even though endi is 0.
            endi = 0
        End Try
    End Sub

    Public Sub clearpart(ByRef rec As partrec)
        ' The record is boxed because SetValue on an unboxed structure would change only a copy.
        ' The cast below unboxes the cleared fields back into rec.
        Dim blank As ValueType = rec
        For Each field As Reflection.FieldInfo In GetType(partrec).GetFields()
            ' Every field of partrec is a String, so "" fits each one. When the record is written,
            ' each field is padded to its fixed length.
            field.SetValue(blank, "")
        Next
        rec = CType(blank, partrec)
    End Sub

    ' Reads the next field of an import file from pos. A field ends at the delimiter or at a line
    ' end (lineEnd); double quotes keep delimiters inside a field and are dropped.
    Private Function nextfield(ByVal text As String, ByRef pos As Integer, ByVal delimit As Integer, ByRef lineEnd As Boolean) As String
        Dim field As New Text.StringBuilder
        Dim quoted As Boolean = False
        ' Starts as True, so a field that runs to the end of the text also counts as ending a
        ' line.
        lineEnd = True
        Do While pos < text.Length
            Dim c As Char = text(pos)
            pos += 1
            ' A doubled quote toggles twice and adds nothing, so "a""b" gives ab.
            If c = """"c Then
                quoted = Not quoted
            ElseIf Not quoted And c = ChrW(delimit) Then
                lineEnd = False
                Exit Do
            ElseIf Not quoted And (c = vbCr Or c = vbLf) Then
                ' A CR followed by LF is consumed as one line end, so the next field does not
                ' start with an empty line.
                If c = vbCr And pos < text.Length AndAlso text(pos) = vbLf Then pos += 1
                Exit Do
            Else
                field.Append(c)
            End If
        Loop
        Return field.ToString
    End Function

    ' Fills fieldlist(1 To nfields) with the first fields of the import file for the preview.
    ' With 99 fields one record is one line, so reading stops at the first line end.
    Public Sub Loadimportfields(ByVal file As String, ByRef count As Integer, ByVal nfields As Integer, ByVal delimit As Integer)
        Dim text As String = IO.File.ReadAllText(file, System.Text.Encoding.Default)
        Dim pos As Integer = 0, lineEnd As Boolean
        ReDim fieldlist(nfields)
        count = 0
        Do While count < nfields And pos < text.Length
            count += 1
            fieldlist(count) = nextfield(text, pos, delimit, lineEnd)
            If lineEnd Then
                ' The marker shows in the preview which field ended a record line.
                fieldlist(count) = "CR - " & fieldlist(count)
                If nfields = 99 Then Exit Do
            End If
        Loop
    End Sub

    ' Writes each record of the import file, mapped by Importform.MakeImportrec, as the next part
    ' record of the stock file. CNT ends as the number of records imported.
    Public Sub Loadimportdata(ByVal file As String, ByVal stockfile As String, ByRef CNT As Integer, ByVal nfields As Integer, ByVal delimit As Integer)
        Dim text As String = IO.File.ReadAllText(file, System.Text.Encoding.Default)
        Dim pos As Integer = 0, lineEnd As Boolean, n As Integer
        CNT = 0
        Do
            ' Blank lines between records are skipped, so they never become empty part records.
            Do While pos < text.Length AndAlso (text(pos) = vbCr Or text(pos) = vbLf)
                pos += 1
            Loop
            If pos >= text.Length Then Exit Do
            ' A new array holds nfields+1 empty strings, so any field missing from a short record
            ' reads as "". Index 0 is not used.
            fielddata = Enumerable.Repeat("", nfields + 1).ToArray()
            n = 0
            ' Unless nfields is 99, reading carries on across line ends until nfields fields are
            ' read, so one record may span several lines.
            Do While n < nfields And pos < text.Length
                n += 1
                fielddata(n) = nextfield(text, pos, delimit, lineEnd)
                If lineEnd And nfields = 99 Then Exit Do
            Loop
            CNT += 1
            ' CNT is both the running count and the record number, so the stock file is written
            ' from record 1 up. Records after CNT are left as they were.
            Importform.MakeImportrec(CNT)
            saveone(stockfile, 0, CNT, 1, 416)
        Loop
    End Sub

    ' taxA is 0 for GST (tax on the sell) and 1 for sales tax (tax on the cost).
    Public Function GetSellF(ByVal cost As Decimal, ByVal markup As Decimal, ByVal rate As Decimal, ByVal taxA As Decimal) As Decimal
        ' For example, with cost 10, markup 50 and rate 10, taxA 0 gives 10 × 1.5 × 1.1 = 16.5,
        ' while any other taxA gives 15 + 1 = 16.
        If taxA = 0 Then Return cost * (1 + markup / 100) * (1 + rate / 100)
        Return cost * (1 + markup / 100) + cost * rate / 100
    End Function

    ' The tax inside a sell price.
    Public Function GetTaxF(ByVal cost As Decimal, ByVal sell As Decimal, ByVal rate As Decimal, ByVal taxA As Decimal) As Decimal
        ' For example, with rate 10, a sell price of 16.5 holds 16.5 × 10 / 110 = 1.5 of tax.
        ' Under the other setting, a cost of 10 carries 1 of tax.
        If taxA = 0 Then Return sell * rate / (100 + rate)
        Return cost * rate / 100
    End Function

    ' The markup % that GetSellF needs to give sell.
    Public Function GetMarkupF(ByVal cost As Decimal, ByVal sell As Decimal, ByVal rate As Decimal, ByVal taxA As Decimal) As Decimal
        ' A zero cost would divide by zero below, so it gives a markup of 0.
        If cost = 0 Then Return 0
        ' The tax and the cost are taken off the sell price, and the rest is a percentage of cost.
        ' For example, (16.5 − 1.5 − 10) / 10 × 100 = 50, and (16 − 1 − 10) / 10 × 100 = 50,
        ' matching the GetSellF examples.
        Return (sell - GetTaxF(cost, sell, rate, taxA) - cost) / cost * 100
    End Function

    ' The first letter of each word a capital, the rest lower case.
    Public Function BCaseF(ByVal text As String) As String
        Dim letters() As Char = LCase(text).ToCharArray()
        For n As Integer = 0 To letters.Length - 1
            ' Only whitespace starts a new word, so "o'NEIL-SMITH" gives "O'neil-smith". An empty
            ' string gives an empty string.
            If n = 0 OrElse Char.IsWhiteSpace(letters(n - 1)) Then letters(n) = Char.ToUpper(letters(n))
        Next
        Return New String(letters)
    End Function

    Public Sub panborder(ByVal box As Control, ByVal e As PaintEventArgs, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        Using edge As New Pen(Color.FromArgb(r, g, b))
            ' The −1 keeps the right and bottom edges inside the control, since a one-pixel pen
            ' draws those edges at x+width and y+height.
            e.Graphics.DrawRectangle(edge, 0, 0, box.Width - 1, box.Height - 1)
        End Using
    End Sub

    ' Hands a file to the desktop's opener. Under Mono on Linux Process.Start refuses a file that
    ' is not executable, so there the path goes to xdg-open.
    Public Sub opendesktop(ByVal path As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            ' The path is wrapped in quotes so that a path with spaces reaches xdg-open as one
            ' argument.
            Process.Start("xdg-open", """" & path & """")
        Else
            Process.Start(path)
        End If
    End Sub

    Public Sub loadhelp(ByVal page As String)
        Try
            ' Help pages are looked up in a help folder beside the program. Any exception while
            ' opening one shows a message instead of ending the program.
            opendesktop(IO.Path.Combine(Application.StartupPath, "help", page))
        Catch
            MsgBox("The help page " & page & " could not be opened.", MsgBoxStyle.Information, "Help")
        End Try
    End Sub

End Module
