' Stand-in for EaseSoftBarcode.EaseWinControl (outside barcode control, not on this machine).
Namespace EaseSoftBarcode
    Public Enum Symbology
        Code128
        Code39
        Code39_Extended
        Code93
        Upca
        Upce
        Ean8
        Ean13
        UccEan128
        Industrial2of5
        Interleaved2of5
        Code11
        Codabar
    End Enum
    Public Enum TextAlignment
        TextAlignmentLeft
        TextAlignmentCenter
        TextAlignmentRight
    End Enum

    ' Never shown: it only makes Picture, the barcode image of TextToEncode.
    Public Class EaseWinControl
        Inherits System.Windows.Forms.Control
        Private Const Code39Set As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-. $/+%"
        Private Const CodabarSet As String = "0123456789-$:/.+ABCD"
        ' Narrow/wide flags of the digits 0 to 9 in both 2 of 5 codes.
        Private Shared ReadOnly TwoOf5() As String = {"00110", "10001", "01001", "11000", "00101", "10100", "01100", "00011", "10010", "01010"}
        ' Narrow/wide flags of 0 to 9 and "-" in Code 11, then its start/stop character.
        Private Shared ReadOnly Code11Set() As String = {"00001", "10001", "01001", "11000", "00101", "10100", "01100", "00011", "10010", "10000", "00100", "00110"}
        Private mCheck As Boolean
        Private mKey As String
        Private mPicture As System.Drawing.Image

        ' Only Code 39, Industrial and Interleaved 2 of 5 and Codabar take an optional check digit;
        ' for the others it stays False.
        Public Property AddCheckDigit As Boolean
            Get
                Return mCheck AndAlso CheckIsOptional()
            End Get
            Set(ByVal value As Boolean)
                mCheck = value AndAlso CheckIsOptional()
            End Set
        End Property
        Public Property AddCheckDigitToText As Boolean
        Public Property BarHeight As Integer
        ''' <summary>
        ''' BottomComment, TopComment and every margin property are only stored in this stub. Draw
        ''' never prints the comments and always places the bars inside a fixed quiet zone of 10
        ''' narrow bars at each side and 2 above and below, whereas the EaseSoft control lays out
        ''' its picture by these settings.
        ''' </summary>
        Public Property BottomComment As String
        Public Property BottomCommentBottomMargin As Integer
        Public Property BottomCommentLeftMargin As Integer
        ''' <summary>
        ''' DataMatrixModuleSize and the PDF properties are only stored here, since Symbology in
        ''' this stub has no member they could apply to.
        ''' </summary>
        Public Property DataMatrixModuleSize As Byte
        Public Property LeftMargin As Integer
        Public Property NarrowBarWidth As Integer
        Public Property PDFAspectRatio As Integer
        Public Property PDFModuleHeight As Integer
        Public Property PDFModuleWidth As Integer
        Public Property ResolutionDPI As Integer
        Public Property SymbologyID As Symbology
        Public Property TextAlignment As TextAlignment
        Public Property TextMargin As Integer
        Public Property TextToEncode As String
        Public Property TopComment As String
        Public Property TopCommentLeftMargin As Integer
        Public Property TopCommentTopMargin As Integer
        Public Property TopMargin As Integer

        ' NarrowBarWidth and BarHeight are in thousandths of an inch, drawn at ResolutionDPI, with a
        ' quiet zone of 10 narrow bars each side. Text that cannot be encoded gives a white picture.
        Public ReadOnly Property Picture As System.Drawing.Image
            Get
                Dim key As String = String.Join("|", SymbologyID, TextToEncode, AddCheckDigit, AddCheckDigitToText, NarrowBarWidth, BarHeight, ResolutionDPI, TextAlignment, Font)
                If mPicture Is Nothing OrElse key <> mKey Then
                    mKey = key
                    mPicture = Draw()
                End If
                Return mPicture
            End Get
        End Property

        Private Function CheckIsOptional() As Boolean
            Select Case SymbologyID
                Case Symbology.Code39, Symbology.Code39_Extended, Symbology.Industrial2of5, Symbology.Interleaved2of5, Symbology.Codabar
                    Return True
            End Select
            Return False
        End Function

        Private Function Draw() As System.Drawing.Image
            Dim shown As String = ""
            Dim bars() As Boolean
            Try
                bars = Encode(shown)
            Catch
                bars = New Boolean() {}
                shown = ""
            End Try
            Dim dpi As Integer = If(ResolutionDPI > 0, ResolutionDPI, 96)
            Dim w As Integer = Math.Max(1, CInt(NarrowBarWidth * dpi / 1000))
            Dim h As Integer = Math.Max(1, CInt(BarHeight * dpi / 1000))
            Dim textFont As New System.Drawing.Font(Font.FontFamily, Font.SizeInPoints * dpi / 72, System.Drawing.GraphicsUnit.Pixel)
            Dim textHeight As Integer = If(shown = "", 0, textFont.Height)
            Dim pic As New System.Drawing.Bitmap(bars.Length * w + 20 * w, h + textHeight + 4 * w)
            Using g As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(pic)
                g.Clear(System.Drawing.Color.White)
                For i As Integer = 0 To bars.Length - 1
                    If bars(i) Then g.FillRectangle(System.Drawing.Brushes.Black, 10 * w + i * w, 2 * w, w, h)
                Next
                If shown <> "" Then
                    Dim place As New System.Drawing.StringFormat(System.Drawing.StringFormatFlags.NoWrap Or System.Drawing.StringFormatFlags.NoClip)
                    If TextAlignment = TextAlignment.TextAlignmentLeft Then
                        place.Alignment = System.Drawing.StringAlignment.Near
                    ElseIf TextAlignment = TextAlignment.TextAlignmentRight Then
                        place.Alignment = System.Drawing.StringAlignment.Far
                    Else
                        place.Alignment = System.Drawing.StringAlignment.Center
                    End If
                    g.DrawString(shown, textFont, System.Drawing.Brushes.Black, New System.Drawing.RectangleF(10 * w, 2 * w + h, bars.Length * w, textHeight), place)
                End If
            End Using
            textFont.Dispose()
            Return pic
        End Function

        ' Gives the modules (True = bar) of TextToEncode and, in shown, the text to print under them.
        Private Function Encode(ByRef shown As String) As Boolean()
            Dim t As String = If(TextToEncode, "")
            Dim check As String = ""
            Dim format As ZXing.BarcodeFormat
            Dim gs1 As Boolean = False
            If t = "" Then Throw New ArgumentException("nothing to encode")
            shown = t
            Select Case SymbologyID
                Case Symbology.Code39, Symbology.Code39_Extended
                    format = ZXing.BarcodeFormat.CODE_39
                    If SymbologyID = Symbology.Code39_Extended Then t = Code39Pairs(t)
                    Dim sum As Integer = 0
                    For Each c As Char In t
                        If Code39Set.IndexOf(c) < 0 Then Throw New ArgumentException("not Code 39")
                        sum += Code39Set.IndexOf(c)
                    Next
                    If AddCheckDigit Then check = Code39Set.Chars(sum Mod 43)
                    t &= check
                Case Symbology.Code93
                    format = ZXing.BarcodeFormat.CODE_93
                Case Symbology.Code128
                    format = ZXing.BarcodeFormat.CODE_128
                Case Symbology.UccEan128
                    ' "(01)123..(10)AB": the brackets mark the AIs; FNC1 goes between AIs.
                    format = ZXing.BarcodeFormat.CODE_128
                    gs1 = True
                    If t.StartsWith("(") Then t = t.Substring(1)
                    t = t.Replace(")", "").Replace("(", ChrW(&HF1))
                Case Symbology.Upca
                    format = ZXing.BarcodeFormat.UPC_A
                    If t.Length = 11 Then shown = t & Mod10(t)
                Case Symbology.Upce
                    format = ZXing.BarcodeFormat.UPC_E
                    If t.Length = 7 Then shown = t & Mod10(ZXing.OneD.UPCEReader.convertUPCEtoUPCA(t & "0").Substring(0, 11))
                Case Symbology.Ean8
                    format = ZXing.BarcodeFormat.EAN_8
                    If t.Length = 7 Then shown = t & Mod10(t)
                Case Symbology.Ean13
                    format = ZXing.BarcodeFormat.EAN_13
                    If t.Length = 12 Then shown = t & Mod10(t)
                Case Symbology.Interleaved2of5
                    format = ZXing.BarcodeFormat.ITF
                    If AddCheckDigit Then check = Mod10(t)
                    t &= check
                    ' Digits go in pairs, so an odd count gets a leading 0.
                    If t.Length Mod 2 = 1 Then t = "0" & t
                Case Symbology.Codabar
                    format = ZXing.BarcodeFormat.CODABAR
                    If AddCheckDigit Then
                        Dim ends As Boolean = t.Length > 1 AndAlso "ABCD".Contains(UCase(t.Chars(0))) AndAlso "ABCD".Contains(UCase(t.Chars(t.Length - 1)))
                        If Not ends Then t = "A" & t & "A"
                        Dim sum As Integer = 0
                        For Each c As Char In UCase(t)
                            If CodabarSet.IndexOf(c) < 0 Then Throw New ArgumentException("not Codabar")
                            sum += CodabarSet.IndexOf(c)
                        Next
                        check = CodabarSet.Chars((16 - sum Mod 16) Mod 16)
                        t = t.Substring(0, t.Length - 1) & check & t.Substring(t.Length - 1)
                        If AddCheckDigitToText Then shown = If(ends, t, TextToEncode & check)
                        check = ""
                    End If
                Case Symbology.Industrial2of5
                    ' Start, digits, stop: only the bars carry data (wide = 3, narrow = 1), each
                    ' followed by a narrow space.
                    If AddCheckDigit Then check = Mod10(t)
                    Dim flags As String = "110"
                    For Each c As Char In t & check
                        If Not "0123456789".Contains(c) Then Throw New ArgumentException("not a digit")
                        flags &= TwoOf5(AscW(c) - 48)
                    Next
                    Dim modules As String = ""
                    For Each f As Char In flags & "101"
                        modules &= If(f = "1"c, "111", "1") & "0"
                    Next
                    If AddCheckDigitToText Then shown &= check
                    Return ToBars(modules)
                Case Symbology.Code11
                    ' Start, data, check C (and K from 10 characters on), stop; each character is
                    ' bar, space, bar, space, bar (wide = 3, narrow = 1), then a narrow space.
                    t &= Code11Check(t, 10)
                    If t.Length > 10 Then t &= Code11Check(t, 9)
                    Dim modules As String = ""
                    For Each c As Char In "*" & t & "*"
                        Dim k As Integer = "0123456789-*".IndexOf(c)
                        If k < 0 Then Throw New ArgumentException("not Code 11")
                        For e As Integer = 0 To 4
                            modules &= New String(If(e Mod 2 = 0, "1"c, "0"c), If(Code11Set(k).Chars(e) = "1"c, 3, 1))
                        Next
                        modules &= "0"
                    Next
                    Return ToBars(modules)
            End Select
            If AddCheckDigitToText Then shown &= check
            Dim writer As New ZXing.BarcodeWriter
            writer.Format = format
            writer.Options = New ZXing.Common.EncodingOptions With {.Margin = 0, .PureBarcode = True, .GS1Format = gs1}
            Dim m As ZXing.Common.BitMatrix = writer.Encode(t)
            Dim bars(m.Width - 1) As Boolean
            For i As Integer = 0 To m.Width - 1
                bars(i) = m(i, 0)
            Next
            Return bars
        End Function

        Private Shared Function ToBars(ByVal modules As String) As Boolean()
            Dim bars(modules.Length - 1) As Boolean
            For i As Integer = 0 To modules.Length - 1
                bars(i) = modules.Chars(i) = "1"c
            Next
            Return bars
        End Function

        ' Standard modulo 10 check digit: weights 3, 1, 3, ... from the rightmost digit.
        Private Shared Function Mod10(ByVal t As String) As String
            Dim sum As Integer = 0
            For i As Integer = 0 To t.Length - 1
                Dim d As Integer = "0123456789".IndexOf(t.Chars(t.Length - 1 - i))
                If d < 0 Then Throw New ArgumentException("not a digit")
                sum += d * If(i Mod 2 = 0, 3, 1)
            Next
            Return CStr((10 - sum Mod 10) Mod 10)
        End Function

        ' Code 11 check character: weights 1 to maxWeight repeating from the right, modulo 11.
        Private Shared Function Code11Check(ByVal t As String, ByVal maxWeight As Integer) As String
            Dim sum As Integer = 0
            For i As Integer = 0 To t.Length - 1
                Dim v As Integer = "0123456789-".IndexOf(t.Chars(t.Length - 1 - i))
                If v < 0 Then Throw New ArgumentException("not Code 11")
                sum += v * (i Mod maxWeight + 1)
            Next
            Return "0123456789-".Chars(sum Mod 11)
        End Function

        ' Full ASCII Code 39: each character outside A-Z, 0-9, space, "-" and "." becomes a pair.
        Private Shared Function Code39Pairs(ByVal t As String) As String
            Dim s As String = ""
            For Each c As Char In t
                Dim a As Integer = AscW(c)
                Select Case a
                    Case 48 To 57, 65 To 90, 32, 45, 46
                        s &= c
                    Case 97 To 122
                        s &= "+" & ChrW(a - 32)
                    Case 0
                        s &= "%U"
                    Case 1 To 26
                        s &= "$" & ChrW(a + 64)
                    Case 27 To 31
                        s &= "%" & ChrW(a + 38)
                    Case 33 To 58
                        s &= "/" & ChrW(a + 32)
                    Case 59 To 63
                        s &= "%" & ChrW(a + 11)
                    Case 64
                        s &= "%V"
                    Case 91 To 95
                        s &= "%" & ChrW(a - 16)
                    Case 96
                        s &= "%W"
                    Case 123 To 127
                        s &= "%" & ChrW(a - 43)
                    Case Else
                        Throw New ArgumentException("not ASCII")
                End Select
            Next
            Return s
        End Function
    End Class
End Namespace
