Imports MLT2_VB

''' <summary>
''' The two count-entry windows, Scan_form (Button14) and CountSheetForm (Button15), each through
''' its own save path below the message boxes, reading the Scanned rows back.
''' </summary>
Public Class CountFormsTests

    ' the material label's bar code as PrintModule.PrintMatl builds it
    Private Shared Function LabelCode(plant As String, material As String, batch As String, su As String,
                                      ss As String, wbs As String, sloc As String) As String
        ' The seven widths 4 + 18 + 28 + 20 + 1 + 25 + 4 add up to 100, the exact length Scan_form
        ' demands. PadRight only adds spaces and never cuts, so a value longer than its width
        ' would shift every later field.
        Return plant.PadRight(4) & material.PadRight(18) & batch.PadRight(28) & su.PadRight(20) &
               ss.PadRight(1) & wbs.PadRight(25) & sloc.PadRight(4)
    End Function

    ''' <summary>
    ''' Ordered by RecordID so the tests can check saved records by position, with Rows(0) the
    ''' earlier save.
    ''' </summary>
    Private Shared Function Scanned() As DataTable
        Return TestDb.Query("SELECT * FROM Scanned ORDER BY RecordID")
    End Function

    ''' <summary>
    ''' SaveScan is called directly. It returns the refusal text, or an empty string when the record
    ''' is stored, so no message box has to be answered. The two saves share one bin to show that
    ''' the bin carries over.
    ''' </summary>
    <Fact>
    Public Sub ScanFormStoresEachLabelWithTheBin()
        TestDb.Fresh()
        Dim main As New Form1()
        Dim frm As New Scan_form(main)

        frm.TextBox_Bin.Text = "01-02-03"
        ' Each padded field comes back trimmed: BATCH01 is stored without the 21 spaces that fill
        ' its 28-character slot, and the remarks lose their outer spaces.
        frm.TextBox_Label.Text = LabelCode("1000", "000000000012345678", "BATCH01", "SU0001", "Q", "P-1234.56", "0001")
        frm.TextBox_Count.Text = "5"
        frm.TextBox_Rmks.Text = " damaged box "
        Assert.Equal("", frm.SaveScan())

        ' the bin stays for the next item; the label, quantity and remarks clear
        Assert.Equal("01-02-03", frm.TextBox_Bin.Text)
        Assert.Equal("", frm.TextBox_Label.Text)
        Assert.Equal("", frm.TextBox_Count.Text)
        Assert.Equal("", frm.TextBox_Rmks.Text)

        ' A nine-character material sits in the 18-character slot with nine spaces after it. The
        ' storage unit, special stock and special stock number slots are all spaces, and this
        ' second record shows that such blanks are stored as Null, not as empty text.
        frm.TextBox_Label.Text = LabelCode("1000", "123456789", "BATCH02", "", "", "", "0002")
        frm.TextBox_Count.Text = "12"
        Assert.Equal("", frm.SaveScan())

        Dim rows As DataTable = Scanned()
        Assert.Equal(2, rows.Rows.Count)
        Dim r As DataRow = rows.Rows(0)
        Assert.Equal("000000000012345678", r("Material").ToString)
        Assert.Equal("1000", r("Plant").ToString)
        Assert.Equal("BATCH01", r("Batch").ToString)
        Assert.Equal("01-02-03", r("Storage Bin").ToString)
        Assert.Equal(5, CInt(r("quantity")))
        Assert.Equal("damaged box", r("Remarks").ToString)
        Assert.Equal("0001", r("Storage Location").ToString)
        Assert.Equal("SU0001", r("Storage Unit").ToString)
        Assert.Equal("Q", r("Special Stock").ToString)
        Assert.Equal("P-1234.56", r("Special Stock Number").ToString)
        ' The user is not typed in; it is the signed-in user name. The timestamp depends on the
        ' clock, so only its presence is checked.
        Assert.Equal(Environment.UserName, r("CurrentUser").ToString)
        Assert.NotEqual("", r("scan_timestamp").ToString)

        r = rows.Rows(1)
        Assert.Equal("123456789", r("Material").ToString)
        Assert.Equal("BATCH02", r("Batch").ToString)
        Assert.Equal("01-02-03", r("Storage Bin").ToString)
        Assert.Equal(12, CInt(r("quantity")))
        Assert.Equal("0002", r("Storage Location").ToString)
        Assert.True(IsDBNull(r("Storage Unit")))
        Assert.True(IsDBNull(r("Special Stock")))
        Assert.True(IsDBNull(r("Special Stock Number")))
        ' Each save gets its own RecordID.
        Assert.NotEqual(r("RecordID").ToString, rows.Rows(0)("RecordID").ToString)

        ' the main window's Scanned counter was refreshed
        Assert.Equal("2", main.TextBox3.Text)
    End Sub

    ''' <summary>
    ''' Each refusal is provoked with the other two inputs valid, so the message shows which single
    ''' check failed: first a 60-character label, then a count of 2.5, then an empty bin.
    ''' </summary>
    <Fact>
    Public Sub ScanFormRefusesAShortLabelABlankBinAndAFractionalCount()
        TestDb.Fresh()
        Dim frm As New Scan_form(New Form1())
        Dim code As String = LabelCode("1000", "123456789", "BATCH01", "", "", "", "0001")

        frm.TextBox_Bin.Text = "01-02-03"
        frm.TextBox_Label.Text = code.Substring(0, 60)
        frm.TextBox_Count.Text = "5"
        Assert.Equal("Invalid entry. Material label must be 100 characters long.", frm.SaveScan())

        frm.TextBox_Label.Text = code
        frm.TextBox_Count.Text = "2.5"
        Assert.Equal("Invalid entry. Must be an integer.", frm.SaveScan())

        frm.TextBox_Bin.Text = ""
        frm.TextBox_Count.Text = "2"
        Assert.Equal("Invalid entry. Bin must not be blank and must be 10 or less characters long.", frm.SaveScan())

        ' nothing stored and nothing cleared
        Assert.Equal(0, Scanned().Rows.Count)
        ' A refused save leaves the entries in place for correcting, unlike a stored one, which
        ' clears the label, count and remarks.
        Assert.Equal(code, frm.TextBox_Label.Text)
        Assert.Equal("2", frm.TextBox_Count.Text)
    End Sub

    ''' <summary>
    ''' CountSheetForm takes the fields typed one by one instead of from a label. After a stored
    ''' count every box clears, the bin included, whereas Scan_form keeps the bin.
    ''' </summary>
    <Fact>
    Public Sub CountSheetFormStoresATypedCount()
        TestDb.Fresh()
        Dim main As New Form1()
        Dim frm As New CountSheetForm(main)

        frm.TextBox_Count.Text = "7"
        frm.TextBox_Material.Text = "123456789"
        frm.TextBox_Bin.Text = "A-01"
        frm.TextBox_Plant.Text = "1000"
        frm.TextBox_SLOC.Text = "0001"
        frm.TextBox_Batch.Text = "B1"
        ' The trailing space on the WBS box is trimmed to P-1234, and the empty storage unit box
        ' is stored as Null.
        frm.TextBox_WBS.Text = "P-1234 "
        frm.TextBox_SU.Text = ""
        frm.TextBox_Rmks.Text = "from sheet 3"
        Assert.Equal("", frm.SaveCount())

        Dim rows As DataTable = Scanned()
        Assert.Equal(1, rows.Rows.Count)
        Dim r As DataRow = rows.Rows(0)
        Assert.Equal("123456789", r("Material").ToString)
        Assert.Equal("1000", r("Plant").ToString)
        Assert.Equal("B1", r("Batch").ToString)
        Assert.Equal("A-01", r("Storage Bin").ToString)
        Assert.Equal(7, CInt(r("quantity")))
        Assert.Equal("from sheet 3", r("Remarks").ToString)
        Assert.Equal("0001", r("Storage Location").ToString)
        Assert.True(IsDBNull(r("Storage Unit")))
        Assert.Equal("P-1234", r("Special Stock Number").ToString)
        Assert.Equal(Environment.UserName, r("CurrentUser").ToString)
        Assert.NotEqual("", r("scan_timestamp").ToString)

        For Each box As TextBox In {frm.TextBox_Count, frm.TextBox_Material, frm.TextBox_Bin, frm.TextBox_Plant, frm.TextBox_SLOC,
                                    frm.TextBox_Batch, frm.TextBox_WBS, frm.TextBox_SU, frm.TextBox_Rmks}
            Assert.Equal("", box.Text)
        Next
        ' The Form1 handed to the constructor has its Scanned counter refreshed to the one stored
        ' row.
        Assert.Equal("1", main.TextBox3.Text)
    End Sub

    ''' <summary>
    ''' Three refusals are checked: a non-numeric count, a five-character material where 9 or 18
    ''' characters are accepted, and a batch starting with a digit. B1 passes because it starts with
    ''' a letter.
    ''' </summary>
    <Fact>
    Public Sub CountSheetFormRefusesWhatForm6Refuses()
        TestDb.Fresh()
        Dim frm As New CountSheetForm(New Form1())

        frm.TextBox_Count.Text = "seven"
        frm.TextBox_Material.Text = "123456789"
        frm.TextBox_Bin.Text = "A-01"
        frm.TextBox_Plant.Text = "1000"
        frm.TextBox_SLOC.Text = "0001"
        frm.TextBox_Batch.Text = "B1"
        Assert.Equal("Invalid entry. Must be an integer.", frm.SaveCount())

        frm.TextBox_Count.Text = "7"
        frm.TextBox_Material.Text = "12345"
        Assert.Equal("Invalid entry. Material number must be 9 or 18 characters long.", frm.SaveCount())

        frm.TextBox_Material.Text = "123456789"
        frm.TextBox_Batch.Text = "1B"
        Assert.Equal("Invalid entry. Batch must not be blank and first character must be alpha.", frm.SaveCount())

        ' No refused save stores a row, and the count box keeps the 7 typed before the later
        ' checks failed.
        Assert.Equal(0, Scanned().Rows.Count)
        Assert.Equal("7", frm.TextBox_Count.Text)
    End Sub

    ''' <summary>
    ''' frm5open and frm6open are Shared fields of Form1. They are set to True here so that False
    ''' afterwards can only come from the closing window.
    ''' </summary>
    <Fact>
    Public Sub ClosingEitherWindowClearsItsFlag()
        TestDb.Fresh()
        Dim main As New Form1()

        Form1.frm5open = True
        Dim scan As New Scan_form(main)
        scan.Show()
        scan.Close()
        Assert.False(Form1.frm5open)

        Form1.frm6open = True
        Dim sheet As New CountSheetForm(main)
        sheet.Show()
        sheet.Close()
        Assert.False(Form1.frm6open)
    End Sub

End Class
