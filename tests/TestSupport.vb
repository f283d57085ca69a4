<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Shared set-up: a fresh data folder per test, private handlers called as the form calls them.
Friend Module TestSupport

    Public Function NewDataFolder() As String
        ' Without this a form made on a test's thread takes it over, and the runner never resumes.
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pricebook" & Guid.NewGuid().ToString("N")) & "/"
        IO.Directory.CreateDirectory(folder)
        NetPath = folder
        FILENAME = "Stock"
        taxyear = "2026"
        CompSetup0.soundoff0 = "1"
        Return folder
    End Function

    Public Sub Run(ByVal target As Object, ByVal handler As String, Optional ByVal sender As Object = Nothing, Optional ByVal e As EventArgs = Nothing)
        Dim method As Reflection.MethodInfo = target.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public)
        method.Invoke(target, New Object() {If(sender, target), If(e, EventArgs.Empty)})
    End Sub

    ' Writes parts numbered 1, 2, ... to Stock.Pbf and loads them as the part list does.
    Public Sub WriteStock(ByVal ParamArray partnums() As String)
        partarayENDI = partnums.Length
        temparayENDI = partnums.Length
        ReDim part0(partarayENDI)
        ReDim parttemp0(partarayENDI)
        For n As Integer = 1 To partnums.Length
            clearpart(partrec0)
            partrec0.recordNum0 = n.ToString
            partrec0.partnum0 = partnums(n - 1)
            partrec0.partname0 = "Part " & n
            partrec0.catalogNum0 = "CAT" & n
            partrec0.buy0 = "10"
            partrec0.cost0 = "10"
            partrec0.tax0 = "15"
            partrec0.TaxBeforMarkup0 = "0"
            partrec0.wholeSale0 = "13.80"
            partrec0.Bulk0 = "13.80"
            partrec0.Trade0 = "13.80"
            partrec0.Retail0 = "23"
            partrec0.Stock0 = "5"
            partrec0.categoryNum0 = "101"
            partrec0.SuppAct0 = "1"
            saveone("Stock.Pbf", 0, n, 1, 416)
            part0(n) = partrec0
            parttemp0(n) = partrec0
        Next
    End Sub

    ' A control and every control inside it.
    Public Function AllControls(ByVal root As Control) As List(Of Control)
        Dim boxes As New List(Of Control) From {root}
        Dim n As Integer = 0
        Do While n < boxes.Count
            boxes.AddRange(boxes(n).Controls.Cast(Of Control))
            n += 1
        Loop
        Return boxes
    End Function

    ' Answers each dialog as it opens, from a timer that ticks in the dialog's own modal loop: a
    ' message box with its Yes or OK button, a file dialog by typing fileName and pressing Open.
    ' Dispose the timer to stop.
    Public Function AnswerDialogs(Optional ByVal fileName As String = Nothing) As Timer
        Dim answer As New Timer With {.Interval = 50}
        AddHandler answer.Tick, Sub()
                                    For Each dialog As Form In Application.OpenForms
                                        Dim boxes As List(Of Control) = AllControls(dialog)
                                        Dim press As String() = {"Yes", "OK"}
                                        If dialog.GetType().Name = "DialogForm" And fileName IsNot Nothing Then
                                            boxes.Find(Function(box) TypeOf box Is ComboBox AndAlso CType(box, ComboBox).DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                            press = {"Open"}
                                        ElseIf dialog.GetType().Name <> "MessageBoxForm" Then
                                            Continue For
                                        End If
                                        CType(boxes.Find(Function(box) TypeOf box Is Button AndAlso press.Contains(box.Text)), Button).PerformClick()
                                        Exit Sub
                                    Next
                                End Sub
        answer.Start()
        Return answer
    End Function

    Public Function ReadPart(ByVal recnum As Integer) As partrec
        loadone("Stock.Pbf", 0, recnum, 1, 416)
        Return partrec0
    End Function

End Module
