''' <summary>
''' Salted PBKDF2 (HMAC-SHA256) hashes of the account passwords. Account.Password holds
''' "PBKDF2$salt$hash", both parts in Base64.
''' </summary>
Friend Module PasswordHash
    Private Const Prefix As String = "PBKDF2$"
    Private Const Iterations As Integer = 100000

    Friend Function Hash(password As String) As String
        Dim salt(15) As Byte
        Using random As Security.Cryptography.RandomNumberGenerator = Security.Cryptography.RandomNumberGenerator.Create()
            random.GetBytes(salt)
        End Using
        Return Prefix & Convert.ToBase64String(salt) & "$" & Convert.ToBase64String(Derive(password, salt))
    End Function

    ''' <summary>
    ''' Whether the typed password is the one stored. A stored value without the prefix is a password
    ''' that an earlier version kept as it was typed, and is compared as it stands.
    ''' </summary>
    Friend Function Matches(password As String, stored As String) As Boolean
        If stored Is Nothing OrElse Not stored.StartsWith(Prefix) Then Return password = stored
        Dim parts() As String = stored.Split("$"c)
        Dim expected() As Byte = Convert.FromBase64String(parts(2))
        Dim actual() As Byte = Derive(password, Convert.FromBase64String(parts(1)))
        ' Every byte is compared, so the time taken tells nothing of where they differ.
        Dim difference As Integer = expected.Length Xor actual.Length
        For i As Integer = 0 To Math.Min(expected.Length, actual.Length) - 1
            difference = difference Or (expected(i) Xor actual(i))
        Next
        Return difference = 0
    End Function

    Private Function Derive(password As String, salt() As Byte) As Byte()
        Using pbkdf2 As New Security.Cryptography.Rfc2898DeriveBytes(If(password, ""), salt, Iterations, Security.Cryptography.HashAlgorithmName.SHA256)
            Return pbkdf2.GetBytes(32)
        End Using
    End Function
End Module
