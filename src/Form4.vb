''' <summary>
''' Loads whatever TextBox1 holds into GeckoWebBrowser1 only when Enter is pressed, so typing alone
''' never starts navigation; the text is passed exactly as typed.
''' </summary>
Public Class Form4

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            GeckoWebBrowser1.Navigate(TextBox1.Text)
        End If
    End Sub
End Class
