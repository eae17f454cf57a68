' Supports a sample-reporting workflow against an OLE DB database, along with numeric and text
' helpers and host-identification routines. Queueitem and RandomizeLX02 each open their own
' connection from the same settings string and close it before returning. The WMI and
' FileSystemObject lookups each return an identifier string and fall back to a marker value when
' the lookup fails. NormSInv returns the standard-normal quantile for a probability, and
' validdecimal range-checks user-entered text.
Imports System.Data.OleDb
Imports System.Math


Module Module1
    'appends records to the Samples2 table for use in consolidated report
    Public Function Queueitem(ByVal recordid As String) As Int16
        ' Returns 0 on success and 1 on any failure. A non-numeric recordid makes CDbl throw
        ' inside the Try, so it also yields 1 rather than raising an error.
        Dim connection As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim writeCommand As OleDbCommand = connection.CreateCommand()

        Try
            ' The INSERT has no column list, so the query's columns must line up in count and
            ' order with the columns of Samples2.
            writeCommand.CommandText = "INSERT into Samples2 SELECT qryQueueLX02.* FROM qryQueueLX02 WHERE RecordID=?;"
            writeCommand.Parameters.AddWithValue("RecordID", CDbl(recordid))
            writeCommand.Connection.Open()
            writeCommand.ExecuteNonQuery()
            connection.Close()
            Return (0)
        Catch
            connection.Close()
            Return (1)
        End Try
    End Function

    'returns string of passed parameters padded to specified length.  
    'If given object is nothing, simply returns the specfied length of the pad character.
    '--------------------------------------------------------------
    Public Function PadRight(ByVal intext As Object, ByVal totalLength As Integer, ByVal padCharacter As String) As String
        ' Padding uses only the first character of padCharacter, and longer input is never
        ' truncated. For example, PadRight(42, 5, "0") gives "42000", and PadRight(Nothing, 3,
        ' "-") gives "---".
        If IsNothing(intext) Then
            Return (StrDup(totalLength, padCharacter))
        End If
        Return intext.toString.PadRight(totalLength, padCharacter)
    End Function
    Public Function NormSInv(ByVal p As Double) As Double
        ' Raise an exception for arguments outside [0, 1]
        If p < 0# Or p > 1# Then
            Throw New System.ArgumentException(
                "Argument must not be negative or greater than 1.",
                "p")
        End If
        ' The tails' limits: Log(0) would make both halves of the quotient infinite.
        If p = 0# Then Return Double.NegativeInfinity
        If p = 1# Then Return Double.PositiveInfinity

        ' Coefficients for rational minimax approximation
        Dim coeffP1() As Double = {
            -3.969683028665376E+01,
            2.209460984245205E+02,
            -2.759285104469687E+02,
            1.383577518672690E+02,
            -3.066479806614716E+01,
            2.506628277459239E+00}
        Dim coeffQ1() As Double = {
            -5.447609879822406E+01,
            1.615858368580409E+02,
            -1.556989798598866E+02,
            6.680131188771972E+01,
            -1.328068155288572E+01}
        Dim coeffP2() As Double = {
            -7.784894002430293E-03,
            -3.223964580411365E-01,
            -2.400758277161838E+00,
            -2.549732539343734E+00,
            4.374664141464968E+00,
            2.938163982698783E+00}
        Dim coeffQ2() As Double = {
            7.784695709041462E-03,
            3.224671290700398E-01,
            2.445134137142996E+00,
            3.754408661907416E+00}

        ' Define the break-points.
        Const Plow As Double = 0.02425
        ' Plow and Phigh are symmetric about 0.5, so the two tail branches mirror each other.
        Const Phigh As Double = 1 - Plow

        ' Rational minimax approximation for lower region
        If Math.Abs(p) < Plow Then
            ' For 0 < p < 0.02425 the rational function is evaluated in q = sqrt(-2 ln p), which
            ' grows as p approaches 0.
            Dim q As Double = Math.Sqrt(-2.0 * Math.Log(p))
            Return ((((((coeffP2(0) * q + coeffP2(1)) * q + coeffP2(2)) * q + coeffP2(3)) * q + coeffP2(4)) * q + coeffP2(5)) /
            ((((coeffQ2(0) * q + coeffQ2(1)) * q + coeffQ2(2)) * q + coeffQ2(3)) * q + 1.0))

            ' Rational minimax approximation for central region
        ElseIf Math.Abs(p) <= Phigh Then
            ' The central branch centres on 0.5, and its odd numerator is multiplied by q. For
            ' example, p = 0.5 gives q = 0 and so returns exactly 0.
            Dim q As Double = p - 0.5
            Dim r As Double = q * q
            Return (((((coeffP1(0) * r + coeffP1(1)) * r + coeffP1(2)) * r + coeffP1(3)) * r + coeffP1(4)) * r + coeffP1(5)) * q /
            (((((coeffQ1(0) * r + coeffQ1(1)) * r + coeffQ1(2)) * r + coeffQ1(3)) * r + coeffQ1(4)) * r + 1.0)

            ' Rational minimax approximation for upper region
        Else
            ' The upper tail reuses the lower-tail coefficients on 1 - p and negates the result,
            ' so NormSInv(1 - p) = -NormSInv(p).
            Dim q As Double = Math.Sqrt(-2.0 * Math.Log(1.0 - p))
            Return -(((((coeffP2(0) * q + coeffP2(1)) * q + coeffP2(2)) * q + coeffP2(3)) * q + coeffP2(4)) * q + coeffP2(5)) /
            ((((coeffQ2(0) * q + coeffQ2(1)) * q + coeffQ2(2)) * q + coeffQ2(3)) * q + 1.0)
        End If
    End Function
    Function validdecimal(ByVal intext As String, ByVal min As Double, ByVal max As Double, ByVal inclusive As Boolean) As Boolean
        Try
            If inclusive = True Then
                ' The non-short-circuit And evaluates Val even when the text is not numeric. For
                ' example, "5" with the range 0 to 5 passes when inclusive is True and fails when
                ' it is False.
                If IsNumeric(intext) And Val(intext) >= min And Val(intext) <= max Then
                    Return (True)
                Else : Return (False)
                End If
            Else
                If IsNumeric(intext) And Val(intext) > min And Val(intext) < max Then
                    Return (True)
                Else
                    Return (False)
                End If
            End If
        Catch
            Return (False)
        End Try

    End Function
    ''' <summary>
    ''' replaces the existing LX02_Randomizer set with a new set of randomized records
    ''' </summary>
    ''' <param name="_frm1">the target form to update progress bar</param>
    Public Sub RandomizeLX02(ByVal _frm1 As Form1)

        'purpose is to delete all records of LX02_randomizer and add a set of randomized records from LX02


        Dim connection As New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        Dim readCommand As OleDbCommand = connection.CreateCommand()
        ' The Open call sits outside the Try, so a connection failure propagates to the caller
        ' instead of reaching the message box.
        readCommand.Connection.Open()
        Dim writeCommand As OleDbCommand = connection.CreateCommand()
        Dim reader As OleDbDataReader
        Dim RandomNumber As Double
        Dim oRand As New Random
        _frm1.ProgressBar1.Value = 0


        Try
            ' All existing rows are deleted before any inserts. An error partway through therefore
            ' leaves the table holding only the rows written so far.
            readCommand.CommandText = "DELETE * FROM LX02_Randomizer"
            readCommand.ExecuteNonQuery()

            readCommand.CommandText = "SELECT * FROM LX02"


            reader = readCommand.ExecuteReader()
            _frm1.ProgressBar1.Minimum = 0
            ' The bar's upper bound comes from the number typed into TextBox1, not from the row
            ' count. Text that Val cannot read sets it to 0.
            _frm1.ProgressBar1.Maximum = Val(_frm1.TextBox1.Text)

            While reader.Read()
                _frm1.ProgressBar1.Increment(1)
                ' NextDouble yields a value in [0, 1) for each copied RecordID.
                RandomNumber = oRand.NextDouble()
                writeCommand.CommandText = "INSERT INTO LX02_Randomizer VALUES (?,?)"
                ' The placeholders are positional, so RecordID must be added before RandomNumber.
                ' Clearing the parameters each time keeps exactly two on the command.
                writeCommand.Parameters.Clear()
                writeCommand.Parameters.AddWithValue("RecordID", reader.Item("RecordID"))
                writeCommand.Parameters.AddWithValue("RandomNumber", RandomNumber)
                writeCommand.ExecuteNonQuery()
            End While
            reader.Close()

        Catch
            MsgBox("Unable to perform operation")
        End Try
        connection.Close()

    End Sub

#Region "LOGIN PROCESS"

    ''' <summary>
    ''' used to obtain mac address of host
    ''' </summary>
    Public Function getMacAddress() As String
        Try
            Dim sMacAddress As String = String.Empty
            Dim mc As Management.ManagementClass = New Management.ManagementClass("Win32_NetworkAdapterConfiguration")
            Dim moc As Management.ManagementObjectCollection = mc.GetInstances()
            For Each mo As Management.ManagementObject In moc
                ' Only the first IP-enabled adapter in the WMI enumeration order is taken. The
                ' function returns an empty string when no adapter qualifies or the query throws.
                If sMacAddress = String.Empty And CBool(mo.Properties("IPEnabled").Value) = True Then
                    sMacAddress = mo.Item("MacAddress").ToString
                End If
            Next
            Return sMacAddress
        Catch
            Return ("")
        End Try
    End Function


    ''' <summary>
    ''' Used to obtain cpu signature of host
    ''' </summary>
    ''' <returns>String</returns>
    Public Function getCPU_ID() As String
        Try
            Dim cpuSignature As String = String.Empty
            ' The value is the Signature property of the first disk drive that has one. A disk
            ' whose Signature is Nothing leaves the string empty, so the next disk is tried.
            Dim mc As Management.ManagementClass = New Management.ManagementClass("Win32_DiskDrive")
            Dim moc As Management.ManagementObjectCollection = mc.GetInstances()
            For Each mo As Management.ManagementObject In moc
                If cpuSignature = String.Empty Then
                    cpuSignature = mo.Item("Signature")
                End If
            Next
            Return cpuSignature
        Catch
            Return ("")
        End Try
    End Function
    ''' <summary>
    ''' Used to obtain unique machine ID of host
    ''' </summary>
    ''' <returns>ClientID (Hex) of host format: XXXXXXXX</returns>
    Public Function getClientID() As String
        Dim FSO, d As Object
        Dim disk_serial As Integer
        FSO = CreateObject("Scripting.FileSystemObject")
        ' The drive queried is the one holding the current directory, so the result depends on the
        ' working directory at call time.
        d = FSO.GetDrive(FSO.GetDriveName(CurDir))

        With d
            If .IsReady Then disk_serial = .SerialNumber Else disk_serial = -1
        End With
        ' A drive that is not ready gives -1, which Hex renders as "FFFFFFFF". Hex does not pad
        ' with leading zeros, so a serial of 255 yields "FF".
        Return Hex(disk_serial).ToString
    End Function

#End Region

End Module
