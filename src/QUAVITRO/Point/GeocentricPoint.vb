Namespace QUAVITRO.Point
    ''' <summary>
    ''' Геоцентрична точка
    ''' </summary>
    ''' <remarks></remarks>
    Public Class GeocentricPoint
        ''' <summary>
        ''' Поредно име и номер на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointName As String
        ''' <summary>
        ''' With no access modifier the property is public. It has no setter, so the name cannot
        ''' change after construction.
        ''' </summary>
        ReadOnly Property Name As String
            Get
                Return pointName
            End Get
        End Property

        ''' <summary>
        ''' X координата на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointX As Double
        ''' <summary>
        ''' X, Y and Z carry no unit or ellipsoid. They are kept exactly as passed to the
        ''' constructor.
        ''' </summary>
        ReadOnly Property X As Double
            Get
                Return pointX
            End Get
        End Property

        ''' <summary>
        ''' Y координата на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointY As Double
        ReadOnly Property Y As Double
            Get
                Return pointY
            End Get
        End Property

        ''' <summary>
        ''' Z координата на точката
        ''' </summary>
        ''' <remarks></remarks>
        Private ReadOnly pointZ As Double
        ReadOnly Property Z As Double
            Get
                Return pointZ
            End Get
        End Property

        ''' <summary>
        ''' Създаване на нов обект точка
        ''' </summary>
        ''' <param name="name">Наименование на точката</param>
        ''' <param name="x">X координата</param>
        ''' <param name="y">Y координата</param>
        ''' <param name="z">Z координата</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal name As String, ByVal x As Double, ByVal y As Double, ByVal z As Double)
            ' The constructor is the only place the ReadOnly fields are set, so a point cannot
            ' change once built.
            Me.pointName = name
            Me.pointX = x
            Me.pointY = y
            Me.pointZ = z
        End Sub

    End Class
End Namespace
