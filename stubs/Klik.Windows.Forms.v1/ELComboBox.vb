' Stands in for Klik.Windows.Forms.v1.EntryLib.ELComboBox, ELListBoxItem and ELListBoxSelectionStyles:
' a WinForms ComboBox the user types into or picks from. Its items are ELListBoxItems, listed by their
' Description (or Value when there is none); picking one makes Text that item's Value, which is what
' the program reads. Setting Text to "" clears the pick, so the same item can be picked again.

Namespace Klik.Windows.Forms.v1.EntryLib

    Public Class ELListBoxItem
        Public Property Description As String = ""
        Public Property Value As String = ""

        Public Overrides Function ToString() As String
            Return If(String.IsNullOrEmpty(Description), Value, Description)
        End Function
    End Class

    ' The look of a drop-down item when hot-tracked or selected.
    Public Class ELListBoxItemStyle
        Public ReadOnly Property BorderStyle As New BorderSettings
    End Class

    Public Class ELListBoxSelectionStyles
        Public ReadOnly Property HotTrackStyle As New ELListBoxItemStyle
        Public ReadOnly Property SelectedStyle As New ELListBoxItemStyle
    End Class

    ' The look of the drop-down button.
    Public Class ELComboBoxButtonStyle
        Public Property Office2007Scheme As Office2007Schemes
    End Class

    ' The edit box: its font and colour are the combo box's own.
    Public Class ELComboBoxEditBoxStyle
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Office2007Scheme As Office2007Schemes
        Public ReadOnly Property BorderStyle As New BorderSettings

        Public Property Font As Font
            Get
                Return owner.Font
            End Get
            Set(ByVal value As Font)
                owner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return owner.ForeColor
            End Get
            Set(ByVal value As Color)
                owner.ForeColor = value
            End Set
        End Property
    End Class

    Public Class ELComboBox
        Inherits ComboBox
        Implements ISupportInitialize

        Public Sub New()
            EditBoxStyle = New ELComboBoxEditBoxStyle(Me)
        End Sub

        Public ReadOnly Property ButtonStyle As New ELComboBoxButtonStyle
        Public ReadOnly Property CaptionStyle As New CaptionSettings(Nothing)
        Public ReadOnly Property EditBoxStyle As ELComboBoxEditBoxStyle
        Public ReadOnly Property DropDownBackgroundStyle As New PaintStyle
        Public Property DropDownBorderColor As Color
        Public Property DropDownItemOffice2007Scheme As Office2007Schemes
        Public Property DropDownItemSelectionStyle As New ELListBoxSelectionStyles
        Public Property CheckedDisplaySeparator As Char = ","c

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                If String.IsNullOrEmpty(value) AndAlso SelectedIndex <> -1 Then SelectedIndex = -1
                MyBase.Text = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim item As ELListBoxItem = TryCast(SelectedItem, ELListBoxItem)
            If item IsNot Nothing Then MyBase.Text = item.Value
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
