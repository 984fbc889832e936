' Stand-in for the Infragistics controls (Infragistics.Win.UltraWinToolTip): only what BarraSuperior uses.
Namespace Infragistics.Win.UltraWinToolTip

    ''' <summary>
    ''' Shows each control's UltraToolTipInfo text on hover, through a Windows Forms ToolTip.
    ''' </summary>
    Public Class UltraToolTipManager
        Inherits ToolTip

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
            ShowAlways = True
        End Sub

        Public Property ContainingControl As ContainerControl

        Public Sub SetUltraToolTip(ByVal control As Control, ByVal info As UltraToolTipInfo)
            SetToolTip(control, info.ToolTipText)
        End Sub
    End Class

    Public Class UltraToolTipInfo
        Public Property ToolTipText As String
        Public Property Appearance As Appearance

        Public Sub New(ByVal toolTipText As String, ByVal toolTipImage As System.Drawing.Image, ByVal toolTipTitle As String, ByVal enabled As DefaultableBoolean)
            Me.ToolTipText = toolTipText
        End Sub
    End Class
End Namespace
