' The program's windows, reached through their default instances as the program reaches them.
Public Class FormsTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default instance is used, so MAIN's FormClosed handler closes this same
    ''' disclaimer object.
    ''' </summary>
    Private ReadOnly Disclaimer As DisclaimerForm = My.Forms.DisclaimerForm
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Disclaimer.Show()
        Directory.CreateDirectory(Path.Combine(Folder, "sub"))
        ' Two .txt files, one nested in sub, and one .log file, so a .txt clean should delete 2
        ' files and keep 1.
        For Each name As String In {"a.txt", Path.Combine("sub", "b.txt"), "c.log"}
            File.WriteAllText(Path.Combine(Folder, name), "")
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' A snapshot list is taken because disposing a form changes OpenForms while it is being
        ' enumerated.
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Dispose()
        Next
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Clicks the disclaimer's continue button before filling in MAIN, the same path a user takes.
    ''' </summary>
    Private Function Clean(folderText As String, extension As String) As MAIN
        Disclaimer.entrer.PerformClick()
        Dim main As MAIN = My.Forms.MAIN
        main.FolderBox.Text = folderText
        main.ExtensionBox.Text = extension
        main.DeleteButton.PerformClick()
        Return main
    End Function

    <Fact>
    Public Sub DisclaimerOpensWithLogoAndIcon()
        Assert.True(Disclaimer.Visible)
        Assert.NotNull(Disclaimer.PictureBox1.BackgroundImage)
        Assert.NotNull(Disclaimer.Icon)
    End Sub

    <Fact>
    Public Sub CopyPutsTheAddressOnTheClipboard()
        Disclaimer.CopyButton.PerformClick()
        Assert.Equal("SAMPLE.BUSINESS@mail.example", Clipboard.GetText())
        Assert.Equal("Copied", Disclaimer.CopyButton.Text)
    End Sub

    <Fact>
    Public Sub ContinueHidesTheDisclaimerAndShowsMain()
        Disclaimer.entrer.PerformClick()
        Assert.False(Disclaimer.Visible)
        Assert.True(My.Forms.MAIN.Visible)
    End Sub

    <Fact>
    Public Sub DeleteRemovesOnlyTheFilesOfTheExtension()
        Dim main As MAIN = Clean(Folder, ".txt")
        Assert.False(File.Exists(Path.Combine(Folder, "a.txt")))
        Assert.False(File.Exists(Path.Combine(Folder, "sub", "b.txt")))
        Assert.True(File.Exists(Path.Combine(Folder, "c.log")))
        Assert.Equal("2 file(s) deleted.", main.ResultLabel.Text)
    End Sub

    <Fact>
    Public Sub EmptyExtensionOrMissingFolderDeletesNothing()
        ' A single space trims to empty, so the extension becomes just a dot and the first guard
        ' returns.
        Dim main As MAIN = Clean(Folder, " ")
        Assert.Equal("Enter the extension of the files to delete.", main.ResultLabel.Text)
        ' "txt" without a dot becomes ".txt" and passes the extension check, so the missing folder
        ' is what stops it here.
        Clean(Path.Combine(Folder, "missing"), "txt")
        Assert.Equal("The folder does not exist.", main.ResultLabel.Text)
        ' Neither call deleted anything, so all three files are still there.
        Assert.Equal(3, Directory.GetFiles(Folder, "*", SearchOption.AllDirectories).Length)
    End Sub

    <Fact>
    Public Sub ClosingMainLeavesNoFormOpen()
        Disclaimer.entrer.PerformClick()
        My.Forms.MAIN.Close()
        ' Closing MAIN runs its FormClosed handler, which closes the hidden disclaimer too.
        Assert.Empty(Application.OpenForms)
    End Sub
End Class
