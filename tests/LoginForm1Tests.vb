Imports System.Windows.Forms
Imports uTorrent_Regulator
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, because the form tests share Application.OpenForms and the default
''' settings instance.
''' </summary>
Public Class LoginForm1Tests

    <Fact>
    Public Sub OpensWithItsImagesAndCancelClosesIt()
        Dim login As New LoginForm1
        login.Show()
        Assert.NotNull(login.LogoPictureBox.Image)
        Assert.NotNull(login.BackgroundImage)
        ' Cancel is expected to close and dispose the form.
        login.Cancel.PerformClick()
        Assert.True(login.IsDisposed)
    End Sub

End Class
