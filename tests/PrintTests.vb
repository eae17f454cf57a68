Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' The label printer stand-in (stubs/label-printer) as the tests read it: the default printer
''' must be its CUPS queue Zebra, and every job lands in its output file.
''' </summary>
Public Module LabelPrinter

    Public ReadOnly Property OutFile As String
        Get
            Dim configured As String = Environment.GetEnvironmentVariable("LABEL_PRINTER_OUT")
            If String.IsNullOrEmpty(configured) Then Return "/tmp/label-printer.out"
            Return configured
        End Get
    End Property

    ''' <summary>
    ''' Checks the stand-in is the default printer (else the program would show a MsgBox and the
    ''' test would hang), waits for earlier jobs, and returns where this test's output starts.
    ''' </summary>
    Public Function Mark() As Long
        Assert.True(PrintModule.DefaultPrinterName() = "Zebra", "the default printer is not Zebra: run stubs/label-printer first")
        Assert.True(File.Exists(OutFile), "no label printer output file " & OutFile)
        WaitForQueue()
        Return New FileInfo(OutFile).Length
    End Function

    ''' <summary>
    ''' The labels (^XA ... ^XZ) holding tag that reached the printer since the mark. The tag
    ''' keeps out what other runs sharing the stand-in print meanwhile.
    ''' </summary>
    Public Function LabelsSince(start As Long, expected As Integer, tag As String) As List(Of String)
        Dim labels As List(Of String) = Nothing
        For i As Integer = 1 To 100
            WaitForQueue()
            labels = Regex.Matches(TextSince(start), "\^XA.*?\^XZ", RegexOptions.Singleline).Cast(Of Match)().Select(Function(m) m.Value).Where(Function(l) l.Contains(tag)).ToList()
            If labels.Count >= expected Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return labels
    End Function

    Public Function TextSince(start As Long) As String
        Using stream As New FileStream(OutFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            stream.Seek(start, SeekOrigin.Begin)
            Using reader As New StreamReader(stream)
                Return reader.ReadToEnd()
            End Using
        End Using
    End Function

    ' Waits until CUPS has no job left for Zebra.
    Private Sub WaitForQueue()
        For i As Integer = 1 To 200
            Dim lpstat As New Process()
            lpstat.StartInfo.FileName = "lpstat"
            lpstat.StartInfo.Arguments = "-o Zebra"
            lpstat.StartInfo.UseShellExecute = False
            lpstat.StartInfo.RedirectStandardOutput = True
            lpstat.Start()
            Dim pending As String = lpstat.StandardOutput.ReadToEnd()
            lpstat.WaitForExit()
            If pending.Trim() = "" Then Exit Sub
            Threading.Thread.Sleep(100)
        Next
        Throw New TimeoutException("jobs still queued on Zebra")
    End Sub

End Module

''' <summary>
''' The label jobs through PrintModule, as View Stock Records (Form2) and Print All Labels (Form1)
''' call it, read back from what reached the label printer stand-in. Each test's bins and
''' materials end in a tag of its own, so only its labels are read.
''' </summary>
Public Class PrintTests

    Private ReadOnly T As String = "." & Guid.NewGuid().ToString("N").Substring(0, 6).ToUpper()

    Private Sub Stock(recordid As Integer, bin As String, material As String)
        TestDb.Exec("INSERT INTO LX02 (RecordID, [Storage Bin], Whse, SType, SSection, Plant, Material, Batch, [Storage Unit], " &
                    "[Special Stock], [Special Stock Number], [Storage Location], [Material Description], [Base Unit of Measure]) " &
                    "VALUES (?, ?, 'W01', 'ST1', 'S1', 'P100', ?, 'B7', 'SU9', 'Q', 'WBS-1', 'SL01', 'Widget', 'EA')",
                    recordid, bin & T, material & T)
    End Sub

    Private Sub LabelSetup(labelsize As String, xoff As Integer, yoff As Integer)
        TestDb.Exec("UPDATE Globals SET Labelsize = ?, XOffset = ?, YOffset = ?", labelsize, xoff, yoff)
    End Sub

    ' The ^FT and ^FO positions of a label, in order.
    Private Function Positions(label As String) As List(Of Drawing.Point)
        Return Regex.Matches(label, "\^F[TO](-?\d+), ?(-?\d+)").Cast(Of Match)().Select(Function(m) New Drawing.Point(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value))).ToList()
    End Function

    <Fact>
    Public Sub RefreshPrinter_ShowsTheDefaultPrinter()
        Using frm As New Form1()
            TestDb.Run(frm, "Button8_Click", frm, EventArgs.Empty)
            Assert.Equal("Zebra", frm.Label6.Text)
        End Using
    End Sub

    ' Form2 (View Stock Records) over the test's stock, with the rows of ids selected.
    Private Function StockView(ParamArray ids() As Integer) As Form2
        Dim frm As New Form2(New Form1())
        frm.Show()
        SelectRows(frm.DataGridView1, ids)
        Return frm
    End Function

    <Fact>
    Public Sub BinLabel_ForOneRecord_CarriesItsBinInTextAndBarCode()
        TestDb.Fresh()
        LabelSetup("1", 0, 0)
        Stock(1, "A-01-02", "MAT-1")
        Stock(2, "B-07-01", "MAT-2")
        Dim start As Long = LabelPrinter.Mark()

        Using frm As Form2 = StockView(1)
            TestDb.Run(frm, "Print_bin_label_button_click", frm, EventArgs.Empty)
        End Using

        Dim labels As List(Of String) = LabelPrinter.LabelsSince(start, 1, T)
        Assert.Equal(1, labels.Count)
        Assert.Equal("^XA^MMT^PW609^LL0203" &
                     "^LH0,0^FO150,100^A0N,70,70^FDA-01-02" & T & "^FS" &
                     "^FO170,20^BY3,,3^B7N,7,,n^FDA-01-02" & T & "^FS" &
                     "^XZ", labels(0))
    End Sub

    <Theory>
    <InlineData("1")>
    <InlineData("2")>
    <InlineData("3")>
    Public Sub MaterialLabels_CarryTheFixedWidthBarCodeField_AndApplyTheOffsets(labelsize As String)
        TestDb.Fresh()
        Stock(1, "A-01-02", "MAT-1")
        ' The bar-code field: plant 4, material 18, batch 28, storage unit 20, special stock 1,
        ' special stock number 25, storage location 4.
        Dim code As String = "P100" & ("MAT-1" & T).PadRight(18) & "B7".PadRight(28) & "SU9".PadRight(20) & "Q" & "WBS-1".PadRight(25) & "SL01"
        Assert.Equal(100, code.Length)

        LabelSetup(labelsize, 0, 0)
        Dim start As Long = LabelPrinter.Mark()
        PrintModule.PrintMatl("WHERE RecordID=1")
        Dim plain As String = LabelPrinter.LabelsSince(start, 1, T).Single()

        LabelSetup(labelsize, 10, -5)
        start = LabelPrinter.Mark()
        ' Form2 with one row selected and a copy count of 3.
        Using frm As Form2 = StockView(1)
            frm.TextBox4.Text = "3"
            TestDb.Run(frm, "Print_matl_label_button_click", frm, EventArgs.Empty)
        End Using
        Dim labels As List(Of String) = LabelPrinter.LabelsSince(start, 3, T)

        Assert.Equal(3, labels.Count)
        Assert.Contains("^FH\^FD" & code & "^FS", plain)
        Assert.Contains("^FDMAT-1" & T, plain)
        Dim plainAt As List(Of Drawing.Point) = Positions(plain)
        Assert.NotEmpty(plainAt)
        ' Every field lies within the label's print width (^PW) and length (^LL).
        Dim width As Integer = CInt(Regex.Match(plain, "\^PW(\d+)").Groups(1).Value)
        Dim length As Integer = CInt(Regex.Match(plain, "\^LL(\d+)").Groups(1).Value)
        Assert.All(plainAt, Sub(p) Assert.True(p.X < width AndAlso p.Y < length, p.ToString() & " is off the label"))
        For Each label As String In labels
            Assert.Contains("^FH\^FD" & code & "^FS", label)
            Assert.Equal(plainAt.Select(Function(p) New Drawing.Point(p.X + 10, p.Y - 5)).ToList(), Positions(label))
        Next
    End Sub

    <Fact>
    Public Sub MaterialLabels_ForSeveralSelectedRows_GiveOneLabelEach()
        TestDb.Fresh()
        LabelSetup("2", 0, 0)
        Stock(1, "A-01-02", "MAT-1")
        Stock(2, "A-01-02", "MAT-2")
        Stock(3, "B-07-01", "MAT-3")
        Dim start As Long = LabelPrinter.Mark()

        ' With several rows selected the copy count is ignored.
        Using frm As Form2 = StockView(3, 1)
            frm.TextBox4.Text = "3"
            TestDb.Run(frm, "Print_matl_label_button_click", frm, EventArgs.Empty)
        End Using

        Dim labels As List(Of String) = LabelPrinter.LabelsSince(start, 2, T)
        Assert.Equal(2, labels.Count)
        Assert.Single(labels, Function(l) l.Contains("^FDMAT-3" & T & " ^FS"))
        Assert.Single(labels, Function(l) l.Contains("^FDMAT-1" & T & " ^FS"))
    End Sub

    ' Form1's Print All Labels beneath its Yes/No prompt.
    Private Sub PrintAllWithBinLabels()
        Dim lastbin As String = ""
        For Each record As DataRow In TestDb.Query("SELECT RecordID, [Storage Bin] FROM LX02 ORDER BY [Storage Bin], Material").Rows
            If lastbin <> record("Storage Bin") Then
                PrintModule.PrintBins("WHERE recordid=" & record("RecordID"))
                lastbin = record("Storage Bin")
            End If
            PrintModule.PrintMatl("WHERE recordid=" & record("RecordID"))
        Next
    End Sub

    <Fact>
    Public Sub PrintAll_WithBinLabels_GivesOneBinLabelBeforeTheFirstMaterialOfEachBin()
        TestDb.Fresh()
        LabelSetup("1", 0, 0)
        Stock(1, "B-07-01", "MAT-4")
        Stock(2, "A-01-02", "MAT-2")
        Stock(3, "C-02-02", "MAT-5")
        Stock(4, "A-01-02", "MAT-1")
        Stock(5, "B-07-01", "MAT-3")
        Dim start As Long = LabelPrinter.Mark()

        PrintAllWithBinLabels()

        Dim labels As List(Of String) = LabelPrinter.LabelsSince(start, 8, T)
        ' A bin label has the bin's big text; a material label the material at 199,35.
        Dim read As List(Of String) = labels.Select(Function(l) If(l.Contains("^B7N,7,,n"), "bin " & Regex.Match(l, "\^FD([^^]*)\^FS").Groups(1).Value, "matl " & Regex.Match(l, "\^FT199,35\^A0N,28,28\^FH\\\^FD([^^]*) \^FS").Groups(1).Value)).ToList()
        Assert.Equal({"bin A-01-02", "matl MAT-1", "matl MAT-2",
                      "bin B-07-01", "matl MAT-3", "matl MAT-4",
                      "bin C-02-02", "matl MAT-5"}.Select(Function(x) x & T).ToArray(), read.ToArray())
    End Sub


    <Fact>
    Public Sub UnknownPrinter_Throws_ForTheCallersMessage_AndPrintsNothing()
        ' SendLabelStringtoPrinter catches this exception and shows it in a MsgBox, so the helper
        ' beneath it is driven here.
        Dim start As Long = LabelPrinter.Mark()

        Dim failure As Exception = Assert.ThrowsAny(Of Exception)(Sub() RawPrinterHelper.SendStringToPrinter("NoSuchPrinter", "^XA^FDNOLABEL" & T & "^FS^XZ"))
        Assert.Contains("NoSuchPrinter", failure.Message)

        Threading.Thread.Sleep(500)
        Assert.Empty(LabelPrinter.LabelsSince(start, 0, T))
    End Sub

End Class
