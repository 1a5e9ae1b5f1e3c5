' Stand-in for the Infragistics WinForms controls (Infragistics.Win, Infragistics.Win.Misc), which
' no registry serves here: plain WinForms controls that take the settings the designers assign.
Namespace Infragistics.Win
    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        None
        Vertical
        Horizontal
    End Enum

    Public Enum TextTrimming
        None
        EllipsisCharacter
    End Enum

    Public Enum UIElementBorderStyle
        None
        Solid
    End Enum

    Public Enum HAlign
        [Default]
        Left
        Center
        Right
    End Enum

    Public Enum Alpha
        [Default]
        Opaque
        Transparent
    End Enum

    Public Enum ToolTipDisplayStyle
        [Default]
        BalloonTip
    End Enum

    Public Enum ToolTipImage
        None
        [Default]
    End Enum

    Public Class FontData
        Public Property BoldAsString As String
    End Class

    ''' <summary>How an element looks; the stand-in's controls apply its colours, bold text and image.</summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property BorderColor As Color
        Public Property BorderColor2 As Color
        Public Property BorderAlpha As Alpha
        Public Property ForeColor As Color
        Public Property TextTrimming As TextTrimming
        Public Property TextVAlignAsString As String
        Public Property TextHAlignAsString As String
        Public Property Image As Object
        Public Property ImageHAlign As HAlign
        Public ReadOnly Property FontData As New FontData

        ''' <summary>Gives a control the colours and boldness of this appearance.</summary>
        Friend Sub ApplyTo(ctl As Control)
            If BackColor.A = 255 Then ctl.BackColor = BackColor
            If ForeColor.A = 255 Then ctl.ForeColor = ForeColor
            If FontData.BoldAsString = "True" Then ctl.Font = New Font(ctl.Font, FontStyle.Bold)
        End Sub
    End Class

    ''' <summary>A part of a control, as the pointer finds it.</summary>
    Public Class UIElement
        Public Property ClipRect As Rectangle
        Public Property SelectableItem As Object
    End Class

    Public Class UIElementEventArgs
        Inherits EventArgs
        Public ReadOnly Property Element As UIElement

        Public Sub New(element As UIElement)
            Me.Element = element
        End Sub
    End Class
End Namespace

Namespace Infragistics.Win.Misc
    ''' <summary>Stand-in for Infragistics' UltraLabel: a label with an appearance and an outer border.</summary>
    Public Class UltraLabel
        Inherits Label
        Private mAppearance As New Appearance

        Public Property Appearance As Appearance
            Get
                Return mAppearance
            End Get
            Set(value As Appearance)
                mAppearance = value
                value.ApplyTo(Me)
                If value.TextVAlignAsString = "Middle" Then TextAlign = ContentAlignment.MiddleLeft
            End Set
        End Property

        Public Property BorderStyleOuter As UIElementBorderStyle
            Get
                Return If(BorderStyle = BorderStyle.None, UIElementBorderStyle.None, UIElementBorderStyle.Solid)
            End Get
            Set(value As UIElementBorderStyle)
                BorderStyle = If(value = UIElementBorderStyle.Solid, BorderStyle.FixedSingle, BorderStyle.None)
            End Set
        End Property
    End Class
End Namespace
