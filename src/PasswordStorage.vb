Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Wraps TripleDES so that a string password alone fixes both the key and the IV. The same password
''' always gives the same cipher, which lets MasterPassword decrypt a stored value by rebuilding
''' this object from the row's key string. Ciphertext is Base64 text of the encrypted UTF-16 bytes.
''' </summary>
Public Class tripleDES
    Private objDES As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal password As String)

        ' The salt comes from the password itself. MD5 of its UTF-16 bytes is 16 bytes (24 Base64
        ' characters), and the first 8 decoded bytes become the salt, so no salt has to be stored
        ' beside the ciphertext.
        Dim md5Hash As New MD5
        Dim result As String
        result = md5Hash.GenerateHash(password)

        Dim salt(7) As Byte
        Array.Copy(Convert.FromBase64String(result), salt, 8)

        ' This is PBKDF2 with 1000 iterations. The IV is read first and the key comes from the
        ' next 24 bytes of the same stream, so swapping the two GetBytes calls would change both
        ' and earlier ciphertext would no longer decrypt. A 24-byte key gives three-key TripleDES.
        Dim key As New Rfc2898DeriveBytes(password, salt, 1000)
        objDES.IV = key.GetBytes(8)
        objDES.Key = key.GetBytes(24)
    End Sub

    Public Function Encrypt(ByVal plaintext As String) As String
        Return Convert.ToBase64String(Transform(Encoding.Unicode.GetBytes(plaintext), objDES.CreateEncryptor))
    End Function

    ''' <summary>
    ''' Any failure, such as bad Base64 or a padding error from a wrong key, is swallowed and
    ''' returned as Nothing. MasterPassword's loops test for Nothing instead of catching exceptions.
    ''' </summary>
    Public Function Decrypt(ByVal enctext As String) As String
        Try
            Return Encoding.Unicode.GetString(Transform(Convert.FromBase64String(enctext), objDES.CreateDecryptor))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same as the string overload, but it takes the raw ciphertext bytes and skips Base64
    ''' decoding.
    ''' </summary>
    Public Function Decrypt(ByVal encText As Byte()) As String
        Try
            Return Encoding.Unicode.GetString(Transform(encText, objDES.CreateDecryptor))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class

''' <summary>
''' Uses the same password-derived scheme as tripleDES, but with Rijndael; MasterPassword uses it in
''' GeneratePassword to build the stored check value.
''' </summary>
Public Class Rijndael
    Private objRijn As New RijndaelManaged

    Public Sub New(ByVal password As String)

        Dim md5Hash As New MD5
        Dim result As String
        result = md5Hash.GenerateHash(password)

        Dim salt(8) As Byte
        Array.Copy(Convert.FromBase64String(result), salt, 8)

        Dim key As New Rfc2898DeriveBytes(password, salt, 1000)
        ' RijndaelManaged needs a 16-byte IV for its default 128-bit block, and the 24-byte key
        ' selects 192-bit keys. As in tripleDES, the IV is taken from the derived stream first.
        objRijn.IV = key.GetBytes(16)
        objRijn.Key = key.GetBytes(24)
    End Sub

    Public Function Encrypt(ByVal plaintext As String) As String
        Return Convert.ToBase64String(Transform(Encoding.Unicode.GetBytes(plaintext), objRijn.CreateEncryptor))
    End Function

    Public Function Decrypt(ByVal enctext As String) As String
        Try
            Return Encoding.Unicode.GetString(Transform(Convert.FromBase64String(enctext), objRijn.CreateDecryptor))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    Public Function Decrypt(ByVal encText As Byte()) As String
        Try
            Return Encoding.Unicode.GetString(Transform(encText, objRijn.CreateDecryptor))
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
End Class

''' <summary>
''' Both overloads return Base64 of the 16-byte digest, 24 characters long. The string overload
''' hashes UTF-16 bytes, so its result differs from a hash of the UTF-8 bytes of the same text.
''' </summary>
Public Class MD5
    Public Function GenerateHash(ByVal password As String) As String
        Dim objMD5 As New MD5CryptoServiceProvider
        Dim pwdBytes() As Byte
        pwdBytes = System.Text.Encoding.Unicode.GetBytes(password)
        Dim hashValue() As Byte
        hashValue = objMD5.ComputeHash(pwdBytes)
        Return System.Convert.ToBase64String(hashValue)
    End Function

    Public Function GenerateHash(ByVal password() As Byte) As String
        Dim objMD5 As New MD5CryptoServiceProvider
        Dim hashValue() As Byte
        hashValue = objMD5.ComputeHash(password)
        Return System.Convert.ToBase64String(hashValue)
    End Function
End Class

''' <summary>
''' Works like the MD5 class, but the 20-byte SHA-1 digest gives 28 Base64 characters. While a
''' master password is set, this text is appended to every row's key, so its exact format is part of
''' that key.
''' </summary>
Public Class SHA1
    Public Function GenerateHash(ByVal password As String) As String
        Dim objSHA1 As New SHA1CryptoServiceProvider
        Dim pwdBytes() As Byte
        pwdBytes = System.Text.Encoding.Unicode.GetBytes(password)
        Dim hashValue() As Byte
        hashValue = objSHA1.ComputeHash(pwdBytes)
        Return System.Convert.ToBase64String(hashValue)
    End Function

    Public Function GenerateHash(ByVal password() As Byte) As String
        Dim objSHA1 As New SHA1CryptoServiceProvider
        Dim hashValue() As Byte
        hashValue = objSHA1.ComputeHash(password)
        Return System.Convert.ToBase64String(hashValue)
    End Function
End Class

''' <summary>
''' Keeps each stored connection password encrypted under a key tied to the master password. With no
''' master password a row's key is PasswordKey(row) alone; with one it is PasswordKey(row) followed
''' by the SHA1 Base64 hash of the master password. Each method that sets, changes or clears the
''' master password decrypts every row with the old key and re-encrypts it with the new one.
''' </summary>
Public Class MasterPassword

    ''' <summary>
    ''' Holds the plain text of the master password in memory; a successful CheckPassword sets it,
    ''' as do the methods that set, change or clear the master password.
    ''' </summary>
    Private _Password As String
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            _Password = value
        End Set
    End Property

    ''' <summary>
    ''' Works because GeneratePassword is repeatable: the same text always yields the same string,
    ''' so string equality with the saved setting is enough. When the setting is Nothing, any
    ''' generated string differs and the check fails.
    ''' </summary>
    Public Function CheckPassword(ByVal enteredPassword As String) As Boolean
        Dim generatedPassword As String
        generatedPassword = GeneratePassword(enteredPassword)

        If String.Equals(generatedPassword, My.Settings.MasterPassword) Then
            ' Remembered so later key building has the master password; a failed check leaves the
            ' previous value untouched.
            Me.Password = enteredPassword
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Assumes no master password was in force before. Each row is decrypted with PasswordKey(row)
    ''' alone and re-encrypted with that key plus the SHA1 hash of mp.Password.
    ''' </summary>
    Public Sub SetMasterPassword(ByVal password As String)
        Me.Password = password
        My.Settings.MasterPassword = GeneratePassword(password)
        My.Settings.Save()

        Dim hash As New SHA1

        Dim pwd As String
        For Each row As DataRow In connectionsDB.Tables("RDPConnections").Select(Nothing, "Name ASC")
            ' Rows whose password is DBNull or empty are skipped, so they stay empty and are not
            ' turned into an encrypted empty string.
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row))
                ' A row that cannot be decrypted with the expected key has its password set to
                ' Nothing, so it is dropped rather than left under a key that no longer matches.
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                ' Marks the row Unchanged in its DataTable once the new value is written.
                row.AcceptChanges()
            End If
        Next

        ' The ICA, VNC and Folder loops repeat the RDP loop. A new table with stored passwords
        ' needs its own loop here and in the three methods below, plus a case in PasswordKey if
        ' its key column is not Server.
        For Each row As DataRow In connectionsDB.Tables("ICAConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("VNCConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("Folder").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        connectionsDB.AcceptChanges()

        SaveDatabase()
        MsgBox("The Master Password has been set.", MsgBoxStyle.Information, "Universal Desktop Client")
    End Sub

    Public Sub ChangeMasterPassword(ByVal newPassword As String)
        ' The old master password must be read before Password is overwritten, because it forms
        ' part of the decrypting key for every row.
        Dim current As String = Me.Password
        Me.Password = newPassword
        My.Settings.MasterPassword = GeneratePassword(Me.Password)
        My.Settings.Save()

        Dim hash As New SHA1

        Dim pwd As String
        For Each row As DataRow In connectionsDB.Tables("RDPConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                ' Decrypts with PasswordKey(row) plus the hash of the old password, then
                ' re-encrypts with the hash of mp.Password appended.
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("ICAConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("VNCConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("Folder").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row) & hash.GenerateHash(mp.Password))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        connectionsDB.AcceptChanges()

        SaveDatabase()
        MsgBox("The Master Password has been changed.", MsgBoxStyle.Information, "Universal Desktop Client")
    End Sub

    ''' <summary>
    ''' Unlike ClearMasterPassword, this needs no current password. It blanks every row's password
    ''' in all four tables, including empty ones, so nothing encrypted under the old key remains.
    ''' </summary>
    Public Sub ResetConnections()
        My.Settings.MasterPassword = Nothing
        My.Settings.Save()

        For Each row As DataRow In connectionsDB.Tables("RDPConnections").Select(Nothing, "Name ASC")
            row("password") = ""
            row.AcceptChanges()
        Next

        For Each row As DataRow In connectionsDB.Tables("ICAConnections").Select(Nothing, "Name ASC")
            row("password") = ""
            row.AcceptChanges()
        Next

        For Each row As DataRow In connectionsDB.Tables("VNCConnections").Select(Nothing, "Name ASC")
            row("password") = ""
            row.AcceptChanges()
        Next

        For Each row As DataRow In connectionsDB.Tables("Folder").Select(Nothing, "Name ASC")
            row("password") = ""
            row.AcceptChanges()
        Next

        connectionsDB.AcceptChanges()

        SaveDatabase()
        MsgBox("The Master Password has been removed and all stored passwords cleared.", MsgBoxStyle.Information, "Universal Desktop Client")
    End Sub

    ''' <summary>
    ''' Does the reverse of SetMasterPassword: rows are decrypted with the old hash suffix and
    ''' re-encrypted under PasswordKey(row) alone, the form SetMasterPassword expects to find.
    ''' </summary>
    Public Sub ClearMasterPassword()
        Dim current As String = Me.Password
        Me.Password = Nothing

        My.Settings.MasterPassword = Nothing
        My.Settings.Save()

        'Update each stored password with the new password
        Dim hash As New SHA1

        Dim pwd As String
        For Each row As DataRow In connectionsDB.Tables("RDPConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("ICAConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("VNCConnections").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        For Each row As DataRow In connectionsDB.Tables("Folder").Select(Nothing, "Name ASC")
            If Not IsDBNull(row("password")) AndAlso Not String.IsNullOrEmpty(row("Password").ToString) Then
                pwd = Decrypt(CType(row("password"), String), PasswordKey(row) & hash.GenerateHash(current))
                If pwd IsNot Nothing Then
                    row("password") = Encrypt(pwd, PasswordKey(row))
                Else
                    row("password") = Nothing
                End If
                row.AcceptChanges()
            End If
        Next

        connectionsDB.AcceptChanges()

        SaveDatabase()
		MsgBox("The Master Password has been cleared.", MsgBoxStyle.Information, "Universal Desktop Client")
    End Sub

    ''' <summary>
    ''' The SHA1 Base64 hash of the password serves as both the Rijndael password and the plaintext.
    ''' Because Rijndael derives salt, key and IV from that password, two calls with the same text
    ''' give identical strings, which CheckPassword relies on.
    ''' </summary>
    Private Function GeneratePassword(ByVal password As String) As String
        Dim sha1Hash As New SHA1

        Dim rijnHash As New Rijndael(sha1Hash.GenerateHash(password))
        Return rijnHash.Encrypt(sha1Hash.GenerateHash(password))
    End Function

    ''' <summary>
    ''' The key that a row's password is stored under before the master password's hash is added
    ''' to it: the one that its form and modMain's loaders use.
    ''' </summary>
    Private Function PasswordKey(ByVal row As DataRow) As String
        ' ICA rows that are not published apps, and RDP and VNC rows, fall through to Server.
        ' Editing the column a key comes from changes the key, so a password stored before the
        ' edit no longer decrypts.
        Select Case row.Table.TableName
            Case "Folder"
                Return row("Name")
            Case "ICAConnections"
                If row("IsPublishedApp") Then Return row("PublishedApplication")
        End Select
        Return row("Server")
    End Function

    ''' <summary>
    ''' A fresh tripleDES is built on every call, so each re-encrypted row runs the 1000-iteration
    ''' key derivation twice, once in Decrypt and once here.
    ''' </summary>
    Private Function Encrypt(ByVal value As String, ByVal key As String) As String
        'Encrypt the value using key
        Dim t As New tripleDES(key)
        Return t.Encrypt(value)
    End Function

    ''' <summary>
    ''' Returns Nothing when the key is wrong or the text is not valid Base64, because
    ''' tripleDES.Decrypt swallows the error.
    ''' </summary>
    Private Function Decrypt(ByVal value As String, ByVal key As String) As String
        'Decrypt the value using key
        Dim t As New tripleDES(key)
        Return t.Decrypt(value)
    End Function

End Class
