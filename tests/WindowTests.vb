<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds Form2, Form4 or Form5 directly and checks it without calling Show, and key
''' presses go through Keyboard.Press.
''' </summary>
Public Class WindowTests

    <Fact>
    Sub HelpShowsItsTextAndIconFromResources()
        Dim resources As New ComponentModel.ComponentResourceManager(GetType(Form2))
        Using help As New Form2
            ' The resource key names Values.Text, which writes through to the label's own Text.
            Assert.Equal(resources.GetString("KryptonLabel3.Values.Text"), help.KryptonLabel3.Text)
            Assert.Contains("Dual World", help.KryptonLabel3.Text)
            ' Only the icon sizes are compared, not the Icon objects themselves.
            Assert.Equal(CType(resources.GetObject("$this.Icon"), Drawing.Icon).Size, help.Icon.Size)
        End Using
    End Sub

    <Fact>
    Sub PrivateBrowsingNavigatesOnlyOnEnterExactlyAsTyped()
        Using privateWindow As New Form4
            ' The leading and trailing spaces show that the address is passed on without trimming.
            privateWindow.TextBox1.Text = " example.org/a b "
            Keyboard.Press(privateWindow.TextBox1, Keys.A)
            Assert.Equal("", privateWindow.GeckoWebBrowser1.Text)
            Keyboard.Press(privateWindow.TextBox1, Keys.Enter)
            Assert.Equal(" example.org/a b ", privateWindow.GeckoWebBrowser1.Text)
        End Using
    End Sub

    <Fact>
    Sub DualWorldBoxesEachMoveOnlyTheirOwnView()
        Using dual As New Form5
            dual.TextBox1.Text = "left.example"
            dual.TextBox2.Text = "right.example"
            Keyboard.Press(dual.TextBox1, Keys.Enter)
            Assert.Equal("left.example", dual.GeckoWebBrowser1.Text)
            ' The right view stays empty until its own box receives Enter.
            Assert.Equal("", dual.GeckoWebBrowser2.Text)
            Keyboard.Press(dual.TextBox2, Keys.Enter)
            Assert.Equal("right.example", dual.GeckoWebBrowser2.Text)
            Assert.Equal("left.example", dual.GeckoWebBrowser1.Text)
        End Using
    End Sub
End Class
