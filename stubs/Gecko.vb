' Plain stand-in for Skybound.Gecko.GeckoWebBrowser: a browser engine is not rebuilt here.
' Navigate takes the address exactly as given and shows it in the view, so that a person
' looking at the window, and a test, can see where the view was sent.
Namespace Global.Skybound.Gecko

    Public Class GeckoWebBrowser
        Inherits Label

        Public Sub New()
            UseMnemonic = False
            BackColor = System.Drawing.Color.White
        End Sub

        Public Sub Navigate(ByVal url As String)
            Text = url
        End Sub
    End Class
End Namespace
