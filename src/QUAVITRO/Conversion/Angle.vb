Namespace QUAVITRO.Conversion
''' <summary>
''' Прости методи за величини свързани с ъгли
''' </summary>
''' <remarks></remarks>
Public Class Angle

    ''' <summary>
    ''' Транформиране на стойности от рад към градуси
    ''' </summary>
    ''' <param name="angle">Ъгъл в радиани</param>
    ''' <returns>Ъгъл в градуси</returns>
    ''' <remarks></remarks>
    Public Shared Function RadToDeg(ByVal angle As Double) As Double
        ' Multiplies by 180/π, so π/2 becomes 90. The argument is ByVal, so the caller's variable
        ' is unchanged.
        angle *= 180 / Math.PI
        Return angle
    End Function

    ''' <summary>
    ''' Транформиране на стойности от градуси към радиани
    ''' </summary>
    ''' <param name="angle">Ъгъл в градуси</param>
    ''' <returns>Ъгъл в радиани</returns>
    ''' <remarks></remarks>
    Public Shared Function DegToRad(ByVal angle As Double) As Double
        ' Multiplies by π/180, so 180 becomes π.
        angle *= Math.PI / 180
        Return angle
    End Function

End Class
End Namespace
