Public Class MAIN

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        ' The extension may be typed with or without its leading dot.
        Dim extension As String = "." & ExtensionBox.Text.Trim().TrimStart("."c)
        If extension = "." Then
            ResultLabel.Text = "Enter the extension of the files to delete."
            Return
        End If
        If Not IO.Directory.Exists(FolderBox.Text) Then
            ResultLabel.Text = "The folder does not exist."
            Return
        End If
        Dim deleted As Integer = 0
        For Each file As String In IO.Directory.GetFiles(FolderBox.Text, "*", IO.SearchOption.AllDirectories)
            If String.Equals(IO.Path.GetExtension(file), extension, StringComparison.OrdinalIgnoreCase) Then
                IO.File.Delete(file)
                deleted += 1
            End If
        Next
        ResultLabel.Text = deleted & " file(s) deleted."
    End Sub

    Private Sub MAIN_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' The disclaimer, only hidden, is the main form: closing it ends the program.
        DisclaimerForm.Close()
    End Sub
End Class
