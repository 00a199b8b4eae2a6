' Stand-in for the ComponentFactory Krypton toolkit controls, which no package registry here serves.
' Each control is the plain Windows Forms control of its kind, with only the members that the
' forms use; Values.Text is the control's own text.
Namespace Global.ComponentFactory.Krypton.Toolkit

    Public Enum LabelStyle
        NormalPanel
    End Enum

    ''' <summary>The content values of a control: its Text is the owner's Text.</summary>
    Public Class ContentValues
        Private ReadOnly Owner As Control

        Public Sub New(ByVal owner As Control)
            Me.Owner = owner
        End Sub

        Public Property Text() As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class KryptonButton
        Inherits Button

        Public ReadOnly Property Values() As ContentValues
            Get
                Return New ContentValues(Me)
            End Get
        End Property
    End Class

    Public Class KryptonRadioButton
        Inherits RadioButton

        Public ReadOnly Property Values() As ContentValues
            Get
                Return New ContentValues(Me)
            End Get
        End Property
    End Class

    ''' <summary>A label that sizes itself to its text.</summary>
    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub

        Public Property LabelStyle() As LabelStyle

        Public ReadOnly Property Values() As ContentValues
            Get
                Return New ContentValues(Me)
            End Get
        End Property
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel

        Public ReadOnly Property Values() As ContentValues
            Get
                Return New ContentValues(Me)
            End Get
        End Property
    End Class

    Public Class KryptonWrapLabel
        Inherits Label
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonDataGridView
        Inherits DataGridView
    End Class

    Public Class KryptonRichTextBox
        Inherits RichTextBox
    End Class

End Namespace
