' Stand-in for the Infragistics controls (Infragistics.Win.Misc): only what BarraSuperior uses.
Namespace Infragistics.Win.Misc

    ''' <summary>
    ''' A Windows Forms button that paints its Appearance: the back colour, and the background
    ''' image (the disabled one while disabled) stretched over its face.
    ''' </summary>
    Public Class UltraButton
        Inherits Button

        Private appearanceValue As New Appearance

        Public Property ButtonStyle As UIElementButtonStyle
        Public Property UseOsThemes As DefaultableBoolean

        Public Property Appearance As Appearance
            Get
                Return appearanceValue
            End Get
            Set(ByVal value As Appearance)
                appearanceValue = value
                BackColor = value.BackColor
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim image As Image = If(Enabled, appearanceValue.ImageBackground, appearanceValue.ImageBackgroundDisabled)
            If image IsNot Nothing Then e.Graphics.DrawImage(image, Rectangle.Inflate(ClientRectangle, -2, -2))
        End Sub
    End Class

    Public Enum GroupBoxBorderStyle
        Rectangular3D
    End Enum

    ''' <summary>
    ''' A container that paints its Appearance's back colour inside a 3D border.
    ''' </summary>
    Public Class UltraGroupBox
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property Appearance As New Appearance
        Public Property BorderStyle As GroupBoxBorderStyle

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using brush As New SolidBrush(Appearance.BackColor)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, Border3DStyle.Etched)
            MyBase.OnPaint(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
