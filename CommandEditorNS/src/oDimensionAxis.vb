''' <summary>
''' One dimension axis; serializable, so an oDimensions holding it goes through binary serialization.
''' </summary>
<Serializable>
Public Class oDimensionAxis
End Class
