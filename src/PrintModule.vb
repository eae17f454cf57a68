Imports MLT2_VB.LX02MatlDataset
Imports MLT2_VB.PICKITEMDataset
Imports MLT2_VB.LABELSDataset
Imports System.Data.OleDb
Imports System.IO
Imports MLT2_VB.MATERIALHISTORYDataset
Imports system.reflection
Imports System.ComponentModel

Module PrintModule


    ''' <summary>
    ''' Prints one bin label for each distinct storage bin that matches printbincriteria. The
    ''' Globals settings are read first, then the bins. printbincriteria is placed verbatim between
    ''' "FROM LX02" and "GROUP BY", so it must be empty or a complete clause such as a WHERE clause
    ''' with its keyword. Each label is sent as soon as it is built, so labels sent before a later
    ''' failure stay printed.
    ''' </summary>
    Public Sub PrintBins(ByVal printbincriteria As String)
        'setup connection to access db
        Dim MLT2_beConnection As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            Dim labelstring As String
            Dim currentbin As String
            ' The offsets are held as strings here. In an expression such as (150 + xoff), Visual
            ' Basic converts the string to a number and adds, so an XOffset of 10 gives "160". A
            ' stored offset that is not numeric throws during that conversion and ends in the
            ' Catch.
            Dim xoff As String
            Dim yoff As String
            Dim labelsize As String

            ' One command object, bound to this connection, serves both queries; only its
            ' CommandText changes between them.
            Dim MLT2_beCommand1 As OleDbCommand = MLT2_beConnection.CreateCommand()


            MLT2_beCommand1.CommandText = "Select * FROM Globals;"
            MLT2_beConnection.Open()
            Dim reader1 As OleDbDataReader = MLT2_beCommand1.ExecuteReader()
            ' Only the first row of Globals is read, and its XOffset, YOffset and Labelsize apply
            ' to every label in the run. If Globals has no rows, Read returns False, the field
            ' access that follows throws, and the Catch reports an error before any label is sent.
            reader1.Read()
            xoff = reader1("XOffset")
            yoff = reader1("YOffset")
            ' Labelsize is compared as text below, so only the exact strings "1", "2" and "3"
            ' choose a layout.
            labelsize = reader1("Labelsize").ToString()
            ' The first reader must be closed before the same connection can run the bin query,
            ' because an OleDb connection allows only one open data reader at a time.
            reader1.Close()

            currentbin = ""

            ' Grouping by bin, warehouse, storage type and section yields one row per distinct
            ' combination. A bin that occurs in two sections therefore comes back twice. ORDER BY
            ' puts those rows next to each other, which the currentbin check in the loop relies
            ' on.
            MLT2_beCommand1.CommandText = "SELECT LX02.[Storage Bin], LX02.Whse, LX02.SType, LX02.SSection " + _
           "FROM LX02 " + printbincriteria + " " + _
           "GROUP BY LX02.[Storage Bin], LX02.Whse, LX02.SType, LX02.SSection " + _
           "ORDER BY LX02.[Storage Bin]"

            reader1 = MLT2_beCommand1.ExecuteReader()

            'loop through records in material query for selected storage location and make labels
            While (reader1.Read())
                ' Skips a row whose bin equals the bin printed last. For example, rows A1/section
                ' 1, A1/section 2 and B4 produce labels for A1 and B4 only. Only the previous bin
                ' is remembered, so this dedupe works only because the query sorts by bin.
                If currentbin <> reader1("storage bin") Then

                    ' Each branch builds one complete format from ^XA to ^XZ. ^PW and ^LL set the
                    ' print width and label length, ^FO places a field at x,y shifted by the
                    ' Globals offsets, ^A0 picks the font (N upright, R rotated), ^FD...^FS
                    ' carries the data, and ^B7 draws a barcode.
                    If labelsize = "1" Then

                        '2X3 labels printing
                        'start with label format
                        labelstring = "^XA^MMT^PW609^LL0203"

                        'next print WH/SL

                        'large text
                        labelstring += "^LH0,0^FO" + (150 + xoff).ToString + "," + (100 + yoff).ToString + "^A0N,70,70"
                        ' The bin is written twice in every layout, once as large text and once as
                        ' barcode data, from the same column. The scanned value and the printed
                        ' text therefore always match.
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'barcode
                        labelstring += "^FO" + (170 + xoff).ToString + "," + (20 + yoff).ToString + "^BY3,,3^B7N,7,,n"
                        ' With xoff 0 and yoff 0 the barcode starts at 170,20, above the large
                        ' text at 150,100. Both positions move together when the Globals offsets
                        ' change.
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'end label format, print one copy
                        labelstring += "^XZ"

                    ElseIf labelsize = "2" Then
                        '4x'8's printing
                        'start with label format
                        labelstring = "^XA^MMT^PW812^LL0406"

                        'next print WH/SL

                        'large text
                        labelstring += "^LH0,0^FO" + (30 + xoff).ToString + "," + (170 + yoff).ToString + "^A0N,150,150"
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'barcode
                        labelstring += "^FO" + (270 + xoff).ToString + "," + (65 + yoff).ToString + "^BY3,,3^B7N,7,,n"
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'end label format, print one copy
                        labelstring += "^XZ"
                    ElseIf labelsize = "3" Then
                        '3x4's in portrait mode
                        'start with label format
                        labelstring = "^XA^MMT^PW609^LL01015"
                        'next print WH/SL

                        'large text
                        labelstring += "^LH0,0^FO" + (145 + xoff).ToString + "," + (150 + yoff).ToString + "^A0R,120,120"
                        ' Layout 3 fills a tall label twice. The upper part holds rotated text and
                        ' a rotated barcode. Below a rule at y 812 plus yoff comes an upright copy
                        ' that uses the same font sizes and barcode settings as layout 1.
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'barcode
                        labelstring += "^FO" + (375 + xoff).ToString + "," + (320 + yoff).ToString + "^BY3,,3^B7R,10,,n"
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'horiz line
                        labelstring += "^FO" + (0 + xoff).ToString + "," + (812 + yoff).ToString + "^GB609,0,05^FS"

                        'large text
                        labelstring += "^LH0,0^FO" + (150 + xoff).ToString + "," + (835 + yoff).ToString + "^A0N,70,70"
                        ' The lower copy reuses layout 1's x positions, 150 for the text and 170
                        ' for the barcode, and moves the y values down (100 becomes 835, 20
                        ' becomes 910) so it sits below the rule.
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'barcode
                        labelstring += "^FO" + (170 + xoff).ToString + "," + (910 + yoff).ToString + "^BY3,,3^B7N,7,,n"
                        labelstring &= "^FD" & reader1("storage bin") & "^FS"

                        'end label format, print one copy
                        labelstring += "^XZ"
                    Else

                        ' The size check runs inside the loop, so with no matching bins no message
                        ' appears at all. With an invalid size this branch is reached on the first
                        ' row, so nothing has been printed yet.
                        MsgBox("Label size selection not valid")
                        Exit Sub

                    End If


                    ' Each label is sent as its own job to the printer that is the system default
                    ' at that moment. SendLabelStringtoPrinter catches its own errors, so a failed
                    ' send shows a message and the loop goes on to the next bin.
                    SendLabelStringtoPrinter(DefaultPrinterName(), labelstring)

                    ' The bin is recorded after the send, so later rows with the same bin are
                    ' skipped even if the send failed.
                    currentbin = reader1("storage bin")
                End If
            End While

            reader1.Close()
            ' The Finally block closes the connection again, which does nothing on a connection
            ' that is already closed.
            MLT2_beConnection.Close()

        Catch

            ' The bare Catch takes every exception from the queries, the field reads and the
            ' string building, and shows one fixed message without the exception text.
            MsgBox("There was an error printing the labels")
        Finally
            ' Also reached by Exit Sub on an unknown label size.
            MLT2_beConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Prints one material label for each LX02 row matching printmatlcriteria, sorted by bin and
    ''' then material. Unlike PrintBins there is no duplicate check, so every row prints.
    ''' printmatlcriteria is placed verbatim before ORDER BY, so it must be empty or a complete
    ''' clause such as a WHERE clause with its keyword.
    ''' </summary>
    Public Sub PrintMatl(ByVal printmatlcriteria As String)
        'sub to print material labels for a specific storage location
        'setup connection to access db
        Dim MLT2_beConnection As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            Dim labelstring As String
            Dim mylabelcode As String
            ' The settings are declared as Integer here, so the Globals values are converted on
            ' assignment rather than in each coordinate expression.
            Dim xoff As Integer
            Dim yoff As Integer
            Dim labelsize As Integer

            Dim MLT2_beCommand1 As OleDbCommand = MLT2_beConnection.CreateCommand()


            MLT2_beCommand1.CommandText = "Select * FROM Globals;"
            MLT2_beConnection.Open()
            Dim reader1 As OleDbDataReader = MLT2_beCommand1.ExecuteReader()
            reader1.Read()
            xoff = reader1("XOffset")
            yoff = reader1("YOffset")
            ' The text from ToString is converted to Integer on assignment, so "2" becomes 2. Text
            ' that is not a whole number throws, and the Catch reports a problem before any label
            ' is built.
            labelsize = reader1("Labelsize").ToString()
            reader1.Close()

            ' SELECT * is used because the layouts read many LX02 columns by name. Every column
            ' named below must exist, or the first row's read throws and the Catch ends the run.
            MLT2_beCommand1.CommandText = "SELECT * FROM LX02 " + printmatlcriteria + " " + _
            "ORDER By [Storage Bin],Material"

            reader1 = MLT2_beCommand1.ExecuteReader()

            'loop through records in LX02 query for selected storage location and make labels
            While (reader1.Read())

                ' mylabelcode joins seven columns with widths 4, 18, 28, 20, 1, 25 and 4 (100 in
                ' total), in the order Plant, Material, Batch, Storage Unit, Special Stock,
                ' Special Stock Number, Storage Location. Every layout's barcode encodes this
                ' string rather than the bin, so changing an order or width changes the barcode
                ' content.
                mylabelcode = PadRight(reader1("Plant"), 4, " ") + PadRight(reader1("Material"), 18, " ") + PadRight(reader1("Batch"), 28, " ") + PadRight(reader1("Storage Unit"), 20, " ") + _
                PadRight(reader1("Special Stock"), 1, " ") + PadRight(reader1("Special Stock Number"), 25, " ") + PadRight(reader1("Storage Location"), 4, " ")

                ' The same three sizes as PrintBins, compared as numbers here. These layouts
                ' position fields with ^FT, which places a field by its text baseline instead of
                ' the ^FO top-left corner used in PrintBins. With xoff 10 and yoff 5, the Plant
                ' text lands at 23,40.
                If labelsize = 1 Then

                    '2X3 material printing
                    'start with label format
                    labelstring = "^XA"
                    labelstring += "^MMT"
                    labelstring += "^PW609"
                    labelstring += "^LL0203"
                    labelstring += "^LS0"

                    'Print Warehouse, Stor Loc and Part Number
                    labelstring += "^FT" + (13 + xoff).ToString + ", " + (165 + yoff).ToString + "^A0N,25,24^FH\^FDWBS:  ^FS"
                    labelstring += "^FT" + (13 + xoff).ToString + "," + (61 + yoff).ToString + "^A0N,25,24^FH\^FDBatch^FS"

                    ' ^FH\ makes a backslash in the field data start a hex escape, so a backslash
                    ' inside a database value is not printed as written.
                    labelstring &= "^FT" + (13 + xoff).ToString + "," + (35 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Plant") & "^FS"
                    labelstring &= "^FT" + (199 + xoff).ToString + "," + (35 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Material") & " ^FS"
                    labelstring &= "^FT" + (91 + xoff).ToString + ", " + (62 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Batch") & "^FS"

                    ' Each fixed caption, such as "WBS:" above, is a separate field, with its
                    ' value placed further right on the same y, here x 67 against the caption's
                    ' 13.
                    labelstring &= "^FT" + (67 + xoff).ToString + "," + (165 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Special Stock Number") & " ^FS"
                    labelstring &= "^FT" + (101 + xoff).ToString + ", " + (34 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Storage Location") & "^FS"

                    labelstring += "^FT" + (173 + xoff).ToString + "," + (137 + yoff).ToString + "^A0N,25,24^FH\^FDSLAC:^FS"
                    labelstring += "^FT" + (12 + xoff).ToString + "," + (137 + yoff).ToString + "^A0N,25,24^FH\^FDSLED:^FS"

                    labelstring &= "^FT" + (232 + xoff).ToString + "," + (137 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("SLAC") & " ^FS"
                    labelstring += "^FT" + (242 + xoff).ToString + ", " + (114 + yoff).ToString + " ^A0N,25,24^FH\^FDSC:  ^FS"

                    labelstring &= "^FT" + (70 + xoff).ToString + "," + (137 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("SLED/BBD") & "^FS"
                    labelstring &= "^FT" + (278 + xoff).ToString + "," + (113 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Special Stock") & " ^FS"

                    labelstring += "^FT" + (13 + xoff).ToString + ", " + (113 + yoff).ToString + "^A0N,25,24^FH\^FDMatl Doc: ^FS"
                    labelstring += "^FT" + (13 + xoff).ToString + "," + (88 + yoff).ToString + "^A0N,25,24^FH\^FDSU ^FS"

                    labelstring &= "^FT" + (107 + xoff).ToString + "," + (113 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Material Doc") & "^FS"
                    labelstring &= "^FT" + (50 + xoff).ToString + "," + (88 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Storage Unit") & " ^FS"

                    labelstring += "^FT" + (501 + xoff).ToString + ", " + (191 + yoff).ToString + "^A0N,25,24^FH\^FDCIIC:   ^FS"
                    labelstring &= "^FT" + (558 + xoff).ToString + "," + (191 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("CIIC") & "^FS"

                    labelstring += "^FT" + (13 + xoff).ToString + "," + (191 + yoff).ToString + "^A0N,25,24^FH\^FDNomen: ^FS"
                    labelstring &= "^FT" + (93 + xoff).ToString + "," + (191 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Material Description") & " ^FS"

                    ' The unit of measure sits at the right end of the top line (x 530), on the
                    ' same y 35 as Plant, Storage Location and Material.
                    labelstring &= "^FT" + (530 + xoff).ToString + ", " + (35 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Base Unit of Measure") & "^FS"

                    'Print Storage Bin Barcode
                    labelstring += "^BY2,4,^FT" + (334 + xoff).ToString + "," + (124 + yoff).ToString + "^B7N,4,0,,,N"
                    ' The barcode data is the 100-character composite code built above, placed
                    ' right of the text block at 334,124 plus the offsets.
                    labelstring += "^FH\^FD" + mylabelcode + "^FS"

                    'end label format, print one copy
                    labelstring += "^PQ1,0,1,Y^XZ"

                ElseIf labelsize = 2 Then

                    '4X8 material printing
                    'start with label format
                    labelstring = "^XA"
                    labelstring += "^MMT"
                    labelstring += "^PW812"
                    labelstring += "^LL0406"
                    ' Layout 2 uses the wider, longer format also used for PrintBins size 2.
                    labelstring += "^LS0"

                    'print WH / Stor Loc
                    labelstring &= "^FT" + (29 + xoff).ToString + "," + (62 + yoff).ToString + " ^A0N,39,38^FH\^FD" & reader1("Plant") & " ^FS"
                    labelstring &= "^FT" + (142 + xoff).ToString + "," + (62 + yoff).ToString + " ^A0N,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (257 + xoff).ToString + "," + (62 + yoff).ToString + " ^A0N,39,38^FH\^FD" & reader1("Material") & " ^FS"

                    'print SU
                    labelstring &= "^FT" + (697 + xoff).ToString + "," + (62 + yoff).ToString + " ^A0N,39,38^FH\^FD" & reader1("Base Unit of Measure") & "^FS"

                    ' The Plant, Storage Location, Material and unit line is emitted three times
                    ' with identical coordinates, so the copies print over one another at a single
                    ' position.
                    labelstring &= "^FT" + (29 + xoff).ToString + "," + (62 + yoff).ToString + " ^A0N,39,38^FH\^FD" & reader1("Plant") & " ^FS"
                    labelstring &= "^FT" + (142 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (257 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Material") & " ^FS"

                    'print SU
                    labelstring &= "^FT" + (697 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Base Unit of Measure") & "^FS"

                    labelstring &= "^FT" + (29 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Plant") & " ^FS"
                    labelstring &= "^FT" + (142 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (257 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Material") & " ^FS"

                    'print SU
                    labelstring &= "^FT" + (697 + xoff).ToString + "," + (62 + yoff).ToString + "^A0N, 39, 38 ^FH \^FD" & reader1("Base Unit of Measure") & "^FS"

                    ' The remaining lines run down the label at y 103, 143, 179, 218, 258, 289/322
                    ' and 357. Each caption starts near x 29 and is followed by its value further
                    ' right.
                    labelstring += "^FT" + (29 + xoff).ToString + "," + (103 + yoff).ToString + "^A0N,34,31^FH\^FDBatch:^FS"
                    labelstring &= "^FT" + (111 + xoff).ToString + "," + (103 + yoff).ToString + "^A0N,34,33^FH\^FD" & reader1("Batch") & " ^FS"

                    labelstring += "^FT" + (29 + xoff).ToString + "," + (143 + yoff).ToString + "^A0N,39,38^FH\^FDSU:  ^FS"
                    labelstring &= "^FT" + (84 + xoff).ToString + "," + (143 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Storage Unit") & "^FS"


                    labelstring += "^FT" + (29 + xoff).ToString + "," + (179 + yoff).ToString + "^A0N,31,31^FH\^FDMatl Doc: ^FS"
                    labelstring &= "^FT" + (138 + xoff).ToString + "," + (179 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("Material Doc") & " ^FS"

                    labelstring += "^FT" + (29 + xoff).ToString + "," + (218 + yoff).ToString + " ^A0N,31,31^FH\^FDSLED^FS"
                    labelstring &= "^FT" + (110 + xoff).ToString + "," + (218 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("SLED/BBD") & "^FS"

                    labelstring += "^FT" + (255 + xoff).ToString + "," + (218 + yoff).ToString + "^A0N,31,31^FH\^FDSLAC:^FS"
                    labelstring &= "^FT" + (340 + xoff).ToString + "," + (218 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("SLAC") & " ^FS"

                    labelstring += "^FT" + (400 + xoff).ToString + "," + (218 + yoff).ToString + "^A0N,31,31^FH\^FDSC:   ^FS"
                    labelstring &= "^FT" + (450 + xoff).ToString + "," + (218 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("Special Stock") & "^FS"

                    labelstring += "^FT" + (29 + xoff).ToString + "," + (258 + yoff).ToString + " ^A0N,39,38^FH\^FDWBS^FS"
                    labelstring &= "^FT" + (110 + xoff).ToString + "," + (258 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("Special Stock Number") & " ^FS"

                    labelstring += "^FT" + (637 + xoff).ToString + "," + (255 + yoff).ToString + "^A0N,39,38^FH\^FDCIIC  ^FS"
                    labelstring &= "^FT" + (708 + xoff).ToString + "," + (255 + yoff).ToString + "^A0N,39,38^FH\^FD" & reader1("CIIC") & "^FS"


                    labelstring += "^FT" + (29 + xoff).ToString + "," + (289 + yoff).ToString + "^A0N,31,31^FH\^FDNomen: ^FS"
                    ' The description gets its own line under the "Nomen:" caption (y 322 against
                    ' 289) and starts at the same x, leaving the full width for long text.
                    labelstring &= "^FT" + (29 + xoff).ToString + "," + (322 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("Material Description") & " ^FS"

                    labelstring += "^FT" + (28 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FDFSC:  ^FS"
                    labelstring &= "^FT" + (97 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("FSC") & "^FS"

                    labelstring += "^FT" + (210 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FDSMIC:^FS"
                    labelstring &= "^FT" + (290 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("SMIC") & " ^FS"

                    labelstring += "^FT" + (373 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FDSMCC:   ^FS"
                    labelstring &= "^FT" + (468 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("SMCC") & "^FS"

                    labelstring += "^FT" + (511 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FDCOG:^FS"
                    labelstring &= "^FT" + (580 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("COG") & " ^FS"

                    labelstring += "^FT" + (658 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FDMCC:   ^FS"
                    ' The bottom line at y 357 holds five caption/value pairs, ending with MCC at
                    ' x 658/734.
                    labelstring &= "^FT" + (734 + xoff).ToString + "," + (357 + yoff).ToString + "^A0N,31,31^FH\^FD" & reader1("MCC") & "^FS"

                    'Print Storage Bin Barcode
                    labelstring += "^BY2,4^FT" + (529 + xoff).ToString + "," + (182 + yoff).ToString + "^B7N,4,0,,,N"
                    ' Layout 2's barcode sits at 529,182, to the right of the Batch, SU and Matl
                    ' Doc lines.
                    labelstring += "^FH\^FD" + mylabelcode + "^FS"

                    'end label format, print one copy
                    labelstring += "^PQ1,0,1,Y^XZ"
                ElseIf labelsize = 3 Then

                    '3x5 material printing in portrait mode, on the same label as the 3x5 bin label
                    'start with label format
                    labelstring = "^XA"
                    ' Layout 3 prints the material fields rotated on the upper part of the tall
                    ' label and a layout-1-style copy below a rule. In the rotated part, x chooses
                    ' the line and y the position along it, mirroring layout 2. For example,
                    ' layout 2's Batch value at 111,103 appears here at 506,111.
                    labelstring += "^MMT"
                    labelstring += "^PW609"
                    labelstring += "^LL01015"
                    labelstring += "^LS0"

                    'print WH / Stor Loc
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Plant") & "^FS"
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (142 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (257 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Material") & " ^FS"

                    'print SU
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (697 + yoff).ToString + "^A0R,39,38^FH \^FD" & reader1("Base Unit of Measure") & "^FS"

                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (30 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Plant") & " ^FS"
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (143 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (258 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Material") & " ^FS"

                    'print SU
                    labelstring &= "^FT" + (547 + xoff).ToString + "," + (698 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Base Unit of Measure") & "^FS"


                    ' This third copy of the top line uses x 548 where the first two use 547, and
                    ' y values within one dot of the others.
                    labelstring &= "^FT" + (548 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Plant") & "^FS"
                    labelstring &= "^FT" + (548 + xoff).ToString + "," + (142 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Storage Location") & "^FS"

                    'print Part number
                    labelstring &= "^FT" + (548 + xoff).ToString + "," + (257 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Material") & "^FS"

                    'print SU
                    labelstring &= "^FT" + (548 + xoff).ToString + "," + (697 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Base Unit of Measure") & "^FS"


                    ' Successive rotated lines step down in x: 506, 466, 430, 391, 351, 320/287,
                    ' 252. These follow the same order as layout 2's y values 103 to 357.
                    labelstring += "^FT" + (506 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,34,31^FH\^FDBatch:^FS"
                    labelstring &= "^FT" + (506 + xoff).ToString + "," + (111 + yoff).ToString + "^A0R,34,33^FH\^FD" & reader1("Batch") & "^FS"

                    labelstring += "^FT" + (466 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,39,38^FH\^FDSU:  ^FS"
                    labelstring &= "^FT" + (466 + xoff).ToString + "," + (84 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Storage Unit") & "^FS"


                    labelstring += "^FT" + (430 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,31,31^FH\^FDMatl Doc: ^FS"
                    labelstring &= "^FT" + (430 + xoff).ToString + "," + (138 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("Material Doc") & "^FS"


                    labelstring += "^FT" + (391 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,31,31^FH\^FDSLED:  ^FS"
                    labelstring &= "^FT" + (391 + xoff).ToString + "," + (110 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("SLED/BBD") & "^FS"

                    labelstring += "^FT" + (391 + xoff).ToString + "," + (255 + yoff).ToString + "^A0R,31,31^FH\^FDSLAC:^FS"
                    labelstring &= "^FT" + (391 + xoff).ToString + "," + (340 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("SLAC") & " ^FS"

                    labelstring += "^FT" + (391 + xoff).ToString + "," + (400 + yoff).ToString + "^A0R,31,31^FH\^FDSC:   ^FS"
                    labelstring &= "^FT" + (391 + xoff).ToString + "," + (450 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("Special Stock") & "^FS"


                    labelstring += "^FT" + (351 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,39,38^FH\^FDWBS:^FS"
                    labelstring &= "^FT" + (351 + xoff).ToString + "," + (110 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("Special Stock Number") & " ^FS"


                    labelstring += "^FT" + (351 + xoff).ToString + "," + (637 + yoff).ToString + "^A0R,39,38^FH \^FDCIIC:  ^FS"
                    labelstring &= "^FT" + (351 + xoff).ToString + "," + (708 + yoff).ToString + "^A0R,39,38^FH\^FD" & reader1("CIIC") & "^FS"

                    labelstring += "^FT" + (320 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,31,31^FH\^FDNomen: ^FS"
                    ' The rotated description goes on the line after its caption (x 287 against
                    ' 320), the rotated form of layout 2's separate description line.
                    labelstring &= "^FT" + (287 + xoff).ToString + "," + (29 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("Material Description") & " ^FS"


                    labelstring += "^FT" + (252 + xoff).ToString + "," + (28 + yoff).ToString + "^A0R,31,31^FH \^FDFSC:  ^FS"
                    labelstring &= "^FT" + (252 + xoff).ToString + "," + (97 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("FSC") & "^FS"

                    labelstring += "^FT" + (252 + xoff).ToString + "," + (210 + yoff).ToString + "^A0R,31,31^FH\^FDSMIC:^FS"
                    labelstring &= "^FT" + (252 + xoff).ToString + "," + (290 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("SMIC") & " ^FS"

                    labelstring += "^FT" + (252 + xoff).ToString + "," + (373 + yoff).ToString + "^A0R,31,31 ^FH \^FDSMCC:   ^FS"
                    labelstring &= "^FT" + (252 + xoff).ToString + "," + (468 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("SMCC") & "^FS"

                    labelstring += "^FT" + (252 + xoff).ToString + "," + (511 + yoff).ToString + "^A0R,31,31^FH\^FDCOG:^FS"
                    labelstring &= "^FT" + (252 + xoff).ToString + "," + (580 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("COG") & " ^FS"

                    labelstring += "^FT" + (252 + xoff).ToString + "," + (658 + yoff).ToString + "^A0R,31,31^FH \^FDMCC:   ^FS"
                    labelstring &= "^FT" + (252 + xoff).ToString + "," + (734 + yoff).ToString + "^A0R,31,31^FH\^FD" & reader1("MCC") & "^FS"

                    'Print Storage Bin Barcode
                    labelstring += "^BY2,4^FT" + (427 + xoff).ToString + "," + (529 + yoff).ToString + " ^B7R,4,0,,,N"
                    ' The rotated barcode uses ^B7R, so it turns with the text. Its position,
                    ' 427,529, is layout 2's 529,182 with the coordinates swapped and adjusted.
                    labelstring += "^FH\^FD" + mylabelcode + "^FS"

                    'horiz line
                    labelstring += "^FO" + (0 + xoff).ToString + "," + (812 + yoff).ToString + "^GB609,0,05^FS"

                    'small text
                    labelstring += "^FT" + (13 + xoff).ToString + "," + (977 + yoff).ToString + "^A0N,25,24^FH\^FDWBS:^FS"
                    ' Below the rule, layout 1's fields reappear with y moved down by 812 in
                    ' nearly every case: Batch 61 becomes 873, WBS 165 becomes 977 and Nomen 191
                    ' becomes 1003. The x values stay as in layout 1.
                    labelstring += "^FT" + (13 + xoff).ToString + "," + (873 + yoff).ToString + "^A0N,25,24^FH\^FDBatch:^FS"

                    labelstring &= "^FT" + (13 + xoff).ToString + "," + (847 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Plant") & " ^FS"
                    labelstring &= "^FT" + (199 + xoff).ToString + ", " + (847 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Material") & "^FS"
                    labelstring &= "^FT" + (91 + xoff).ToString + "," + (874 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Batch") & " ^FS"

                    labelstring &= "^FT" + (67 + xoff).ToString + ", " + (977 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Special Stock Number") & "^FS"
                    labelstring &= "^FT" + (101 + xoff).ToString + "," + (846 + yoff).ToString + "^A0N,28,28^FH\^FD" & reader1("Storage Location") & " ^FS"

                    labelstring += "^FT" + (173 + xoff).ToString + "," + (949 + yoff).ToString + "^A0N,25,24^FH\^FDSLAC:^FS"
                    labelstring += "^FT" + (12 + xoff).ToString + "," + (949 + yoff).ToString + "^A0N,25,24^FH\^FDSLED:^FS"

                    labelstring &= "^FT" + (232 + xoff).ToString + "," + (949 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("SLAC") & "^FS"
                    labelstring += "^FT" + (242 + xoff).ToString + ", " + (926 + yoff).ToString + "^A0N,25,24^FH\^FDSC: ^FS"

                    labelstring &= "^FT" + (70 + xoff).ToString + "," + (949 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("SLED/BBD") & "^FS"
                    labelstring &= "^FT" + (278 + xoff).ToString + "," + (926 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Special Stock") & "^FS"

                    labelstring += "^FT" + (13 + xoff).ToString + "," + (926 + yoff).ToString + "^A0N,25,24^FH\^FDMatl Doc: ^FS"
                    labelstring += "^FT" + (13 + xoff).ToString + "," + (900 + yoff).ToString + "^A0N,25,24^FH\^FDSU ^FS"

                    ' The Matl Doc value stays on the same y (926) as its caption, one more than
                    ' layout 1's 113 plus 812.
                    labelstring &= "^FT" + (107 + xoff).ToString + "," + (926 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Material Doc") & "^FS"
                    labelstring &= "^FT" + (50 + xoff).ToString + "," + (900 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Storage Unit") & "^FS"

                    labelstring += "^FT" + (501 + xoff).ToString + ", " + (1003 + yoff).ToString + "^A0N,25,24 ^FH \^FDCIIC:  ^FS"
                    labelstring &= "^FT" + (558 + xoff).ToString + "," + (1003 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("CIIC") & "^FS"

                    labelstring += "^FT" + (13 + xoff).ToString + "," + (1003 + yoff).ToString + "^A0N,25,24^FH\^FDNomen: ^FS"
                    labelstring &= "^FT" + (93 + xoff).ToString + "," + (1003 + yoff).ToString + "^A0N,25,24^FH\^FD" & reader1("Material Description") & " ^FS"

                    labelstring &= "^FT" + (530 + xoff).ToString + ", " + (847 + yoff).ToString + "^A0N, 28, 28 ^FH \^FD" & reader1("Base Unit of Measure") & "^FS"


                    'Print Storage Bin Barcode
                    labelstring += "^BY2,4,^FT" + (334 + xoff).ToString + "," + (936 + yoff).ToString + "^B7N,4,0,,,N"
                    ' This barcode holds the same composite code as the rotated one above, so one
                    ' label carries it twice. Its y of 936 is layout 1's 124 plus 812. Unlike
                    ' sizes 1 and 2, this format ends with ^XZ alone, without the ^PQ quantity
                    ' command.
                    labelstring += "^FH\^FD" + mylabelcode + "^FS"

                    'end label format, print one copy
                    labelstring += "^XZ"
                Else
                    ' As in PrintBins, this branch is reached on the first row, so an invalid size
                    ' prints nothing. With no matching rows, no message appears.
                    MsgBox("Label size selection not valid")
                    Exit Sub
                End If

                ' Every row is sent as a separate job to the current default printer. Send errors
                ' are handled inside SendLabelStringtoPrinter, so the loop continues after a
                ' failed label.
                SendLabelStringtoPrinter(DefaultPrinterName(), labelstring)
            End While

            reader1.Close()
            MLT2_beConnection.Close()

        Catch
            ' Any exception from the queries, the conversions or the field reads ends the whole
            ' run with this fixed message. Labels already sent are not affected.
            MsgBox("There was a problem printing")
        Finally
            ' Also reached by Exit Sub on an unknown label size.
            MLT2_beConnection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the command string to labeljob.txt in the application's startup folder and hands that
    ''' file to RawPrinterHelper.SendFileToPrinter. Every call uses the same path, and the file
    ''' stays on disk after sending.
    ''' </summary>
    Public Sub SendLabeltoPrinter(ByVal printername As String, ByVal outputstring As String)
        Dim fileName As String
        Dim sw As StreamWriter
        'This is the routine to create the Print file of the Label WHAP macro.
        Try

            fileName = Path.Combine(Application.StartupPath, "labeljob.txt")
            ' Dir returns an empty string when no file matches, so Kill runs only when an earlier
            ' job file exists.
            If Dir(fileName) <> "" Then
                Kill(fileName)
            End If
            sw = New StreamWriter(fileName)
            ' WriteLine adds a line terminator, so the file holds outputstring followed by one
            ' line break.
            sw.WriteLine(outputstring)
            ' Closing the writer flushes the buffered text to disk before the helper reads the
            ' file.
            sw.Close()

            RawPrinterHelper.SendFileToPrinter(printername, fileName)

        Catch ex As Exception
            ' Any failure in deleting, writing or sending lands here, and the message includes the
            ' exception text, unlike the fixed messages in the print loops.
            MsgBox("Error sending data to file. Error message: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Sends the command text directly through RawPrinterHelper.SendStringToPrinter without a
    ''' temporary file; PrintBins and PrintMatl both use this path. Exceptions from the helper are
    ''' caught and shown here, so callers never see them.
    ''' </summary>
    Public Sub SendLabelStringtoPrinter(ByVal printername As String, ByVal outputstring As String)

        'This is the routine to create the Print string and send the string to the printer.
        Try

            RawPrinterHelper.SendStringToPrinter(printername, outputstring)

        Catch ex As Exception
            MsgBox("Error sending data to the printer. Error message: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' A new PrinterSettings refers to the system default printer until another one is chosen, so
    ''' this returns the default printer's name. It is called once per label, so changing the
    ''' default during a run sends later labels elsewhere.
    ''' </summary>
    Public Function DefaultPrinterName() As String

        'This is the function to collect the System default printer name.
        Dim PrintSettings As New Printing.PrinterSettings
        Try
            DefaultPrinterName = PrintSettings.PrinterName
        Catch ex As Exception
            ' If reading the name throws, the result is an empty string, which is passed on to the
            ' send routine unchanged.
            DefaultPrinterName = ""
        Finally
            PrintSettings = Nothing

        End Try
    End Function

End Module
