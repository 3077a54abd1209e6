' Stands in for the other Klik.Windows.Forms.v1.EntryLib controls the designers use, each the WinForms
' control it behaves like: ELButton (a Button), ELLabel (a Label), ELGroupBox (a GroupBox whose caption
' text is its Text), ELDivider (a line), ELDataGridView (a DataGridView), and DividerFadeStyles,
' DividerOrientations. TextStyle and ForegroundImageStyle reach the control's own text and image.
Namespace Klik.Windows.Forms.v1.EntryLib

    Public Enum DividerFadeStyles
        None
        Normal
        Middle
        Both
    End Enum

    Public Enum DividerOrientations
        Horizontal
        Vertical
    End Enum

    Public Class ELButton
        Inherits Button
        Implements ISupportInitialize

        Public Sub New()
            TextStyle = New TextSettings(Me)
            ForegroundImageStyle = New ImageSettings(Me)
        End Sub

        Public ReadOnly Property TextStyle As TextSettings
        Public ReadOnly Property ForegroundImageStyle As ImageSettings
        Public ReadOnly Property BorderStyle As New BorderSettings
        Public ReadOnly Property FlashStyle As New PaintStyle
        Public Property Office2007Scheme As Office2007Schemes
        Public Property DropDownArrowColor As Color

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ELLabel
        Inherits Label
        Implements ISupportInitialize

        Public Sub New()
            TextStyle = New TextSettings(Me)
            ForegroundImageStyle = New ImageSettings(Me)
        End Sub

        Public ReadOnly Property TextStyle As TextSettings
        Public ReadOnly Property ForegroundImageStyle As ImageSettings
        Public Shadows ReadOnly Property BorderStyle As New BorderSettings
        Public Property FlashStyle As New PaintStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ELGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub New()
            CaptionStyle = New CaptionSettings(Me)
        End Sub

        Public ReadOnly Property CaptionStyle As CaptionSettings
        Public ReadOnly Property BackgroundStyle As New PaintStyle
        Public ReadOnly Property BorderStyle As New BorderSettings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A thin line across the middle of the control, horizontal or vertical.
    Public Class ELDivider
        Inherits Control
        Implements ISupportInitialize

        Private _lineColor As Color = SystemColors.ControlDark
        Private _orientation As DividerOrientations = DividerOrientations.Horizontal

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.Transparent
            TabStop = False
        End Sub

        Public Property FadeStyle As DividerFadeStyles
        Public Property VisualStyle As ControlVisualStyles

        Public Property LineColor As Color
            Get
                Return _lineColor
            End Get
            Set(ByVal value As Color)
                _lineColor = value
                Invalidate()
            End Set
        End Property

        Public Property Orientation As DividerOrientations
            Get
                Return _orientation
            End Get
            Set(ByVal value As DividerOrientations)
                _orientation = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using lapiz As New Pen(_lineColor)
                If _orientation = DividerOrientations.Vertical Then
                    e.Graphics.DrawLine(lapiz, Width \ 2, 0, Width \ 2, Height)
                Else
                    e.Graphics.DrawLine(lapiz, 0, Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ELDataGridView
        Inherits DataGridView

        Public ReadOnly Property BackgroundStyle As New PaintStyle
    End Class

End Namespace
