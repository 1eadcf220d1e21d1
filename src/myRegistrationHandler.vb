''' <summary>
''' Checks a registration code against the name it was issued for.
''' </summary>
Module myRegistrationHandler

    ''' <summary>
    ''' True only when the code is the one derived from the name by a one-way hash.
    ''' Sets IS_PROGRAM_REGISTERED to the result.
    ''' </summary>
    Public Function myValidateCode(ByVal code As String, ByVal name As String) As Boolean
        Dim hash As Byte() = Security.Cryptography.SHA256.Create().ComputeHash(Text.Encoding.UTF8.GetBytes(My.Settings.AppTitle & name))
        IS_PROGRAM_REGISTERED = (code = BitConverter.ToString(hash, 0, 8))
        Return IS_PROGRAM_REGISTERED
    End Function
End Module
