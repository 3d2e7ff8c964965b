' Hosts a WebBrowser control inside a DotNetBar form and wires the toolbar items to its
' navigation, print and stop commands. The text box drives navigation through either the Enter key
' or a button, and both pass its raw text to Navigate. Browser events flow back the other way:
' ProgressChanged moves the progress bar and status label during a load, and DocumentCompleted
' marks the label DONE and copies the page title into the window caption.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Metro

Public Class isession


    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Runs after each completed document, so the label and caption reflect the latest page
        ' loaded.
        LabelItem1.Text = "DONE"
        Me.Text = "iSession - " & WebBrowser1.DocumentTitle
    End Sub

    Private Sub WebBrowser1_FileDownload(ByVal sender As Object, ByVal e As System.EventArgs) Handles WebBrowser1.FileDownload

    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        Dim iProgress As Integer = CInt(e.CurrentProgress)
        Dim iProgressMax As Integer = CInt(e.MaximumProgress)
        ' Zero or negative progress only resets the bar, leaving the label showing DONE or its
        ' last percentage.
        If iProgress <= 0 Then
            ProgressBarItem1.Value = 0
        Else
            ' Scales the loaded fraction to the bar's range, e.g. 50 of 200 with Maximum 100 gives
            ' 25; Math.Min caps the value if progress runs past the reported maximum, or that maximum is 0.
            ProgressBarItem1.Value = Convert.ToInt32(Math.Min(ProgressBarItem1.Maximum, Math.Floor(ProgressBarItem1.Maximum * (iProgress / iProgressMax))))
            LabelItem1.Text = ProgressBarItem1.Value & "% DONE"
        End If
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        WebBrowser1.Print()
    End Sub

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        WebBrowser1.Navigate(TextBoxItem1.Text)
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        WebBrowser1.GoHome()
    End Sub

    Private Sub TextBoxItem1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxItem1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter navigates the same way as ButtonItem5, using the text exactly as typed.
            WebBrowser1.Navigate(TextBoxItem1.Text)
        End If
    End Sub

    Private Sub SwitchButtonItem1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SwitchButtonItem1.ValueChanged
        ' The switch changes only the control's visibility; navigation and toolbar commands still
        ' go to the same browser either way.
        If SwitchButtonItem1.Value = True Then
            WebBrowser1.Show()
        ElseIf SwitchButtonItem1.Value = False Then
            WebBrowser1.Hide()
        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        WebBrowser1.Stop()
    End Sub

    Private Sub isession_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
