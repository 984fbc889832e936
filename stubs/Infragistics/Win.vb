' Stand-in for the Infragistics controls (Infragistics.Win): only what BarraSuperior uses.
Namespace Infragistics.Win

    ''' <summary>
    ''' The colours and images a control paints.
    ''' </summary>
    Public Class Appearance
        Public Property BackColor As System.Drawing.Color
        Public Property BackColor2 As System.Drawing.Color
        Public Property BackGradientStyle As GradientStyle
        Public Property ImageBackground As System.Drawing.Image
        Public Property ImageBackgroundDisabled As System.Drawing.Image
        Public Property ImageBackgroundStyle As ImageBackgroundStyle
        Public Property ImageHAlign As HAlign
    End Class

    Public Enum DefaultableBoolean
        [Default]
        [False]
    End Enum

    Public Enum UIElementButtonStyle
        WindowsVista
    End Enum

    Public Enum ImageBackgroundStyle
        Stretched
    End Enum

    Public Enum HAlign
        Center
    End Enum

    Public Enum GradientStyle
        Vertical
    End Enum
End Namespace
