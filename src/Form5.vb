''' <summary>
''' Drives two embedded Gecko browsers independently: Enter in TextBox1 navigates GeckoWebBrowser1
''' and Enter in TextBox2 navigates GeckoWebBrowser2, each using its own box's text as typed.
''' </summary>
Public Class Form5

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            GeckoWebBrowser1.Navigate(TextBox1.Text)
            
        End If
    End Sub

    Private Sub TextBox2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Enter Then
            GeckoWebBrowser2.Navigate(TextBox2.Text)

        End If
    End Sub
End Class
