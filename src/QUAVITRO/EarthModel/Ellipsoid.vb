Imports System.Xml.Serialization
Imports System.Math

Namespace QUAVITRO.EarthModel
    ''' <summary>
    ''' Елипсоид
    ''' </summary>
    ''' <remarks></remarks>
    Public Class Ellipsoid
        ''' <summary>
        ''' Наименование на елипсоида
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("Name")>
        Public Property Name As String
            Get
                Return ellipsoidName
            End Get
            Set(ByVal value As String)
                ellipsoidName = value
            End Set
        End Property
        Private ellipsoidName As String

        ''' <summary>
        ''' Голяма полуос
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("EquatorialRadius")>
        Public Property SemiMajorAxis As Double
            Get
                ' Serialized as EquatorialRadius, and SemiMinorAxis as PolarRadius. Stored XML
                ' depends on these attribute strings, so renaming a property alone keeps existing
                ' files readable.
                Return ellipsoidSemiMajorAxis
            End Get
            Set(ByVal value As Double)
                ellipsoidSemiMajorAxis = value
            End Set
        End Property
        Private ellipsoidSemiMajorAxis As Double

        ''' <summary>
        ''' Малка полуос
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("PolarRadius")>
        Public Property SemiMinorAxis As Double
            Get
                Return ellipsoidSemiMinorAxis
            End Get
            Set(ByVal value As Double)
                ellipsoidSemiMinorAxis = value
            End Set
        End Property
        Private ellipsoidSemiMinorAxis As Double

        ''' <summary>
        ''' Радиус на кривина на елипсоида
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("RadiusOfCurvature")>
        Public Property RadiusOfCurvature As Double
            Get
                Return ellipsoidRadiusOfCurvature
            End Get
            Set(ByVal value As Double)
                ellipsoidRadiusOfCurvature = value
            End Set
        End Property
        Private ellipsoidRadiusOfCurvature As Double

        ''' <summary>
        ''' Първи ексцентрицитет на елипсоида
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("FirstEccentricity")>
        Public Property FirstEccentricity As Double
            Get
                Return ellipsoidFirstEccentricity
            End Get
            Set(ByVal value As Double)
                ellipsoidFirstEccentricity = value
            End Set
        End Property
        Private ellipsoidFirstEccentricity As Double

        ''' <summary>
        ''' Първи ексцентрицитет на елипсоида на квадрат
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("FirstEccentricitySquared")>
        Public Property FirstEccentricitySquared As Double
            Get
                Return ellipsoidFirstEccentricitySquared
            End Get
            Set(ByVal value As Double)
                ellipsoidFirstEccentricitySquared = value
            End Set
        End Property
        Private ellipsoidFirstEccentricitySquared As Double

        ''' <summary>
        ''' Втори ексцентрицитет на елипсоида на квадрат
        ''' </summary>
        ''' <remarks></remarks>
        <XmlElement("SecondEccentricitySquared")>
        Public Property SecondEccentricitySquared As Double
            Get
                Return ellipsoidSecondEccentricitySquared
            End Get
            Set(ByVal value As Double)
                ellipsoidSecondEccentricitySquared = value
            End Set
        End Property
        Private ellipsoidSecondEccentricitySquared As Double

        ''' <summary>
        ''' Създаване на нов празен елипсоид
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Създаване на нов елипсоид
        ''' </summary>
        ''' <param name="name">Наименование на елипсоида</param>
        ''' <param name="semiMajorAxis">Голяма полуос на елипсоида</param>
        ''' <param name="semiMinorAxis">Малка полуос на елипсоида</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal name As String, ByVal semiMajorAxis As Double, ByVal semiMinorAxis As Double)
            ' Only this constructor fills the derived values. The empty constructor leaves them at
            ' zero until the properties are set, for example from XML.
            Me.ellipsoidName = name
            Me.ellipsoidSemiMajorAxis = semiMajorAxis
            Me.ellipsoidSemiMinorAxis = semiMinorAxis

            ' a² / b, the polar radius of curvature. a = 6378137 and b = 6356752.314 give about
            ' 6399593.626.
            Me.ellipsoidRadiusOfCurvature = (Me.ellipsoidSemiMajorAxis ^ 2) / Me.ellipsoidSemiMinorAxis
            ' e = sqrt(1 − b²/a²), about 0.0818192 for the same axes. A b larger than a makes this
            ' NaN, and a b of zero makes the radius above infinite. Neither case throws.
            Me.ellipsoidFirstEccentricity = Sqrt(1 - (Me.ellipsoidSemiMinorAxis ^ 2) / (Me.ellipsoidSemiMajorAxis ^ 2))
            ' (a² − b²)/a², about 0.00669438, equal to FirstEccentricity squared. Transform
            ' squares FirstEccentricity instead of reading this.
            Me.ellipsoidFirstEccentricitySquared = ((Me.ellipsoidSemiMajorAxis ^ 2) - (Me.ellipsoidSemiMinorAxis ^ 2)) / (Me.ellipsoidSemiMajorAxis ^ 2)
            ' (a² − b²)/b², about 0.00673950 for the same axes.
            Me.ellipsoidSecondEccentricitySquared = ((Me.ellipsoidSemiMajorAxis ^ 2) - (Me.ellipsoidSemiMinorAxis ^ 2)) / (Me.ellipsoidSemiMinorAxis ^ 2)
        End Sub

    End Class

    ''' <summary>
    ''' Списък с налични елипсойди
    ''' </summary>
    ''' <remarks></remarks>
    <XmlRoot("Ellipsoids")>
    Public Class Group
        ''' <summary>
        ''' Each entry serializes as its own Ellipsoid element directly under Ellipsoids, with no
        ''' wrapping list element.
        ''' </summary>
        <XmlElement("Ellipsoid")>
        Public ellipsoid As List(Of Ellipsoid)
    End Class
End Namespace
