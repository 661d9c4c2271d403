''' <summary>
''' Loads the saved address history into a list box when the form opens, and a button empties that
''' displayed list.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If History is Nothing the loop is skipped and the list stays empty; otherwise entries
        ' appear in the collection's stored order.
        If My.Settings.History IsNot Nothing Then
            For Each address As String In My.Settings.History
                ListBox1.Items.Add(address)
            Next
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Empties only this list; the saved My.Settings History collection is not changed here.
        ListBox1.Items.Clear()
    End Sub
End Class
