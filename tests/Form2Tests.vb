Imports System.Windows.Forms
Imports uTorrent_Regulator
Imports Xunit

''' <summary>
''' Drives LoginForm1 through its own controls and checks when the advanced settings form opens and
''' when a refusal is shown instead.
''' </summary>
Public Class Form2Tests

    ''' <summary>
    ''' Set by the timer in SendLogin when it finds and closes a form other than LoginForm1 and
    ''' Form2.
    ''' </summary>
    Private refused As Boolean
    Private Shared ReadOnly Settings As uTorrent_Regulator.My.MySettings = uTorrent_Regulator.My.MySettings.Default

    Public Sub New()
        Settings.use = "tester"
        Settings.sugar = "salt1"
        Settings.spice = "salt2"
        ' The stored hash is the Base64 SHA-1 of the UTF-16 bytes of the two salts followed by
        ' "right", so "right" is the password the tests treat as correct.
        Dim hash = New System.Security.Cryptography.SHA1CryptoServiceProvider().ComputeHash(System.Text.Encoding.Unicode.GetBytes("salt1salt2right"))
        Settings.hshdpw = System.Convert.ToBase64String(hash)
    End Sub

    ' Logs in through LoginForm1's own text boxes and OK button; a refusal's message box is closed.
    Private Function SendLogin(ByVal username As String, ByVal password As String) As LoginForm1
        Dim login As New LoginForm1
        login.Show()
        login.UsernameTextBox.Text = username
        login.PasswordTextBox.Text = password
        ' A Windows Forms timer ticks on the UI thread, so it can still fire while a modal box
        ' blocks the OK click below.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each form As Form In Application.OpenForms
                                        If Not TypeOf form Is LoginForm1 AndAlso Not TypeOf form Is Form2 Then
                                            refused = True
                                            form.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        closer.Start()
        ' Returns only after the click handler finishes, which includes closing any refusal box.
        login.OK.PerformClick()
        closer.Dispose()
        Return login
    End Function

    <Fact>
    Public Sub RightPairOpensAdvancedSettingsAndClosesLogin()
        ' Padding and upper case in the user name are still expected to match "tester".
        Dim login = SendLogin(" TESTER ", "right")
        ' Single fails if no Form2 or more than one Form2 is open.
        Dim advanced = Application.OpenForms.OfType(Of Form2)().Single()
        Assert.Same(Settings, advanced.PropertyGrid1.SelectedObject)
        Assert.Equal("Advanced settings", advanced.Text)
        Assert.True(login.IsDisposed)
        Assert.False(refused)
        ' Closed so the refusal cases, which require that no Form2 is open, are not affected.
        advanced.Close()
    End Sub

    ''' <summary>
    ''' Covers a wrong password, a wrong user name and an empty password.
    ''' </summary>
    <Theory>
    <InlineData("tester", "wrong")>
    <InlineData("other", "right")>
    <InlineData("tester", "")>
    Public Sub WrongPairIsRefusedWithoutAdvancedSettings(ByVal username As String, ByVal password As String)
        Dim login = SendLogin(username, password)
        Assert.True(refused)
        Assert.True(login.IsDisposed)
        Assert.Empty(Application.OpenForms.OfType(Of Form2)())
    End Sub

End Class
