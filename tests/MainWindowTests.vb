''' <summary>
''' These tests check that startup makes Form1 the main form with settings saved on exit. They also
''' check that only Enter in the address box navigates and records history, and that each button
''' opens exactly one window of the expected type. Opens compares the OpenForms count before and
''' after a click, then closes the new window so the next button starts from the same count.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Sub StartMakesForm1TheMainFormAndSavesSettingsOnExit()
        Dim app As New My.MyApplication
        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm is protected and is called by reflection, so MainForm is set without
        ' running the application's message loop.
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim mainForm = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app)
        Assert.IsType(Of Form1)(mainForm)
        Assert.True(app.SaveMySettingsOnExit)
        CType(mainForm, Form).Dispose()
    End Sub

    <Fact>
    Sub EnterInTheAddressBoxNavigatesAndAddsTheAddressToHistory()
        My.Settings.History = Nothing
        Using main As New Form1
            main.TextBox1.Text = "example.org/a b"
            ' A key other than Enter must leave the view empty and History untouched.
            Keyboard.Press(main.TextBox1, Keys.B)
            Assert.Equal("", main.GeckoWebBrowser1.Text)
            Keyboard.Press(main.TextBox1, Keys.Enter)
            Assert.Equal("example.org/a b", main.GeckoWebBrowser1.Text)
            Assert.Equal({"example.org/a b"}, My.Settings.History.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Sub EachButtonOpensItsWindow()
        Using main As New Form1
            main.Show()
            Assert.Equal(GetType(Form6), Opens(main.KryptonButton1))
            Assert.Equal(GetType(Form4), Opens(main.KryptonButton2))
            Assert.Equal(GetType(Form5), Opens(main.KryptonButton3))
            Assert.Equal(GetType(Form2), Opens(main.KryptonButton4))
        End Using
    End Sub

    Private Shared Function Opens(ByVal button As Button) As Type
        Dim count = Application.OpenForms.Count
        button.PerformClick()
        Assert.Equal(count + 1, Application.OpenForms.Count)
        ' With only main open, count is 1, so the new window is read at index 1.
        Dim opened = Application.OpenForms(count)
        opened.Close()
        Return opened.GetType()
    End Function
End Class
