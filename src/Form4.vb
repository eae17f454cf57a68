Imports System.Data.OleDb

''' <summary>
''' Dialog that checks, decodes and stores a subscription key, then closes the parent form so the
''' new subscription applies on next launch.
''' </summary>
Public Class Form4
    Private _form1 As Form1   'instance of parent form to get variables from parent

    'subroutine to close the form if the user clicks on the x in the upper right corner of the window
    'this subroutine gets called on dispose of the form
    Private Sub Form4_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'set control variable to allow opening of the form again
        Form1.frm4open = False
    End Sub

    Sub New(ByVal Inst As Form1)
        InitializeComponent()
        'set the instance of the form
        _form1 = Inst
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The decrypted key reads type-expiration-organization, e.g. "PREMIUM-12/31/2030-Org-Name"
        ' gives PREMIUM, "12/31/2030" and "Org-Name", so the date itself cannot contain dashes.
        Dim LicInfo As String, LicType As String, LicExp As String, LicOrg As String
        Dim dbConn1 As OleDbConnection
        Dim SQLcmd1 As OleDbCommand

        ' A missing separator or an unparsable date raises an error here, and the Catch shows it
        ' before anything is written.
        Try
            'check that there are values in the required key fields
            If TextBox1.Text.Length > 1 And InStr(TextBox1.Text, "-") > 0 Then
                'if the license_key field has a value then and the license key passes the integrity check then process it for type of license and expiration date
                'get the value of the license_key field as a "string" variable
                LicInfo = TextBox1.Text

                'confirm that the license key has integrity using a key hash and the client id
                'get the first section of the key to examine the id
                If Encryption.GetHash(getClientID()) <> Mid(LicInfo, 1, InStr(LicInfo, " -") - 1) Then
                    'if the client id does not match, then show an error and quit
                    MsgBox("Subscription key fails integrity check for this client id")
                    TextBox1.SelectAll()
                    Exit Sub
                Else
                    'client id is good, so decrypt the key and continue with processing
                End If

                ' The full entered text, hash section included, is what gets decrypted.
                LicInfo = Encryption.DecryptLicenseKey(getClientID, TextBox1.Text)
            Else
                'if the license key is not legit then show an error and quit
                MsgBox("Subscription key is blank or it is not properly formatted")
                Exit Sub
            End If
            'get the license type and expiration info out of the license key using MID and INSTR . . license type starts at position 1 and is delimited by a dash
            'extract the value from the first section
            LicType = Mid(LicInfo, 1, InStr(1, LicInfo, "-") - 1)

            'the possible license options 
            If InStr("BASIC-PLUS-PREMIUM", LicType) = 0 Then
                'if the type of the key is not BASIC, PLUS or PREMIUM then error out
                MsgBox("Subscription key is not valid")
                TextBox1.SelectAll()
                Exit Sub
            End If

            'Else if the type is one of the possibilities above then continue processing
            'get the rest of the value by eliminating the first section after the first dash in the noted string and redefine the noted string
            LicInfo = Mid(LicInfo, InStr(LicInfo, "-") + 1, Len(LicInfo))

            'get the license expiration date, which is the first substring up to the dash
            LicExp = Mid(LicInfo, 1, InStr(LicInfo, "-") - 1)

            'verify that the current date is not greater than the license expiration date
            If Now > CDate(LicExp) Then
                'license is expired
                MsgBox("Subscription key is expired or has an invalid date")
                TextBox1.SelectAll()
                Exit Sub
            Else
                'passed all the tests so extract the name of the org from the license key . . . really not important
                LicInfo = Mid(LicInfo, InStr(LicInfo, "-") + 1, Len(LicInfo))
                ' Everything after the second dash is kept, so organization names may contain
                ' dashes.
                LicOrg = LicInfo

            End If

        Catch ex As Exception
            'got an error - report it and quit
            MsgBox("There was an error processing the subscription key. Error message: " & ex.Message)
            Exit Sub
        End Try

        ' This point is reached only after every check passed, since each failure exits the Sub.
        dbConn1 = New OleDbConnection(My.Settings.MLT_2_beConnectionString)
        SQLcmd1 = dbConn1.CreateCommand()
        'try to modify the database
        Try
            SQLcmd1.Connection.Open()
            'delete any records from the license table
            SQLcmd1.CommandText = "DELETE FROM License"
            ' Clearing the table first keeps a single license row.
            SQLcmd1.ExecuteNonQuery()
            'insert the new values
            SQLcmd1.CommandText = "INSERT INTO License (License_key, License_type, Expiration, Customer_name) VALUES (?, ?, ?, ?)"
            ' OleDb parameters are bound by position, not name, so this order must match the ?
            ' placeholders.
            SQLcmd1.Parameters.AddWithValue("@License_key", TextBox1.Text)
            SQLcmd1.Parameters.AddWithValue("@License_type", LicType)
            SQLcmd1.Parameters.AddWithValue("@Expiration", LicExp)
            SQLcmd1.Parameters.AddWithValue("@Customer_name", LicOrg)
            SQLcmd1.ExecuteNonQuery()
            dbConn1.Close()

            MsgBox("Success!" & ControlChars.CrLf & ControlChars.CrLf & _
                   "Subscription type: " & LicType & ControlChars.CrLf & _
                   "Expiration: " & LicExp & ControlChars.CrLf & _
                   "Subscriber Organization: " & LicOrg & ControlChars.CrLf & ControlChars.CrLf & _
                   "The program will now close. The change will take effect on next launch.")
            ' The parent form is closed only after a successful insert.
            _form1.Close()
        Catch ex As Exception
            MsgBox("There was an error updating the subscription. Error message: " & ex.Message)
        End Try

    End Sub

End Class
