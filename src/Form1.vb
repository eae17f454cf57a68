' Main window of a stock sampling and counting tool, backed by an OLE DB database whose LX02 table
' holds stock records, Samples2 the inventory queue and Scanned the counted records. On load it
' fills the bound Globals data, reads and decodes the License row, and then hides buttons and tabs
' by edition. After the window is shown it loads label size and oversample from Globals and stamps
' the current Windows user there. Edits to the statistics boxes recompute the sample size and
' write it back to Globals, and the sample button then fills Samples2 with that many randomized
' LX02 rows. Other buttons import and export Excel sheets, clear tables, print labels and open
' child windows guarded by shared flags.
Imports System.ComponentModel

Public Class Form1
    ''' <summary>
    ''' Each flag is set True when its window is opened from here, and while it stays True the
    ''' matching button does nothing. They are Public Shared, so other classes can read and reset
    ''' them.
    ''' </summary>
    Public Shared frm2open As Boolean = False
    Public Shared frm3open As Boolean = False
    Public Shared frm4open As Boolean = False
    Public Shared frm5open As Boolean = False
    Public Shared frm5bopen As Boolean = False
    Public Shared frm6open As Boolean = False
    Public Shared frm7open As Boolean = False
    Public Shared frm8open As Boolean = False
    Public Shared frm9open As Boolean = False
    ''' <summary>
    ''' Lets RefreshMyCounters be passed to Control.Invoke and re-enter itself on the UI thread.
    ''' </summary>
    Private Delegate Sub refreshmycountersdel()


    ''' <summary>
    ''' Public entry point that other forms or threads can call after changing LX02, Samples2 or
    ''' Scanned. Off the UI thread it marshals onto it with Invoke, which waits, because the text
    ''' boxes may only be touched by the thread that created them.
    ''' </summary>
    Sub RefreshMyCounters()
        'Invoke counters update if form is called from another thread
        If Me.InvokeRequired Then
            ' The first Invoke runs this method again on the UI thread, where it takes the Else
            ' branch. The second Invoke then runs Updatecounters as well, so the counts are read
            ' twice.
            Me.Invoke(New refreshmycountersdel(AddressOf RefreshMyCounters))
            Me.Invoke(New MethodInvoker(Sub()
                                            Updatecounters()
                                        End Sub))
        Else
            ' Each count comes from GetData, which loads the whole table into a DataTable and then
            ' counts its rows.
            TextBox1.Text = LX02TableAdapter1.GetData().Rows.Count.ToString
            TextBox2.Text = Samples2TableAdapter1.GetData().Rows.Count.ToString
            TextBox3.Text = ScannedTableAdapter1.GetData().Rows.Count.ToString
        End If
    End Sub

    ''' <summary>
    ''' Shows the row counts of LX02, Samples2 and Scanned in TextBox1 to TextBox3. TextBox1 matters
    ''' beyond display, because updatestatisticalsample uses it as the population size and the print
    ''' prompt quotes it.
    ''' </summary>
    Private Sub Updatecounters()
        'Update counters
        TextBox1.Text = LX02TableAdapter1.GetData().Rows.Count.ToString
        TextBox2.Text = Samples2TableAdapter1.GetData().Rows.Count.ToString
        TextBox3.Text = ScannedTableAdapter1.GetData().Rows.Count.ToString

    End Sub

    ''' <summary>
    ''' Runs from Form1_Shown, so it runs after Form1_Load has filled the bound Globals data. Any
    ''' failure, for example an empty Globals table making the reader fail, is shown in a message
    ''' box and the connection is closed.
    ''' </summary>
    Private Sub updateglobals()
        'Update global settings and stastistical sampling
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd90 As OleDb.OleDbCommand
        dbcmd90 = db.CreateCommand
        Try
            dbcmd90.Connection.Open()

            dbcmd90.CommandText = "SELECT * FROM Globals"
            Dim dbreader As OleDb.OleDbDataReader = dbcmd90.ExecuteReader
            Dim labelsize As String
            ' Only the first row of Globals is read. The table is treated as holding a single
            ' settings row.
            dbreader.Read()
            labelsize = dbreader.Item("labelsize").ToString

            ' Stored values "1" and "2" select the first two radio buttons, and any other value,
            ' including empty, falls back to the third.
            If labelsize = "1" Then
                RadioButton1.Checked = True
            ElseIf labelsize = "2" Then
                RadioButton2.Checked = True
            Else
                RadioButton3.Checked = True
            End If
            'update statistical sampling
            TextBox11.Text = dbreader.Item("Oversample")

            ' The reader must be closed before the same command and connection run the UPDATE,
            ' because an OLE DB connection cannot run another command while a reader is open.
            dbreader.Close()

            TextBox6.Text = System.Environment.UserName

            ' There is no WHERE clause, so every Globals row gets the user name. OLE DB binds "?"
            ' markers by position, so the parameter name is only a label.
            dbcmd90.CommandText = "UPDATE Globals SET CurrentUser=?;"
            dbcmd90.Parameters.AddWithValue("@CurrentUser", TextBox6.Text)
            dbcmd90.ExecuteNonQuery()
            db.Close()

        Catch ex As Exception
            MsgBox("There was a problem with the global profile from the database. Error message: " & ex.Message)
            db.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Load runs before the window appears. It fills Globals, shows the default printer and
    ''' counters, and then works out the edition, which decides which buttons and tabs remain.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd90 As OleDb.OleDbCommand
        Dim dbreader As OleDb.OleDbDataReader
        Dim keyvalue As String
        Dim readvalue As String
        ' Stays "DEMO" whenever the license block fails before the edition is parsed, so the
        ' restrictions further down still apply.
        Dim productversion As String = "DEMO"

        'Open backend database and refresh global table entries
        Try
            ' A failure here only raises a message, and the rest of Load still runs.
            Me.GlobalsTableAdapter.Fill(Me._MLT_2_beDataSet.Globals)
        Catch ex As Exception
            MsgBox("There was a problem opening the backend database. Error code: " & ex.Message)
        End Try
        'Show default printer on startup
        Label6.Text = DefaultPrinterName()

        Updatecounters()

        'Update and validate license information

        TextBox12.Text = getClientID()

        ' Reads the License row and decrypts its key using the client ID shown in TextBox12. The
        ' decrypted text is expected to be dash-separated fields, the first of which is the
        ' edition.
        Try
            dbcmd90 = db.CreateCommand
            dbcmd90.Connection.Open()
            dbcmd90.CommandText = "SELECT * FROM License"
            dbreader = dbcmd90.ExecuteReader
            dbreader.Read()
            keyvalue = dbreader.Item("License_key").ToString
            readvalue = Encryption.DecryptLicenseKey(TextBox12.Text, keyvalue)
            Try
                ' When the text has no dash, InStr returns 0 and Mid is asked for length -1, which
                ' throws. That falls back to "DEMO". For "PLUS-aa-bb" the edition is "PLUS".
                productversion = Mid(readvalue, 1, InStr(readvalue, "-") - 1)
            Catch
                productversion = "DEMO"
            End Try

            ' Any other first field, such as an unknown word, is handled like a demo.
            If productversion = "PREMIUM" Or productversion = "PLUS" Or productversion = "BASIC" Then  'update if not demo
                TextBox16.Text = productversion

                ' Continuing "PLUS-aa-bb": after the first dash the text is "aa-bb", TextBox17
                ' gets "aa", and TextBox15 gets the rest, "bb". A second field with no further
                ' dash throws here and goes to the license message.
                readvalue = Mid(readvalue, InStr(readvalue, "-") + 1, Len(readvalue))
                TextBox17.Text = Mid(readvalue, 1, InStr(readvalue, "-") - 1)
                readvalue = Mid(readvalue, InStr(readvalue, "-") + 1, Len(readvalue))
                TextBox15.Text = readvalue
            Else
                TextBox16.Text = "DEMO"
                Label21.Text = ""
                Label23.Text = ""
            End If
            db.Close()
        Catch ex As Exception
            MsgBox("There was a problem with the license validation. Error message: " & ex.Message)
        End Try

        'Disable import/export functions of the Demo version
        If productversion <> "DEMO" Then
            ' BASIC turns off Button17, Button19, Button20 and Button21 and drops TabPage3. PLUS
            ' only drops TabPage3. PREMIUM keeps everything.
            Select Case productversion
                Case "BASIC"
                    Button17.Enabled = False
                    Button19.Enabled = False
                    Button20.Enabled = False
                    Button21.Enabled = False
                    TabControl1.TabPages.Remove(TabPage3)

                Case "PLUS"

                    TabControl1.TabPages.Remove(TabPage3)
                Case "PREMIUM"

            End Select
        Else
            ' The demo edition loses the scanned export (Button16) and the scanned import
            ' (Button17).
            Button16.Enabled = False
            Button17.Enabled = False


        End If

        ' TabPage4 is removed for every edition, so it never shows at run time.
        TabControl1.TabPages.Remove(TabPage4)

    End Sub
    ''' <summary>
    ''' Clearing LX02 changes the population size, so the counters are refreshed before the sample
    ''' size is recomputed from TextBox1.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim myreply As Integer
        myreply = MsgBox("Are you sure you want to clear all stock records from the database?", MsgBoxStyle.YesNo)
        If myreply = MsgBoxResult.Yes Then
            LX02TableAdapter1.DeleteQuery_lx02()
            Updatecounters()
            updatestatisticalsample()
        End If
    End Sub

    ''' <summary>
    ''' Only the queue count changes here, so the sample size is not recomputed.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim myreply As Integer
        myreply = MsgBox("Are you sure you want to clear all records from the Inventory Queue?", MsgBoxStyle.YesNo)
        If myreply = MsgBoxResult.Yes Then
            Samples2TableAdapter1.DeleteQuery_Samples2()
            Updatecounters()
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim myreply As Integer
        myreply = MsgBox("Are you sure you want to clear all counted/scanned records?", MsgBoxStyle.YesNo)
        If myreply = MsgBoxResult.Yes Then
            ScannedTableAdapter1.DeleteQuery_Scanned()
            Updatecounters()
        End If

    End Sub

    ''' <summary>
    ''' The new Form2 gets this form as its owner argument, and the flag blocks a second copy.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Not frm2open Then
            Cursor.Current = Cursors.WaitCursor
            Dim myfrm2 As New Form2(Me)
            myfrm2.Show()
            frm2open = True
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Exports the rows of the qryLX02 query to a new Excel file through the Jet Excel driver, so
    ''' the file can serve as an import template for Button1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            'Export stock records to Excel
            SaveFileDialog1.Filter = "Excel Files (*.xls*)|*.xls"

            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                Cursor.Current = Cursors.WaitCursor

                Dim xlsfile As String = SaveFileDialog1.FileName
                Dim newtable As String = "LX02"
                Dim oldtable As String = "qryLX02"

                'Check if file already exists and overwrites, append fails if file/table exists

                If Dir(xlsfile) <> "" Then Kill(xlsfile)

                Dim dbcmd75 As OleDb.OleDbCommand
                dbcmd75 = db.CreateCommand
                dbcmd75.Connection.Open()

                ' SELECT INTO creates the sheet named LX02, which is the same name Button1 reads
                ' back from.
                dbcmd75.CommandText = "SELECT * INTO [Excel 8.0;DATABASE=" & xlsfile & "].[" & newtable & "] FROM [" & oldtable & "]"
                dbcmd75.ExecuteNonQuery()
                db.Close()


                MsgBox("File Exported Successfully")

            End If
            ' Runs even when the dialog is cancelled.
            Updatecounters()
        Catch ex As Exception
            MsgBox("There was an error saving the file. Error message: " & ex.Message)
        Finally
            db.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Imports LX02 rows from an Excel file. The first row must hold column names that match the
    ''' LX02 table, because the INSERT copies columns with SELECT *.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            OpenFileDialog1.Filter = "Excel Files (*.xls*)|*.xls;*.xlsx|All files|*.*"
            OpenFileDialog1.FileName = "LX02"

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                Cursor.Current = Cursors.WaitCursor

                'Load selected file into LX02 table
                Dim myfile As String = OpenFileDialog1.FileName

                Dim dbcmd76 As OleDb.OleDbCommand
                dbcmd76 = db.CreateCommand
                dbcmd76.Connection.Open()

                ' The edition is read from TextBox16, which Form1_Load set.
                If TextBox16.Text = "DEMO" Then
                    'appends only the first ten records to the demo version

                    LX02TableAdapter1.DeleteQuery_lx02()
                    ' The demo edition first empties LX02, so it never holds more than this range.
                    ' A1:AA11 spans 11 rows, and with HDR=YES the first row is headers, which
                    ' leaves 10 data rows across columns A to AA.
                    dbcmd76.CommandText = "INSERT INTO LX02 SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[LX02$A1:AA11]"
                Else
                    ' Full editions append to whatever LX02 already holds and clear nothing, so
                    ' importing the same file twice doubles its rows.
                    dbcmd76.CommandText = "INSERT INTO LX02 SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[LX02]"
                End If

                dbcmd76.ExecuteNonQuery()
                db.Close()


            End If
            ' The new LX02 count feeds the sample size recomputed on the next line.
            Updatecounters()
            updatestatisticalsample()
        Catch ex As Exception
            MsgBox("There was an error importing the file. Error message: " & ex.Message & ControlChars.NewLine & ControlChars.NewLine & "Check the file layout for correct columns and column names. Use export function to generate a layout template.")
        Finally
            db.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Updatecounters()
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        Label6.Text = DefaultPrinterName()
    End Sub

    ''' <summary>
    ''' Stores the chosen label size in every Globals row. It is called only from the three radio
    ''' button handlers, with "1", "2" or "3", which updateglobals maps back to the buttons.
    ''' </summary>
    Private Sub labelsizeselection(ByVal labelsize As String)
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            Dim dbcmd90 As OleDb.OleDbCommand
            dbcmd90 = db.CreateCommand
            dbcmd90.CommandText = "UPDATE Globals SET labelsize=" & labelsize & ";"
            dbcmd90.Connection.Open()
            dbcmd90.ExecuteNonQuery()
            db.Close()
        Catch ex As Exception
            MsgBox("Problem updating label size selection. Error message: " & ex.Message)
            db.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Click rather than CheckedChanged, so setting Checked in updateglobals does not write the
    ''' value straight back.
    ''' </summary>
    Private Sub RadioButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton1.Click
        If RadioButton1.Checked = True Then
            labelsizeselection("1")
        End If

    End Sub

    Private Sub RadioButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton2.Click
        If RadioButton2.Checked = True Then
            labelsizeselection("2")
        End If

    End Sub

    Private Sub RadioButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton3.Click
        If RadioButton3.Checked = True Then
            labelsizeselection("3")
        End If


    End Sub

    ''' <summary>
    ''' Shown fires after Load, once the window is displayed, so the globals are read after the
    ''' bound data is filled.
    ''' </summary>
    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        updateglobals()


    End Sub

    ''' <summary>
    ''' Saves the print X and Y offsets from TextBox4 and TextBox5 to every Globals row. The
    ''' Validating handlers call it only after both parse as whole numbers.
    ''' </summary>
    Private Sub updateOffsets()
        'Updates print offests
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd90 As OleDb.OleDbCommand
        dbcmd90 = db.CreateCommand
        ' The parameters are added in the same order as the two "?" markers, because OLE DB binds
        ' them by position.
        dbcmd90.CommandText = "UPDATE Globals SET Globals.XOffset=?, Globals.YOffset=?;"
        dbcmd90.Parameters.AddWithValue("@XOffset", TextBox4.Text)
        dbcmd90.Parameters.AddWithValue("@YOffset", TextBox5.Text)
        Try
            dbcmd90.Connection.Open()
            dbcmd90.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("There was an error updating print adjustment values. Error message " & ex.Message)
        Finally
            Try
                db.Close()
            Catch
            End Try

        End Try

    End Sub

    ''' <summary>
    ''' Computes the sample size for estimating a proportion. TextBox1 is the population N,
    ''' TextBox10 the estimate p, TextBox9 the margin of error and TextBox8 the confidence. The
    ''' result and inputs are saved to Globals, and the raw size is then corrected for a finite
    ''' population, rounded up and increased by the oversample fraction.
    ''' </summary>
    Private Sub updatestatisticalsample()
        'Recal,s statistical sample size
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd90 As OleDb.OleDbCommand
        Dim myalpha As Double
        Dim myz As Double
        Dim myrawsize As Long
        Dim samplesize As Long

        dbcmd90 = db.CreateCommand

        Try
            ' If any box does not convert, for example an empty one, the outer Catch ends the
            ' method with no message and nothing saved. An ArithmeticException from the inner
            ' block is also dropped without a message.
            Dim N As Long = CInt(TextBox1.Text)
            Dim Pi As Double = CDbl(TextBox10.Text)
            Dim MOE As Double = CDbl(TextBox9.Text)
            Dim Conf As Double = CDbl(TextBox8.Text)
            Try

                If N > 0 Then
                    ' Confidence is converted to a two-sided upper quantile level: 0.95 gives
                    ' 0.975, and NormSInv turns that level into the z value.
                    myalpha = Conf / 2 + 0.5
                    myz = NormSInv(myalpha)

                    ' Assigning to a Long rounds. With z of 1.96, p 0.5 and margin 0.05 the result
                    ' is 3.8416 × 0.25 / 0.0025 = 384.16, stored as 384.
                    myrawsize = myz * myz * Pi * (1 - Pi) / (MOE * MOE)
                    ' Finite population correction, which shrinks the size for small stock tables.
                    ' With 384 and N=1000: 384 / (1 + 383/1000) = 277.66, kept with its fraction
                    ' for the ceiling below. The N > 0 guard keeps the division defined.
                    Dim correctedsize As Double = myrawsize / (1 + (myrawsize - 1) / N)
                    ' Negating, taking Int and negating back is a ceiling, so a fractional size
                    ' always rounds up to the next whole record: 277.66 gives 278.
                    samplesize = Math.Round(Int(-1 * correctedsize), 0) / -1

                    ' TextBox11 holds the oversample as a fraction that converts implicitly. With
                    ' 278 and "0.1" the result is 278 + 27.8 = 305.8, rounded to 306 when stored
                    ' in the Long.
                    samplesize = samplesize + samplesize * TextBox11.Text
                    TextBox7.Text = samplesize
                Else
                    ' With an empty LX02 the size is 0, and the parameters are still saved.
                    samplesize = 0
                    TextBox7.Text = samplesize
                End If

                dbcmd90.Connection.Open()
                ' The five markers are bound in the order the parameters are added below, all as
                ' text.
                dbcmd90.CommandText = "UPDATE Globals SET SampleSize=?, Confidence=?, MOE=?, Estimate=?, Oversample=?;"
                dbcmd90.Parameters.AddWithValue("@SampleSize", samplesize.ToString)
                dbcmd90.Parameters.AddWithValue("@Confidence", Conf.ToString)
                dbcmd90.Parameters.AddWithValue("@MOE", MOE.ToString)
                dbcmd90.Parameters.AddWithValue("@Estimate", Pi.ToString)
                dbcmd90.Parameters.AddWithValue("@Oversample", TextBox11.Text)
                dbcmd90.ExecuteNonQuery()
                db.Close()
                ' The bound boxes show the Globals row, so it is filled again with what was stored.
                Me.GlobalsTableAdapter.Fill(Me._MLT_2_beDataSet.Globals)

            Catch ex1 As ArithmeticException

            Catch ex As Exception
                MsgBox("There was an error updating statistial parameters. Error message: " & ex.Message)
            Finally
                Try
                    db.Close()
                Catch
                End Try


            End Try
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box until the confidence entry passes validdecimal, and
    ''' only valid entries trigger the recompute and save.
    ''' </summary>
    Private Sub TextBox8_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox8.Validating

        If Not validdecimal(TextBox8.Text, 0, 1, False) Then
            e.Cancel = True
            TextBox8.Select(0, TextBox8.Text.Length)

            MsgBox("Invalid entry. Must be greater than 0 and less than 1.")
        Else
            updatestatisticalsample()

        End If
    End Sub

    Private Sub TextBox9_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox9.Validating
        If Not validdecimal(TextBox9.Text, 0, 1, False) Then
            e.Cancel = True
            TextBox9.Select(0, TextBox9.Text.Length)

            MsgBox("Invalid entry. Must be greater than 0 and less than 1.")
        Else
            updatestatisticalsample()

        End If
    End Sub

    Private Sub TextBox10_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox10.Validating
        If Not validdecimal(TextBox10.Text, 0, 1, False) Then
            e.Cancel = True
            TextBox10.Select(0, TextBox10.Text.Length)

            MsgBox("Invalid entry. Must be greater than 0 and less than 1.")
        Else
            updatestatisticalsample()

        End If
    End Sub

    Private Sub TextBox11_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox11.Validating
        ' Val reads text that is not numeric as 0, which is inside the range, so such text passes
        ' and is later converted in updatestatisticalsample.
        If Val(TextBox11.Text) > 1 Or Val(TextBox11.Text) < 0 Then
            e.Cancel = True
            TextBox11.Select(0, TextBox11.Text.Length)

            MsgBox("Invalid entry. Must be between 0 and 1.")
        Else
            updatestatisticalsample()

        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        updatestatisticalsample()
    End Sub

    ''' <summary>
    ''' Replaces the inventory queue with a random sample of TextBox7's size. The order is to clear
    ''' Samples2, randomize LX02 through RandomizeLX02, and then copy the first rows of
    ''' qryRandomizedPopulation2.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click
        'Random sample selection

        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd90 As OleDb.OleDbCommand
        dbcmd90 = db.CreateCommand
        Dim samplesize As Integer
        ' TextBox7 is converted implicitly, so text that is not a number throws here, before the
        ' confirmation is asked.
        samplesize = TextBox7.Text
        Dim myreply As Integer
        myreply = MsgBox("Are you sure you want to empty the inventory queue and add " & samplesize & " sample inventory records?", MsgBoxStyle.YesNo)
        ' The label and progress bar are shown before the answer is checked, and Finally hides
        ' them whichever way the user answers.
        Label19.Text = "Selecting " & samplesize.ToString("###,###") & " random records..."
        Label19.Show()
        Label19.Refresh()
        ProgressBar1.Show()

        Try


            If myreply = MsgBoxResult.Yes Then
                Cursor.Current = Cursors.WaitCursor

                Samples2TableAdapter1.DeleteQuery_Samples2()

                ' This must run before the INSERT, because the rows TOP picks come from the
                ' qryRandomizedPopulation2 query.
                RandomizeLX02(Me)

                dbcmd90.Connection.Open()

                ' The sample size is placed directly into the TOP clause. The column list names
                ' each field, so Samples2 columns outside this list get their defaults.
                dbcmd90.CommandText = "INSERT INTO Samples2 ( RecordID, Material, Plant, [Storage Location], [Stock Category], Batch, [Special Stock], [Special Stock Number], [Material Description], [Storage Type], [Storage Bin], [Available stock], [Base Unit of Measure], [Storage Unit], [SLED/BBD], [Group] ) SELECT top " & samplesize & " qryRandomizedPopulation2.RecordID, qryRandomizedPopulation2.Material, qryRandomizedPopulation2.Plant, qryRandomizedPopulation2.[Storage Location], qryRandomizedPopulation2.[Stock Category], qryRandomizedPopulation2.Batch, qryRandomizedPopulation2.[Special Stock], qryRandomizedPopulation2.[Special Stock Number], qryRandomizedPopulation2.[Material Description], qryRandomizedPopulation2.[Storage Type], qryRandomizedPopulation2.[Storage Bin], qryRandomizedPopulation2.[Available stock], qryRandomizedPopulation2.[Base Unit of Measure], qryRandomizedPopulation2.[Storage Unit], qryRandomizedPopulation2.[SLED/BBD], qryRandomizedPopulation2.Group FROM qryRandomizedPopulation2"
                dbcmd90.ExecuteNonQuery()


            End If
        Catch ex As Exception
            MsgBox("There was an error in the random selection. Error message: " & ex.Message)
        Finally
            ' Finally also refreshes the counters, so the queue count is updated after success,
            ' error or a No answer.
            Cursor.Current = Cursors.Default
            Label19.Hide()
            ProgressBar1.Hide()
            Try
                db.Close()
            Catch
            End Try
            Updatecounters()

        End Try
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If Not frm3open Then
            Cursor.Current = Cursors.WaitCursor
            Dim myfrm3 As New Form3(Me)
            myfrm3.Show()
            frm3open = True
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Only whole numbers reach updateOffsets. Otherwise focus stays in the box with its text
    ''' selected.
    ''' </summary>
    Private Sub TextBox4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox4.Validating
        Dim myint As Integer = 0
        If Int32.TryParse(TextBox4.Text, myint) = False Then
            e.Cancel = True
            TextBox4.Select(0, TextBox4.Text.Length)

            MsgBox("Invalid entry. Must be a whole number.")
        Else
            updateOffsets()

        End If
    End Sub

    Private Sub TextBox5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox5.Validating
        Dim myint As Integer = 0
        If Int32.TryParse(TextBox5.Text, myint) = False Then
            e.Cancel = True
            TextBox5.Select(0, TextBox5.Text.Length)

            MsgBox("Invalid entry. Must be a whole number.")
        Else
            updateOffsets()

        End If

    End Sub


    ''' <summary>
    ''' Builds a key from fixed client ID, edition, expiry and name arguments and decrypts it again
    ''' with the same client ID. This shows the generated key and its decoded text side by side.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        TextBox13.Text = Encryption.GenerateLicenseKey("30FB9853", "PREMIUM", "12/31/2019", "RENLETEC Consulting Inc")
        TextBox14.Text = Encryption.DecryptLicenseKey("30FB9853", TextBox13.Text)

    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick
        If Not frm4open Then
            Cursor.Current = Cursors.WaitCursor
            Dim myfrm4 As New Form4(Me)
            myfrm4.Show()
            frm4open = True
            Cursor.Current = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Unlike the other window buttons, this one and the next two do not switch to the wait cursor.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If Not frm5open = True Then
            Dim myfrm5 As New Scan_form(Me)
            myfrm5.Show()
            frm5open = True
        End If

    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If Not frm6open = True Then
            Dim myfrm6 As New CountSheetForm(Me)
            myfrm6.Show()
            frm6open = True
        End If
    End Sub

    ''' <summary>
    ''' Same SELECT INTO export as Button3, but it copies the Scanned table straight into a sheet
    ''' named Scanned, which is the name Button17 imports from.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Try
            'Export scanned records to Excel
            SaveFileDialog1.Filter = "Excel Files (*.xls*)|*.xls"

            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor.Current = Cursors.WaitCursor

                Dim xlsfile As String = SaveFileDialog1.FileName
                Dim newtable As String = "Scanned"
                Dim oldtable As String = "Scanned"

                'Check if file already exists and overwrites, append fails if file/table exists
                If Dir(xlsfile) <> "" Then Kill(xlsfile)

                Dim dbcmd75 As OleDb.OleDbCommand
                dbcmd75 = db.CreateCommand
                dbcmd75.Connection.Open()

                dbcmd75.CommandText = "SELECT * INTO [Excel 8.0;DATABASE=" & xlsfile & "].[" & newtable & "] FROM [" & oldtable & "]"
                dbcmd75.ExecuteNonQuery()
                db.Close()


                MsgBox("File Exported Successfully")

            End If

        Catch ex As Exception
            MsgBox("There was an error saving the file. Error message: " & ex.Message)
        Finally
            db.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Appends rows from the Scanned sheet of an Excel file to the Scanned table. Existing rows are
    ''' kept. Form1_Load disables this button for the demo and BASIC editions.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        'Import scanned records from spreadsheet
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd As OleDb.OleDbCommand
        dbcmd = db.CreateCommand
        Dim myfile As String

        Try

            OpenFileDialog1.Filter = "Excel Files (*.xls*)|*.xls;*.xlsx|All files|*.*"
            OpenFileDialog1.FileName = "Scanned"

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                Cursor.Current = Cursors.WaitCursor
                myfile = OpenFileDialog1.FileName

                dbcmd.Connection.Open()

                dbcmd.CommandText = "INSERT INTO Scanned SELECT * FROM [Excel 8.0;HDR=YES;DATABASE=" & myfile & "].[Scanned]"
                dbcmd.ExecuteNonQuery()
            End If

        Catch ex As Exception
            MsgBox("There was an error importing the file. Error message: " & ex.Message & ControlChars.NewLine & ControlChars.NewLine _
                   & "What to do:" & ControlChars.NewLine & "Check the file layout for correct columns and column names. If necessary, use the export function to generate a template.")
        Finally
            ' Closing also runs when the dialog is cancelled, while the connection was never
            ' opened.
            dbcmd.Connection.Close()
            Updatecounters()
            Cursor.Current = Cursors.Default

        End Try
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If Not frm5bopen Then
            Cursor.Current = Cursors.WaitCursor
            Dim myfrm5 As New Form5(Me)
            myfrm5.Show()
            frm5bopen = True
            Cursor.Current = Cursors.Default
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If Not frm7open = True Then
            Dim myfrm7 As New Form7_B2F_Reconciliation(Me)
            myfrm7.Show()
            frm7open = True
        End If
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If Not frm8open = True Then
            Dim myfrm8 As New Form8_F2B_Reconciliation(Me)
            myfrm8.Show()
            frm8open = True
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If Not frm9open = True Then
            Dim myfrm9 As New Form9_Summary(Me)
            myfrm9.Show()
            frm9open = True
        End If
    End Sub

    ''' <summary>
    ''' Prints one material label per LX02 record in bin then material order. When CheckBox1 is
    ''' ticked, a bin label is printed before the first record of each new bin. Each print routine
    ''' gets a WHERE clause that selects its record.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        'Print all labels, optionally with a bin label ahead of each new bin
        Dim db As New OleDb.OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim dbcmd55 As OleDb.OleDbCommand
        dbcmd55 = db.CreateCommand
        Try
            Dim dbreader As OleDb.OleDbDataReader
            Dim myprompt As String = "Are you sure you want to print " & TextBox1.Text & " labels?"
            Dim lastbin As String
            Dim myreply As Object = MsgBox(myprompt, MsgBoxStyle.YesNo, "MLT-2")
            ' The count in the prompt is TextBox1, which holds the LX02 row count from the last
            ' counter refresh.
            If myreply = MsgBoxResult.No Then Exit Sub
            lastbin = ""
            dbcmd55.Connection.Open()
            dbcmd55.CommandText = "SELECT * FROM LX02 ORDER By [Storage Bin],Material"
            dbreader = dbcmd55.ExecuteReader
            While dbreader.Read()
                ' lastbin starts empty, so with the box ticked the first record gets a bin label
                ' unless its bin is empty. For bins A, A, B the bin labels print before the first
                ' A and before B.
                If lastbin <> dbreader.Item("storage bin").ToString And CheckBox1.Checked Then
                    PrintBins("WHERE recordid=" & dbreader.Item("RecordID"))
                    lastbin = dbreader.Item("storage bin").ToString
                End If
                PrintMatl("WHERE recordid=" & dbreader.Item("RecordID"))
            End While
            db.Close()
        Catch ex As Exception
            MsgBox("There was a problem printing labels. Error message: " & ex.Message)
            db.Close()
        End Try

    End Sub


End Class
