' Checks that SizeLocation.Get maps each SizeLocationType to its own preset and gives Nothing for
' a kind it lacks. It also checks that GetActive follows ActiveSizeLocation, and that an
' XMLSerialiser round trip keeps the active choice plus every preset's Location and Size.
Imports belvino.Gallanex
Imports belvino.Gallanex.fe23Utilities

Public Class GallanexTests
    ''' <summary>
    ''' Every preset gets a distinct point and size, so a swapped or dropped preset shows up as a
    ''' mismatch.
    ''' </summary>
    Private Shared Function Filled() As SizeLocation
        Return New SizeLocation With {
            .Max = New SizeLocationDetails With {.Location = New Point(0, 0), .Size = New Size(800, 600)},
            .Med = New SizeLocationDetails With {.Location = New Point(10, 20), .Size = New Size(400, 300)},
            .Min = New SizeLocationDetails With {.Location = New Point(30, 40), .Size = New Size(200, 150)}}
    End Function

    <Fact>
    Public Sub GetGivesEachPresetAndGetActiveTheActiveOne()
        Dim sizes = Filled()
        Assert.Same(sizes.Max, sizes.Get(SizeLocationType.Max))
        Assert.Same(sizes.Med, sizes.Get(SizeLocationType.Med))
        Assert.Same(sizes.Min, sizes.Get(SizeLocationType.Min))
        ' Get must give Nothing, not throw, for a kind it has no preset for.
        Assert.Null(sizes.Get(CType(7, SizeLocationType)))
        ' Before ActiveSizeLocation is set, GetActive must give the Max preset.
        Assert.Same(sizes.Max, sizes.GetActive())
        sizes.ActiveSizeLocation = SizeLocationType.Min
        Assert.Same(sizes.Min, sizes.GetActive())
    End Sub

    <Fact>
    Public Sub XmlRoundTripKeepsActiveChoiceLocationsAndSizes()
        Dim sizes = Filled()
        sizes.ActiveSizeLocation = SizeLocationType.Med
        Dim back = XMLSerialiser.Deserialise(Of SizeLocation)(XMLSerialiser.Serialise(sizes))
        Assert.Equal(SizeLocationType.Med, back.ActiveSizeLocation)
        For Each kind In {SizeLocationType.Max, SizeLocationType.Med, SizeLocationType.Min}
            Assert.Equal(sizes.Get(kind).Location, back.Get(kind).Location)
            Assert.Equal(sizes.Get(kind).Size, back.Get(kind).Size)
        Next
    End Sub
End Class
