''' <summary>
''' The main window sends the address box's text unchanged to the browser view when Enter is pressed
''' and appends the same text to the History setting. The collection is created on the first entry.
''' Each of the four buttons shows one other window: Form6, Form4, Form5 or Form2.
''' </summary>
Public Class Form1

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' Only Enter navigates; the address goes to Navigate exactly as typed, and into History.
        If e.KeyCode = Keys.Enter Then
            GeckoWebBrowser1.Navigate(TextBox1.Text)
            ' History stays Nothing until an entry has been saved, so calling Add without this
            ' check would fail.
            If My.Settings.History Is Nothing Then
                My.Settings.History = New System.Collections.Specialized.StringCollection
            End If
            ' Duplicates are kept, so typing the same address twice adds it twice.
            My.Settings.History.Add(TextBox1.Text)
        End If
    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        Form6.Show()
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Form4.Show()
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Form5.Show()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Form2.Show()
    End Sub
End Class
