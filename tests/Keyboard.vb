' Raises a control's KeyDown event as a key press does, so that the form's own Handles wiring runs.
Module Keyboard
    Sub Press(ByVal box As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(box, {New KeyEventArgs(key)})
    End Sub
End Module
