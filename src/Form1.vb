''' <summary>
''' Drives a WebBrowser control from two buttons: one loads a fixed search page with the search box
''' text as its query, and the other loads the address box text as typed.
''' </summary>
Public Class Form1

    Private Sub SearchBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBtn.Click

        ' Escaping keeps spaces and ampersands inside the q value, so "a b&c" is sent as
        ' "a%20b%26c" rather than splitting into a second parameter.
        WebBrowser1.Navigate("www.homepage-finder.example/search?q=" & Uri.EscapeDataString(TextBox1.Text))

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub



    Private Sub GoBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBtn.Click

        ' The address text goes to Navigate unchanged, with no escaping or checking.
        WebBrowser1.Navigate(addressTxt.Text)

    End Sub

    Private Sub addressTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addressTxt.TextChanged

    End Sub
End Class
