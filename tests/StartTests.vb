''' <summary>Form1's start and its statistical sampling, on a database of the test's own.</summary>
Public Class StartTests

    <Fact>
    Public Sub Start_FillsGlobalsCountersAndDemoTierAndWritesTheUser()
        TestDb.Fresh()
        TestDb.Exec("INSERT INTO Scanned (Material, quantity) VALUES (?, ?)", "M1", 3)
        Using frm As New Form1()
            ' Showing runs Load and then Shown, as the program's start does.
            frm.Show()
            Application.DoEvents()
            Assert.Equal("0.95", frm.TextBox8.Text)
            Assert.Equal("0", frm.TextBox1.Text)
            Assert.Equal("1", frm.TextBox3.Text)
            Assert.True(frm.RadioButton1.Checked)
            Assert.Equal("DEMO", frm.TextBox16.Text)
            Assert.False(frm.Button16.Enabled)
            Assert.False(frm.Button17.Enabled)
            Assert.Equal(Module1.getClientID(), frm.TextBox12.Text)
        End Using
        Assert.Equal(Environment.UserName, TestDb.Query("SELECT CurrentUser FROM Globals").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub StoredKeyForAnotherClient_LeavesTheTierDemo()
        TestDb.Fresh()
        ' A key made for some other machine's ID does not decrypt for this one.
        TestDb.Exec("UPDATE License SET License_key = ?", "0123456789ABCDEF -6A7B1C2D3E")
        Using frm As New Form1()
            TestDb.Run(frm, "Form1_Load", frm, EventArgs.Empty)
            Assert.Equal("DEMO", frm.TextBox16.Text)
            Assert.False(frm.Button16.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SampleSize_IsComputedFromTheStockCountAndSaved()
        TestDb.Fresh()
        Using frm As New Form1()
            frm.TextBox1.Text = "1000"
            frm.TextBox8.Text = "0.95"
            frm.TextBox9.Text = "0.05"
            frm.TextBox10.Text = "0.5"
            frm.TextBox11.Text = "0.01"
            TestDb.Run(frm, "updatestatisticalsample")
            ' 384 by Cochran, 278 after the finite population correction, 281 with 1% oversample.
            Assert.Equal("281", frm.TextBox7.Text)
            Assert.Equal("281", CStr(TestDb.Query("SELECT SampleSize FROM Globals").Rows(0)(0)))
            ' For 15 records the correction gives 14.47, which the ceiling takes up to 15.
            frm.TextBox1.Text = "15"
            TestDb.Run(frm, "updatestatisticalsample")
            Assert.Equal("15", frm.TextBox7.Text)
            frm.TextBox1.Text = "0"
            TestDb.Run(frm, "updatestatisticalsample")
            Assert.Equal("0", frm.TextBox7.Text)
        End Using
        ' Shown with the sampling tab not yet opened: opening it binds TextBox7 to the Globals row,
        ' which must hold the size just stored, not the one the start read.
        Using frm As New Form1()
            frm.Show()
            frm.TextBox1.Text = "15"
            TestDb.Run(frm, "updatestatisticalsample")
            frm.TabControl1.SelectedTab = frm.TabPage3
            Application.DoEvents()
            Assert.Equal("15", frm.TextBox7.Text)
        End Using
    End Sub

End Class
