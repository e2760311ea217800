' Stand-in for the Krypton Toolkit (ComponentFactory.Krypton.Toolkit), which no registry here serves.
' Each control is the plain Windows Forms control of the same kind, with only what Form1 calls added.
Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As New ControlValues(Me)
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As New ControlValues(Me)
    End Class

    ' Values.Text is the control's own Text.
    Public Class ControlValues
        Private ReadOnly Owner As Control

        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        Public Property Text As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox
    End Class

End Namespace
