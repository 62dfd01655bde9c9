''' <summary>
''' One auto feature; serializable, so an oAutoFeatures holding it goes through binary serialization.
''' </summary>
<Serializable()>
Public Class oAutoFeature
End Class
