' Stand-in for the Infragistics controls (Infragistics.Win.UltraWinTabControl): only what BarraSuperior uses.
Namespace Infragistics.Win.UltraWinTabControl

    ''' <summary>
    ''' The page of a tab control: a plain panel.
    ''' </summary>
    Public Class UltraTabPageControl
        Inherits System.Windows.Forms.Panel
    End Class
End Namespace
