''' <summary>
''' Public class with no members of its own, so its instances carry only what Object provides.
''' </summary>
Public Class BarraRoot

End Class
