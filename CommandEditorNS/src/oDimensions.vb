''' <summary>
''' Serializable list of oDimensionAxis items, created empty or filled with the elements of a given
''' collection.
''' </summary>
<Serializable>
Public Class oDimensions
    Inherits List(Of oDimensionAxis)

#Region "Constructors"
    Public Sub New()
        MyBase.New()

    End Sub

    Public Sub New(collection As ICollection(Of oDimensionAxis))
        MyBase.New(collection)

    End Sub

#End Region

End Class
