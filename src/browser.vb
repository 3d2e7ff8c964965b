Public Class browser
    Private Sub browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim session As New isession()
        ' MdiParent must be set before Show, and it works only because this form sets
        ' IsMdiContainer; otherwise the assignment throws.
        session.MdiParent = Me 'sets form as MDI parent
        session.WebBrowser1.Navigate("http://www.homepage.example/") 'navigates to webpage
        session.Show()
    End Sub

    Private Sub NavigationPane1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub NavigationPanePanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MetroAppButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Me.Close() 'close application event
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        ' Relies on the shell opening the .cpl file, which Process.Start does by default on .NET
        ' Framework.
        System.Diagnostics.Process.Start("inetcpl.cpl") ' command to open Internet control panel
    End Sub

    ''' <summary>
    ''' Every click opens a new child window, so repeated clicks with the same address give
    ''' duplicate windows.
    ''' </summary>
    Private Sub ButtonX19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX19.Click
        Dim session As New isession()
        session.MdiParent = Me 'sets form as MDI parent
        session.WebBrowser1.Navigate(Me.TextBoxX2.Text) 'navigates to webpage
        session.Show()
    End Sub

    Private Sub TextBoxX2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBoxX2.KeyDown
        ' Repeats the Go button's steps, so both paths must be changed together.
        If e.KeyCode = Keys.Enter Then 'if the Enter Key is pressed
            Dim session As New isession()
            session.MdiParent = Me 'sets form as MDI parent
            session.WebBrowser1.Navigate(Me.TextBoxX2.Text) 'navigates to webpage
            session.Show()
        End If
    End Sub

    Private Sub TextBoxX2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX2.TextChanged

    End Sub
End Class
