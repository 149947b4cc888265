Imports System.Math
Imports GaussKruger.ReferenceSystem

Namespace GaussKruger
Public Module GaussKrugerProjection
    Private Structure Iteration
        Dim tgB As Double
        Dim k As Double
    End Structure

    ''' <summary>
    ''' Изчисляване на координати, конвергенция на меридианите и мащаб по зададени географски координати в равнина на Гаус-Крюгер.
    ''' </summary>
    ''' <param name="type">Тип на Гаусовите ивици и коефициента на изкривяване на меридиана (Възможни стойности: 3 - тристепенни ивици, 6 - шестстепенни ивици)</param>
    ''' <param name="Latitude">Географска ширина в градуси</param>
    ''' <param name="Longitude">Географска дължина в градуси</param>
    ''' <param name="Ellipsoid">Референтен елипсоид</param>
    ''' <param name="X">X координата в равнината на Гаус-Крюгер</param>
    ''' <param name="Y">Y координата в равнината на Гаус-Крюгер</param>
    ''' <param name="MeridianConvergence">Конвергенция на меридианите</param>
    ''' <param name="Scale">Мащаб</param>
    ''' <param name="LongitudeOfOrigin">Дължина на началния меридиан на съответната Гаусова ивица</param>
    ''' <param name="zone">Номер на Гаусовата ивица</param>
    Public Sub transformToProjected(type As Integer, _
                                    Latitude As Double, _
                                    Longitude As Double, _
                                    Ellipsoid As Ellipsoid, _
                                    ByRef X As Double, _
                                    ByRef Y As Double, _
                                    ByRef MeridianConvergence As Double, _
                                    ByRef Scale As Double, _
                                    ByRef LongitudeOfOrigin As Double, _
                                    ByRef zone As Integer)
        Try
            ' Prime vertical radius of curvature at this latitude, in the units of the semi-major
            ' axis.
            Dim v As Double = Ellipsoid.SemiMajorAxis / Sqrt(1 - Ellipsoid.FirstEccentricity ^ 2 * (Sin(toRad(Latitude))) ^ 2)
            Dim t As Double = Tan(toRad(Latitude))
            ' η, the square root of e′² cos² B with e′² = e² / (1 − e²). The terms below use its
            ' square and fourth power.
            Dim eta As Double = Sqrt(Ellipsoid.FirstEccentricity ^ 2 / (1 - Ellipsoid.FirstEccentricity ^ 2) * (Cos(toRad(Latitude))) ^ 2)

            Select Case type
                Case 3
                    ' Finds the first zone edge at or east of the longitude, and the central
                    ' meridian lies 1.5° west of it. For example, 25° stops at 25.5, giving zone 8
                    ' and meridian 24°. A longitude exactly on an edge falls in the western zone.
                    For LongitudeOfOrigin = -1.5 To 361.5 Step 3
                        If LongitudeOfOrigin >= Longitude Then
                            zone = Abs((LongitudeOfOrigin - 1.5) / 3)
                            LongitudeOfOrigin = LongitudeOfOrigin - 1.5
                            Exit For
                        End If
                    Next
                Case 6
                    ' Same search with 6° zones whose edges are multiples of 6, so zone n has its
                    ' central meridian at 6n − 3. For example, 25° stops at 30, giving zone 5 and
                    ' meridian 27°.
                    For LongitudeOfOrigin = -6 To 360 Step 6
                        If LongitudeOfOrigin >= Longitude Then
                            zone = Abs(LongitudeOfOrigin / 6)
                            LongitudeOfOrigin = LongitudeOfOrigin - 3
                            Exit For
                        End If
                    Next
                Case Else
                    ' Caught below, so the sub returns with every ByRef output unchanged.
                    Throw New Exception("Невалидна стойност за гаусови ивици")
            End Select

            ' Offset from the central meridian in radians, which the series below require.
            Dim dL As Double = toRad(Longitude - LongitudeOfOrigin)

            ' Meridian arc length from the equator, a series in e² cut off after its fourth power.
            Dim m As Double = Ellipsoid.SemiMajorAxis * (1 - Ellipsoid.FirstEccentricity ^ 2) * _
                ((1 + 0.75 * Ellipsoid.FirstEccentricity ^ 2 + 0.703125 * (Ellipsoid.FirstEccentricity ^ 2) ^ 2 + 0.68359375 * (Ellipsoid.FirstEccentricity ^ 2) ^ 3 + 0.67291259765625 * (Ellipsoid.FirstEccentricity ^ 2) ^ 4) * toRad(Latitude) _
                - 1 / 2 * (0.75 * Ellipsoid.FirstEccentricity ^ 2 + 0.9375 * (Ellipsoid.FirstEccentricity ^ 2) ^ 2 + 1.025390625 * (Ellipsoid.FirstEccentricity ^ 2) ^ 3 + 1.07666015625 * (Ellipsoid.FirstEccentricity ^ 2) ^ 4) * Sin(2 * toRad(Latitude)) _
                + 1 / 4 * (0.234375 * (Ellipsoid.FirstEccentricity ^ 2) ^ 2 + 0.41015625 * (Ellipsoid.FirstEccentricity ^ 2) ^ 3 + 0.538330078125 * (Ellipsoid.FirstEccentricity ^ 2) ^ 4) * Sin(4 * toRad(Latitude)) _
                - 1 / 6 * (0.068359375 * (Ellipsoid.FirstEccentricity ^ 2) ^ 3 + 0.15380859375 * (Ellipsoid.FirstEccentricity ^ 2) ^ 4) * Sin(6 * toRad(Latitude)) _
                + 1 / 8 * (0.01922607421875 * (Ellipsoid.FirstEccentricity ^ 2) ^ 4 * Sin(8 * toRad(Latitude))))

            ' No central scale factor is applied, so the central meridian keeps its true length.
            X = m + 1 / 2 * v * (Cos(toRad(Latitude))) ^ 2 * t * dL ^ 2 _
                + 1 / 24 * v * (Cos(toRad(Latitude))) ^ 4 * t * dL ^ 4 * (5 - t ^ 2 + 9 * eta ^ 2 + 4 * eta ^ 4) _
                + 1 / 720 * v * (Cos(toRad(Latitude))) ^ 6 * t * dL ^ 6 * (61 - 58 * t ^ 2 + t ^ 4)

            ' The zone number fills the millions and 500000 offsets the central meridian, so zone
            ' 8 at dL = 0 gives 8500000.
            Y = zone * 1000000.0 + 500000 + (v * Cos(toRad(Latitude)) * dL _
                + 1 / 6 * v * (Cos(toRad(Latitude))) ^ 3 * dL ^ 3 * (1 - t ^ 2 + eta ^ 2) _
                + 1 / 120 * v * (Cos(toRad(Latitude))) ^ 5 * dL ^ 5 * (5 - 18 * t ^ 2 + t ^ 4 + 14 * eta ^ 2 - 58 * t ^ 2 * eta ^ 2))

            ' Converted to degrees. The sign follows dL and t, so it is negative west of the
            ' central meridian in the northern hemisphere.
            MeridianConvergence = toDeg(Cos(toRad(Latitude)) * t * dL _
                + 1 / 3 * (Cos(toRad(Latitude))) ^ 3 * t * dL ^ 3 * (1 + 3 * eta ^ 2 + 2 * eta ^ 4) _
                + 1 / 15 * (Cos(toRad(Latitude))) ^ 5 * t * dL ^ 5 * (2 - t ^ 2))

            ' Equals 1 on the central meridian and grows with dL².
            Scale = 1 + 1 / 2 * (Cos(toRad(Latitude))) ^ 2 * (1 + eta ^ 2) * dL ^ 2 _
                + 1 / 24 * (Cos(toRad(Latitude))) ^ 4 * (5 - 4 * t ^ 2 + 14 * eta ^ 2 - 28 * t ^ 2 * eta ^ 2) * dL ^ 4 _
                + 1 / 720 * (Cos(toRad(Latitude))) ^ 6 * (61 - 148 * t ^ 2 + 16 * t ^ 4) * dL ^ 6
        Catch ex As Exception
            ' The error only reaches the user, and the caller gets no signal that the outputs were
            ' not computed.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End Try
    End Sub
End Module
End Namespace
