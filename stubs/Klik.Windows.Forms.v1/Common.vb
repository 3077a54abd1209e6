' Stands in for Klik.Windows.Forms.v1.Common: the paint, border, text and image style settings and the
' enums the program's designers set on the Klik controls. A style object keeps what is set on it; the
' text, fore colour, font and alignment of a control's own TextStyle (and the image of its
' ForegroundImageStyle) are handed to the WinForms control underneath, the rest is drawn by WinForms.
Namespace Klik.Windows.Forms.v1.Common

    Public Enum Office2007Schemes
        Custom
        Blue
        Silver
        Black
        ColorTable2k714
        ACD
        News
    End Enum

    Public Enum PaintTypes
        Solid
        SolidColor
    End Enum

    Public Enum BorderShapes
        None
        Rectangle
        Square
        Curve
    End Enum

    Public Enum BorderTypes
        None
        DefaultBorder
        Solid
        OneColor
        Flat
        Rectangle
    End Enum

    Public Enum SmoothingModes
        AntiAlias
        HighQuality
    End Enum

    Public Enum ControlVisualStyles
        Classic
        Transparent
    End Enum

    ' A fill: FlashStyle, BackgroundStyle, DropDownBackgroundStyle.
    Public Class PaintStyle
        Public Property PaintType As PaintTypes
        Public Property SolidColor As Color
        Public Property GradientAngle As Single
    End Class

    ' The shape of each corner of a border.
    Public Class BorderShape
        Public Property TopLeft As BorderShapes
        Public Property TopRight As BorderShapes
        Public Property BottomLeft As BorderShapes
        Public Property BottomRight As BorderShapes
    End Class

    ' A control's BorderStyle.
    Public Class BorderSettings
        Public Property EdgeRadius As Integer
        Public Property SmoothingMode As SmoothingModes
        Public Property BorderType As BorderTypes
        Public ReadOnly Property BorderShape As New BorderShape
    End Class

    ' TextStyle: for a control's own text the values go to the control (owner); a caption keeps them,
    ' but for a group box's caption the text is the group box's Text (textOwner) and nothing else.
    Public Class TextSettings
        Private ReadOnly owner As Control
        Private ReadOnly textOwner As Control
        Private _text As String = ""
        Private _foreColor As Color
        Private _font As Font
        Private _textAlign As ContentAlignment = ContentAlignment.MiddleLeft

        Public Sub New(ByVal owner As Control, Optional ByVal textOwner As Control = Nothing)
            Me.owner = owner
            Me.textOwner = If(textOwner, owner)
        End Sub

        Public Property Text As String
            Get
                Return If(textOwner Is Nothing, _text, textOwner.Text)
            End Get
            Set(ByVal value As String)
                _text = value
                If textOwner IsNot Nothing Then textOwner.Text = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return If(owner Is Nothing, _foreColor, owner.ForeColor)
            End Get
            Set(ByVal value As Color)
                _foreColor = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return If(owner Is Nothing, _font, owner.Font)
            End Get
            Set(ByVal value As Font)
                _font = value
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property

        Public Property TextAlign As ContentAlignment
            Get
                Return _textAlign
            End Get
            Set(ByVal value As ContentAlignment)
                _textAlign = value
                If TypeOf owner Is Label Then DirectCast(owner, Label).TextAlign = value
                If TypeOf owner Is ButtonBase Then DirectCast(owner, ButtonBase).TextAlign = value
            End Set
        End Property
    End Class

    ' ForegroundImageStyle: the image and its alignment, given to a button or label owner.
    Public Class ImageSettings
        Private ReadOnly owner As Control
        Private _image As Image
        Private _imageAlign As ContentAlignment = ContentAlignment.MiddleCenter

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                If TypeOf owner Is ButtonBase Then DirectCast(owner, ButtonBase).Image = value
                If TypeOf owner Is Label Then DirectCast(owner, Label).Image = value
            End Set
        End Property

        Public Property ImageAlign As ContentAlignment
            Get
                Return _imageAlign
            End Get
            Set(ByVal value As ContentAlignment)
                _imageAlign = value
                If TypeOf owner Is ButtonBase Then DirectCast(owner, ButtonBase).ImageAlign = value
                If TypeOf owner Is Label Then DirectCast(owner, Label).ImageAlign = value
            End Set
        End Property
    End Class

    ' CaptionStyle: the caption strip of a combo box (size 0: none) or of a group box, whose Text it shows.
    Public Class CaptionSettings
        Public Sub New(ByVal textOwner As Control)
            TextStyle = New TextSettings(Nothing, textOwner)
        End Sub

        Public Property CaptionSize As Integer
        Public Property Size As Size
        Public Property Office2007Scheme As Office2007Schemes
        Public ReadOnly Property TextStyle As TextSettings
        Public ReadOnly Property FlashStyle As New PaintStyle
        Public ReadOnly Property BackgroundStyle As New PaintStyle
        Public ReadOnly Property BorderStyle As New BorderSettings
        Public ReadOnly Property ForegroundImageStyle As New ImageSettings(Nothing)
    End Class

End Namespace
