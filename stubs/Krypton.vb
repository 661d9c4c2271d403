' Small working replacement for ComponentFactory.Krypton.Toolkit, which no registry here serves:
' KryptonLabel and KryptonButton are a plain Windows Forms label and button, and Values.Text is
' the text shown on the control.
Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Class ControlValues
        Private ReadOnly owner As Control

        Friend Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text() As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonLabel
        Inherits Label

        Public ReadOnly Property Values() As New ControlValues(Me)
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values() As New ControlValues(Me)
    End Class
End Namespace
