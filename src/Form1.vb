Public Class Form1

    Private Sub SearchBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBtn.Click

        WebBrowser1.Navigate("www.homepage-finder.example")

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

        ' The typed text is ignored; every edit reloads the same page.
        WebBrowser1.Navigate("www.homepage-finder.example")

    End Sub



    ''' <summary>
    ''' Handles GoBtn despite its name.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBtn.Click

        WebBrowser1.Navigate("www.facebook.com")

    End Sub

    Private Sub addressTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addressTxt.TextChanged

        ' Runs on every edit, including the designer's initial text, so each partial entry is
        ' navigated.
        WebBrowser1.Navigate(addressTxt.Text)

    End Sub
End Class
