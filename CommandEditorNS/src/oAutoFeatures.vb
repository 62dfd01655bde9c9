''' <summary>
''' Binary serialization of this list also serializes every oAutoFeature it holds, so each element
''' type must be serializable too.
''' </summary>
<Serializable()>
Public Class oAutoFeatures
    Inherits List(Of oAutoFeature)

#Region "Constructors"
    ' Summary:
    '     Initializes a new instance of the System.Collections.Generic.List`1 class that
    '     is empty and has the default initial capacity.
    Public Sub New()
        MyBase.New()
    End Sub

    ' Summary:
    '     Initializes a new instance of the System.Collections.Generic.List`1 class that
    '     contains elements copied from the specified collection and has sufficient capacity
    '     to accommodate the number of elements copied.
    '
    ' Parameters:
    '   collection:
    '     The collection whose elements are copied to the new list.
    '
    ' Exceptions:
    '   T:System.ArgumentNullException:
    '     collection is null.
    Public Sub New(ByVal collection As System.Collections.Generic.ICollection(Of oAutoFeature))
        ' Later adds or removes on the source collection do not show up in this list.
        MyBase.New(collection)
    End Sub
#End Region

End Class
