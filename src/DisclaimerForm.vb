''' <summary>
''' Startup disclaimer window: each link label opens its own text through the shell, the enter
''' button swaps this form for MAIN, and a copy button puts a fixed contact string on the clipboard.
''' </summary>
Public Class DisclaimerForm

    Private Sub CONTRA_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles CONTRA.LinkClicked
        ' The label's visible text is the target, so editing that text changes what opens.
        Process.Start(Me.CONTRA.Text)
    End Sub

    Private Sub UPWORK_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles UPWORK.LinkClicked
        Process.Start(Me.UPWORK.Text)
    End Sub

    Private Sub FREELANCER_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles FREELANCER.LinkClicked
        Process.Start(Me.FREELANCER.Text)
    End Sub

    Private Sub GITHUB_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles GITHUB.LinkClicked
        Process.Start(Me.GITHUB.Text)
    End Sub

    Private Sub entrer_Click(sender As Object, e As EventArgs) Handles entrer.Click
        ' Hiding rather than closing keeps this form's instance alive.
        Me.Hide()
        MAIN.Show()
    End Sub

    Private Sub CopyButton_Click(sender As Object, e As EventArgs) Handles CopyButton.Click
        Clipboard.SetText("SAMPLE.BUSINESS@mail.example")
        ' The button label changes only if reading the clipboard back returns the string just
        ' written.
        If Clipboard.GetText = "SAMPLE.BUSINESS@mail.example" Then
            CopyButton.Text = "Copied"
        End If
    End Sub

    Private Sub DisclaimerForm_Leave(sender As Object, e As EventArgs) Handles MyBase.Leave
        Me.Close()
        Stop
    End Sub


End Class
