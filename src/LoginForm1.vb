Imports System.Security
Imports System.Text
Imports System.Security.Cryptography
Imports System.io

''' <summary>
''' Checks a typed user name and password against the single account held in application settings.
''' The salt and the password are joined, converted to UTF-16 bytes, hashed with SHA-1,
''' Base64-encoded and compared with the stored hash. On a match Form2 is shown; in every case this
''' form then closes.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If IsValidNameAndPassword(UsernameTextBox.Text, PasswordTextBox.Text) Then
            Form2.Show()
            Me.Close()
        Else
            MsgBox("The username and password pair is incorrect.", MsgBoxStyle.Exclamation)
            ' A failed attempt also closes the form, so there is no second try here.
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Function IsValidNameAndPassword(ByVal username As String, ByVal password As String) As Boolean

        Dim enteredPW As String
        Dim thePassword As String
        Dim gotSalt As String
        Dim saltyPassword As String
        Dim saltyBytes() As Byte
        Dim shaCryptoProv As SHA1CryptoServiceProvider
        Dim saltedHashedBytes() As Byte

        thePassword = GetHashedPassword(username)
        gotSalt = GetSalt(username)
        ' Only the password's leading and trailing spaces are trimmed; inner spaces still count.
        saltyPassword = gotSalt + Trim(password)
        saltyBytes = System.Text.Encoding.Unicode.GetBytes(saltyPassword)
        shaCryptoProv = New System.Security.Cryptography.SHA1CryptoServiceProvider
        saltedHashedBytes = shaCryptoProv.ComputeHash(saltyBytes)
        shaCryptoProv.Dispose()
        enteredPW = System.Convert.ToBase64String(saltedHashedBytes)
        ' An unknown user gets an empty salt and an empty stored hash, and the Base64 text of a
        ' SHA-1 digest is never empty, so this comparison fails.
        Return (enteredPW = thePassword)

    End Function

    ' In this example, the app returns a password appropriate to 
    ' the user name that was sent to it.
    Private Function GetHashedPassword(ByVal username As String) As String
        ' The typed name is trimmed and lowercased but the stored name is not, so a match needs
        ' use to be stored in lowercase.
        If Trim(username).ToLower = My.Settings.use Then
            Return My.Settings.hshdpw
        Else
            Return ""
        End If
    End Function

    Private Function GetSalt(ByVal username As String) As String
        If Trim(username).ToLower = My.Settings.use Then
            ' The salt is sugar followed by spice; reversing them changes the hash and no password
            ' would match.
            Return My.Settings.sugar + My.Settings.spice
        Else
            Return ""
        End If
    End Function

End Class
