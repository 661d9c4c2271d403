''' <summary>
''' These tests check that Form6 lists the History entries when shown and stays empty when the
''' setting is Nothing. They also check that its first button clears only the list and leaves the
''' stored setting as it was, and that History survives a save at shutdown followed by a Reload.
''' </summary>
Public Class HistoryTests

    <Fact>
    Sub HistoryListsTheSavedEntriesAndClearEmptiesOnlyTheList()
        My.Settings.History = Nothing
        Using empty As New Form6
            empty.Show()
            Assert.Empty(empty.ListBox1.Items)
        End Using
        My.Settings.History = New Specialized.StringCollection From {"a.example", "b.example"}
        Using history As New Form6
            history.Show()
            Assert.Equal({"a.example", "b.example"}, history.ListBox1.Items.Cast(Of String)())
            history.KryptonButton1.PerformClick()
            Assert.Empty(history.ListBox1.Items)
            Assert.Equal({"a.example", "b.example"}, My.Settings.History.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Sub HistoryIsSavedAtShutdownAndReadBack()
        My.Settings.History = New Specialized.StringCollection From {"kept.example"}
        ' OnShutdown is protected, so reflection calls it. This runs the save-on-exit path without
        ' ending the test process.
        GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase) _
            .GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(My.Application, Nothing)
        ' Clearing the value in memory first means only a Reload from saved settings can make the
        ' assertion pass.
        My.Settings.History = Nothing
        My.Settings.Reload()
        Assert.Equal({"kept.example"}, My.Settings.History.Cast(Of String)())
    End Sub
End Class
