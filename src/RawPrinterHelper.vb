Imports System.IO

'sends raw printer data (ZPL label strings or files) to a named printer through the system
'spooler, here CUPS: lp -d printername -o raw file.  The bytes go to the printer unchanged.
'Any failure (no such printer, lp failing or missing) throws, for the caller to report.
Public Class RawPrinterHelper

    'sends a file's contents to the printer unchanged
    Public Shared Function SendFileToPrinter(ByVal szPrinterName As String, ByVal szFileName As String) As Boolean
        Dim lp As New Process()
        Dim errortext As String

        lp.StartInfo.FileName = "lp"
        lp.StartInfo.Arguments = "-d """ & szPrinterName & """ -o raw -- """ & szFileName & """"
        lp.StartInfo.UseShellExecute = False
        lp.StartInfo.RedirectStandardOutput = True
        lp.StartInfo.RedirectStandardError = True
        lp.Start()
        lp.StandardOutput.ReadToEnd()
        errortext = lp.StandardError.ReadToEnd()
        lp.WaitForExit()

        If lp.ExitCode <> 0 Then
            Throw New Exception("Printing to " & szPrinterName & " failed: " & errortext.Trim())
        End If
        Return True
    End Function

    'sends a string to the printer as its ANSI bytes, through a temporary file
    Public Shared Function SendStringToPrinter(ByVal szPrinterName As String, ByVal szString As String) As Boolean
        Dim tempfile As String = Path.GetTempFileName()
        Try
            File.WriteAllBytes(tempfile, System.Text.Encoding.Default.GetBytes(szString))
            Return SendFileToPrinter(szPrinterName, tempfile)
        Finally
            File.Delete(tempfile)
        End Try
    End Function

End Class
