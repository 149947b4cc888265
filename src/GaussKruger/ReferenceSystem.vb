' Holds an ellipsoid catalogue in one module-level group, together with the types XmlSerializer
' reads it into. An Ellipsoid built by its two-radius constructor computes its derived quantities
' from the radii. A deserialized Ellipsoid instead receives each stored value through its property
' setters. GeographicPoint is a separate immutable value that pairs a name with latitude,
' longitude and height.
Imports System.Xml.Serialization

Namespace GaussKruger
Public Module ReferenceSystem

    ''' <summary>
    ''' Starts as an empty Group whose Ellipsoids array is Nothing, so readers must check for
    ''' Nothing before iterating.
    ''' </summary>
    Public EllipsoidsGroup As Group = New Group

#Region " XML Configuration classes "
    <XmlRoot("Ellipsoids")>
    Public Class Group
        ''' <summary>
        ''' Each repeated Ellipsoid element directly under the Ellipsoids root becomes one array
        ''' entry, with no wrapping element.
        ''' </summary>
        <XmlElement("Ellipsoid")>
        Public Ellipsoids() As Ellipsoid
    End Class
#End Region

    Public Class Ellipsoid

        Private ellipsoid_name As String
        Private semi_major_axis As Double
        Private semi_minor_axis As Double
        Private radius_of_curvature As Double
        Private first_eccentricity As Double
        Private first_eccentricity_squared As Double
        Private second_eccentricity_squared As Double


        ''' <summary>
        ''' XmlSerializer needs this public parameterless constructor. It leaves every field at its
        ''' default, and values then come only from the XML elements, with nothing recomputed.
        ''' </summary>
        Public Sub New()
            ' Used by XmlSerializer
        End Sub

        Public Sub New(strName As String, dblEquatorialRadius As Double, _
                       dblPolarRadius As Double)
            ellipsoid_name = strName
            semi_major_axis = dblEquatorialRadius
            semi_minor_axis = dblPolarRadius
            ' Polar radius of curvature a²/b: for a=5, b=4 this is 25/4 = 6.25. A zero polar
            ' radius gives Infinity rather than an exception, because the arithmetic is on Double.
            radius_of_curvature = semi_major_axis ^ 2 / semi_minor_axis
            ' For a=5, b=4 this is Sqrt(1 - 16/25) = 0.6. A polar radius larger than the
            ' equatorial one makes the root's argument negative and the result NaN.
            first_eccentricity = Math.Sqrt(1 - semi_minor_axis ^ 2 / semi_major_axis ^ 2)
            ' Equals FirstEccentricity squared, written as (a²-b²)/a²: 9/25 = 0.36 for a=5, b=4.
            first_eccentricity_squared = (semi_major_axis ^ 2 - semi_minor_axis ^ 2) / semi_major_axis ^ 2
            ' a=5, b=4 gives 9/16 = 0.5625.
            second_eccentricity_squared = (semi_major_axis ^ 2 - semi_minor_axis ^ 2) / semi_minor_axis ^ 2
        End Sub


        <XmlElement("Name")>
        Public Property Name() As String
            Get
                Return ellipsoid_name
            End Get
            Set(ByVal value As String)
                ellipsoid_name = value
            End Set
        End Property

        ''' <summary>
        ''' Setting a radius here does not update the derived properties, which keep whatever the
        ''' constructor or deserialization assigned.
        ''' </summary>
        <XmlElement("EquatorialRadius")>
        Public Property SemiMajorAxis() As Double
            Get
                Return semi_major_axis
            End Get
            Set(ByVal value As Double)
                semi_major_axis = value
            End Set
        End Property

        <XmlElement("PolarRadius")>
        Public Property SemiMinorAxis() As Double
            Get
                Return semi_minor_axis
            End Get
            Set(ByVal value As Double)
                semi_minor_axis = value
            End Set
        End Property

        <XmlElement("RadiusOfCurvature")>
        Public Property RadiusOfCurvature() As Double
            Get
                Return radius_of_curvature
            End Get
            Set(ByVal value As Double)
                radius_of_curvature = value
            End Set
        End Property

        <XmlElement("FirstEccentricity")>
        Public Property FirstEccentricity() As Double
            Get
                Return first_eccentricity
            End Get
            Set(ByVal value As Double)
                first_eccentricity = value
            End Set
        End Property

        <XmlElement("FirstEccentricitySquared")>
        Public Property FirstEccentricitySquared() As Double
            Get
                Return first_eccentricity_squared
            End Get
            Set(ByVal value As Double)
                first_eccentricity_squared = value
            End Set
        End Property

        <XmlElement("SecondEccentricitySquared")>
        Public Property SecondEccentricitySquared() As Double
            Get
                Return second_eccentricity_squared
            End Get
            Set(ByVal value As Double)
                second_eccentricity_squared = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Immutable once constructed; the structure's default value has a Nothing name and zero
    ''' coordinates.
    ''' </summary>
    Public Structure GeographicPoint
        Private _name As String
        Private _latitude As Double
        Private _longitude As Double
        Private _height As Double

        Public Sub New(strName As String, dblLatitude As Double, _
                       dblLongitude As Double, dblHeight As Double)
            _name = strName
            _latitude = dblLatitude
            _longitude = dblLongitude
            _height = dblHeight
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property

        Public ReadOnly Property Latitude() As Double
            Get
                Return _latitude
            End Get
        End Property

        Public ReadOnly Property Longitude() As Double
            Get
                Return _longitude
            End Get
        End Property

        Public ReadOnly Property Height() As Double
            Get
                Return _height
            End Get
        End Property

    End Structure


End Module
End Namespace
