Namespace QUAVITRO.Point
    ''' <summary>
    ''' Геодезична точка
    ''' </summary>
    ''' <remarks></remarks>
    Public Class GeographicPoint
        ''' <summary>
        ''' Поредно име и номер на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointName As String
        ''' <summary>
        ''' With no access modifier the property is public, and without a setter the name is fixed
        ''' at construction.
        ''' </summary>
        ReadOnly Property Name As String
            Get
                Return pointName
            End Get
        End Property

        ''' <summary>
        ''' Широта на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointLatitude As Double
        ''' <summary>
        ''' Stored without a range check. GaussKruger.Transform takes degrees, so values given to it
        ''' must be degrees, not radians.
        ''' </summary>
        ReadOnly Property Latitude As Double
            Get
                Return pointLatitude
            End Get
        End Property

        ''' <summary>
        ''' Дължина на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointLongitude As Double
        ''' <summary>
        ''' A longitude above 361.5 in 3° zones, or 360 in 6° zones, finds no zone in Transform.
        ''' </summary>
        ReadOnly Property Longitude As Double
            Get
                Return pointLongitude
            End Get
        End Property

        ''' <summary>
        ''' Височина на точката 
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointHeight As Double
        ReadOnly Property Height As Double
            Get
                Return pointHeight
            End Get
        End Property

        ''' <summary>
        ''' Създаване на нов обект точка в геодезична координатна система
        ''' </summary>
        ''' <param name="name">Наименование на точка</param>
        ''' <param name="latitude">Широта на точка</param>
        ''' <param name="longitude">Дължина на точка</param>
        ''' <param name="height">Височина на точка</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal name As String, ByVal latitude As Double, ByVal longitude As Double, ByVal height As Double)
            ' Fields are set only here. Height is stored, but the Gauss–Krüger conversion takes no
            ' height.
            Me.pointName = name
            Me.pointLatitude = latitude
            Me.pointLongitude = longitude
            Me.pointHeight = height
        End Sub
    End Class
End Namespace
