Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Xunit

Public Class CommandEditorTests

    <Fact>
    Public Sub MainWindowHoldsGridAndFeatureTypeTabs()
        Using form As New FrmMain()
            ' Find with False searches only the form's own Controls collection, not nested
            ' containers, and Single fails when no control or more than one control has that name.
            Assert.IsType(Of System.Windows.Forms.DataGridView)(form.Controls.Find("dgvDimensions", False).Single())
            Assert.IsType(Of System.Windows.Forms.TabControl)(form.Controls.Find("FeatureTypeTab", False).Single())
        End Using
    End Sub

    <Fact>
    Public Sub ListsComeBackFromBinarySerializationWithTheirElements()
        ' Each list gets two new elements, so the count checks after the round trip show whether
        ' any element was lost or added.
        Dim dimensions As oDimensions = RoundTrip(New oDimensions From {New oDimensionAxis(), New oDimensionAxis()})
        Dim features As oAutoFeatures = RoundTrip(New oAutoFeatures From {New oAutoFeature(), New oAutoFeature()})
        Assert.Equal(2, dimensions.Count)
        Assert.All(dimensions, Sub(axis) Assert.IsType(Of oDimensionAxis)(axis))
        Assert.Equal(2, features.Count)
        Assert.All(features, Sub(feature) Assert.IsType(Of oAutoFeature)(feature))
    End Sub

    Private Shared Function RoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            ' Rewinding is needed because Serialize leaves the position at the end of the stream,
            ' where Deserialize would find nothing to read.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function

End Class
