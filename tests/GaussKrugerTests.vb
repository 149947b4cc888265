Imports QUAVITRO.EarthModel

Public Class GaussKrugerTests

    ''' <summary>
    ''' Edges lie at -1.5 + 3k for 3° zones and 6k for 6° zones; a longitude on an edge
    ''' belongs to the zone west of it.
    ''' </summary>
    <Theory>
    <InlineData(3, 25.5, 8, 24)>
    <InlineData(6, 24.0, 4, 21)>
    Public Sub ALongitudeOnAZoneEdgeStaysInTheLowerZone(zoneType As Integer, longitude As Double, zone As Integer, longitudeOfOrigin As Integer)
        Dim projection As New QUAVITRO.CoordinateReferenceSystem.Projected.GaussKruger(zoneType, New Ellipsoid("WGS 84", 6378137, 6356752.314245))
        Dim north, east, convergence, scale As Double
        Dim origin As Decimal
        Dim actualZone As Integer

        projection.Transform(42, longitude, north, east, convergence, scale, origin, actualZone)

        Assert.Equal(zone, actualZone)
        Assert.Equal(CDec(longitudeOfOrigin), origin)
        Assert.Equal(zone, Math.Floor(east / 1000000.0))
    End Sub

    <Fact>
    Public Sub EllipsoidsHoldTheSquaredSecondEccentricity()
        Assert.Equal(0.5625, New Ellipsoid("a5b4", 5, 4).SecondEccentricitySquared, 12)
        Assert.Equal(0.5625, New GaussKruger.ReferenceSystem.Ellipsoid("a5b4", 5, 4).SecondEccentricitySquared, 12)
    End Sub
End Class
