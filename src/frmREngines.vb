''' <summary>
''' Dialog whose result callers read from selectedREngine after it closes: confirming or
''' double-clicking an entry stores its one-based position, and the other button stores 0.
''' </summary>
Public Class frmREngines
    Private _selectedREngine As Integer

    Public ReadOnly Property selectedREngine As Integer
        Get
            Return _selectedREngine
        End Get
    End Property

    Private Sub frmREngines_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double-click is raised by the inner ListBox, so it is wired up here at load rather than
        ' with Handles.
        AddHandler KryptonListBox1.ListBox.DoubleClick, AddressOf ListBox_DoubleClick
    End Sub

    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        _selectedREngine = 0
        Me.Close()

    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        ' With nothing selected, SelectedIndex is -1, so this also gives 0, the same as the other
        ' button.
        _selectedREngine = KryptonListBox1.SelectedIndex + 1
        Me.Close()
    End Sub

    Private Sub ListBox_DoubleClick(sender As Object, e As EventArgs)
        _selectedREngine = KryptonListBox1.SelectedIndex + 1
        Me.Close()
    End Sub
End Class
