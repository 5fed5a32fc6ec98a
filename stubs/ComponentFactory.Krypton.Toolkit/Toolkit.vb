' Stands in for the Krypton Toolkit, which no registry here serves: only the members that MCC calls, on plain Windows Forms.
' Palette, border style and alignment values only change the look, so they are kept and not drawn.

Public Enum PaletteMode
    Office2010Blue
End Enum

Public Enum PaletteBorderStyle
    InputControlStandalone
End Enum

Public Enum PaletteRelativeAlign
    Center
    Far
End Enum

Public Class KryptonForm
    Inherits Form
End Class

Public Class KryptonManager
    Inherits Component

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Property PaletteMode As PaletteMode

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A real ListBox, filling this control, which the caller reaches as ListBox.</summary>
Public Class KryptonListBox
    Inherits Control

    Public ReadOnly Property ListBox As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False}
    Public Property PaletteMode As PaletteMode
    Public Property BorderStyle As PaletteBorderStyle

    Public Sub New()
        Controls.Add(ListBox)
    End Sub

    Public ReadOnly Property Items As ListBox.ObjectCollection
        Get
            Return ListBox.Items
        End Get
    End Property

    Public ReadOnly Property SelectedIndex As Integer
        Get
            Return ListBox.SelectedIndex
        End Get
    End Property
End Class

Public Class KryptonButton
    Inherits Button

    Public Property PaletteMode As PaletteMode
    Public ReadOnly Property StateCommon As New ButtonStateCommon
    Public ReadOnly Property Values As ButtonValues

    Public Sub New()
        Values = New ButtonValues(Me)
    End Sub
End Class

''' <summary>What a KryptonButton shows: its text and its image.</summary>
Public Class ButtonValues
    Private ReadOnly _button As Button

    Friend Sub New(button As Button)
        _button = button
    End Sub

    Public Property Text As String
        Get
            Return _button.Text
        End Get
        Set(value As String)
            _button.Text = value
        End Set
    End Property

    Public Property Image As Image
        Get
            Return _button.Image
        End Get
        Set(value As Image)
            _button.Image = value
        End Set
    End Property
End Class

Public Class ButtonStateCommon
    Public ReadOnly Property Content As New ButtonContent
End Class

Public Class ButtonContent
    Public ReadOnly Property Image As New ContentImageAlign
    Public ReadOnly Property ShortText As New ContentTextAlign
End Class

Public Class ContentImageAlign
    Public Property ImageH As PaletteRelativeAlign
    Public Property ImageV As PaletteRelativeAlign
End Class

Public Class ContentTextAlign
    Public Property TextH As PaletteRelativeAlign
    Public Property TextV As PaletteRelativeAlign
End Class
