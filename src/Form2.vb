''' <summary>
''' Form that subscribes to KryptonLabel3's Paint event but draws nothing extra when it fires.
''' </summary>
Public Class Form2

    Private Sub KryptonLabel3_Paint(sender As Object, e As PaintEventArgs) Handles KryptonLabel3.Paint

    End Sub
End Class
