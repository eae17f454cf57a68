''' <summary>
''' Builds and reads license keys. GenerateLicenseKey joins three parts: the MD5 hex digest of the
''' client ID, then " -", then the subscription type, expiry and organization. Those last three are
''' joined by "-", XORed against the client ID and written as hex. DecryptLicenseKey takes the text
''' after the first " -" and reverses that XOR with the client ID, so both calls need the same
''' ClientID. XOREncryption and XORDecryption must keep the same key-index formula to round-trip.
''' </summary>
Module Encryption
    Public Function GenerateLicenseKey(ClientID As String, subscription_type As String, subscription_exp As String, organization As String) As String

        Dim licensekey As String
        licensekey = GetHash(ClientID)
        licensekey = licensekey + " -" + XOREncryption(ClientID, subscription_type + "-" + subscription_exp + "-" + organization)
        Return licensekey

    End Function

    Public Function DecryptLicenseKey(ClientID As String, licensekey As String) As String

        ' Mid starts two characters past the " -" separator, and the length Len(licensekey) simply
        ' runs to the end of the key.
        Return XORDecryption(ClientID, Mid(licensekey, InStr(1, licensekey, " -") + 2, Len(licensekey)))

    End Function

    Public Function GetHash(ByVal theInput As String) As String

        Using hasher As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim dbytes As Byte() = hasher.ComputeHash(System.Text.Encoding.UTF8.GetBytes(theInput))
            Dim sBuilder As New System.Text.StringBuilder()
            For n As Integer = 0 To dbytes.Length - 1
                ' "X2" writes each byte as two uppercase hex digits, so the 16-byte hash always
                ' becomes 32 characters.
                sBuilder.Append(dbytes(n).ToString("X2"))
            Next n
            Return sBuilder.ToString()
        End Using
    End Function

    Public Function XORDecryption(ByVal CodeKey As String, ByVal DataIn As String) As String
        Dim lonDataPtr As Long
        Dim strDataOut As String
        Dim bytDataIn As Integer
        Dim bytTempKey As Integer

        strDataOut = ""

        For lonDataPtr = 1 To Len(DataIn) / 2
            bytDataIn = Val("&H" & Mid(DataIn, 2 * lonDataPtr - 1, 2))
            ' The key index matches XOREncryption's formula; with a three-character key, data
            ' positions 1, 2, 3 use key characters 2, 3, 1.
            bytTempKey = Asc(Mid(CodeKey, lonDataPtr Mod Len(CodeKey) + 1, 1))
            strDataOut = strDataOut + Chr(bytDataIn Xor bytTempKey)
        Next
        XORDecryption = strDataOut
    End Function

    Public Function XOREncryption(ByVal CodeKey As String, ByVal DataIn As String) As String
        Dim lonDataPtr As Long
        Dim strDataOut As String
        Dim bytDataIn As Integer
        Dim bytTempKey As Integer
        Dim bytDataOUT As Integer
        Dim strHexDataOut As String

        lonDataPtr = 1
        strDataOut = ""
        Do While lonDataPtr <= Len(DataIn)
            bytDataIn = Asc(Mid(DataIn, lonDataPtr, 1))
            bytTempKey = Asc(Mid(CodeKey, lonDataPtr Mod Len(CodeKey) + 1, 1))
            bytDataOUT = bytDataIn Xor bytTempKey
            strHexDataOut = Hex(bytDataOUT)
            ' Padding keeps every byte at two hex characters, which XORDecryption relies on when
            ' it reads the text in pairs.
            If Len(strHexDataOut) = 1 Then strHexDataOut = "0" + strHexDataOut
            strDataOut = strDataOut + strHexDataOut
            lonDataPtr = lonDataPtr + 1
        Loop
        XOREncryption = strDataOut
    End Function

End Module
