' Stand-in for Infragistics.Win (appearances, their enums, the scroll bar look and UltraLabel):
' a small replacement written for this program, holding only what its forms use.

Namespace Infragistics.Win

    ''' <summary>
    ''' The colours and font of a grid part or a label. The designer fills one in and then hands it
    ''' to the control, which applies what Windows Forms can show.
    ''' </summary>
    Public Class Appearance
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackGradientStyle As GradientStyle
        Public Property ForeColor As Color
        Public Property ForeColorDisabled As Color
        Public Property AlphaLevel As Short
        Public Property BorderAlpha As Alpha
        Public Property ThemedElementAlpha As Alpha
        Public Property TextVAlignAsString As String
        Public ReadOnly Property FontData As New FontData

        ''' <summary>
        ''' The font named by FontData, or Base when FontData names none.
        ''' </summary>
        Friend Function Font(ByVal Base As Font) As Font
            If FontData.Name = "" Then Return Base
            Return New Font(FontData.Name, If(FontData.SizeInPoints > 0, FontData.SizeInPoints, Base.SizeInPoints))
        End Function
    End Class

    Public Class FontData
        Public Property Name As String
        Public Property SizeInPoints As Single
    End Class

    Public Enum Alpha
        [Default]
        UseAlphaLevel
        Opaque
    End Enum

    Public Enum DefaultableBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum GradientStyle
        [Default]
        None
        Vertical
    End Enum

    Public Enum UIElementBorderStyle
        [Default]
        None
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    Public Class ScrollBarLook
        Public Property Appearance As Appearance
        Public Property AppearanceHorizontal As Appearance
        Public Property AppearanceVertical As Appearance
        Public Property ButtonAppearance As Appearance
        Public Property ButtonAppearanceHorizontal As Appearance
        Public Property ButtonAppearanceVertical As Appearance
    End Class

End Namespace

Namespace Infragistics.Win.Misc

    ''' <summary>
    ''' A Label that takes its colours from an Appearance.
    ''' </summary>
    Public Class UltraLabel
        Inherits Label

        Public Property Appearance As New Appearance

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            BackColor = Appearance.BackColor
            ForeColor = Appearance.ForeColor
            If Appearance.TextVAlignAsString = "Middle" Then TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

End Namespace
