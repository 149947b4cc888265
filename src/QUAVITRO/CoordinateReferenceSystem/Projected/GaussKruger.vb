Imports QUAVITRO.Conversion.Angle
Imports QUAVITRO.EarthModel
Imports System.Math

Namespace QUAVITRO.CoordinateReferenceSystem.Projected

    ''' <summary>
    ''' Изчисляване на Гаусови координати
    ''' </summary>
    ''' <remarks></remarks>
    Public Class GaussKruger

        ''' <summary>
        ''' Структура за изчисляване на СОР/ПОК
        ''' </summary>
        ''' <remarks></remarks>
        Private Structure Iteration
            ''' <summary>
            ''' tgB holds the tangent of the latitude, and eta holds the second eccentricity times
            ''' the cosine of the latitude. Both are set once per Transform call and reused by
            ''' every series below.
            ''' </summary>
            Dim tgB As Double
            Dim eta As Double
        End Structure

        ''' <summary>
        ''' Ширина на лентата
        ''' </summary>
        ''' <remarks></remarks>
        Private zoneType As Integer

        ''' <summary>
        ''' Елипсоид
        ''' </summary>
        ''' <remarks></remarks>
        Private referenceEllipsoid As Ellipsoid

        ''' <summary>
        ''' Създаване на нов обект
        ''' </summary>
        ''' <param name="zoneType">Ширина на лентата</param>
        ''' <param name="ellipsoid">Елипсоид</param>
        ''' <remarks></remarks>
        Public Sub New(ByVal zoneType As Integer, ByVal ellipsoid As Ellipsoid)
            ' Only 3 and 6 are accepted, but the value is checked when Transform runs, not here.
            Me.zoneType = zoneType
            Me.referenceEllipsoid = ellipsoid
        End Sub

        ''' <summary>
        ''' Изчисляване на Гаусови координати
        ''' </summary>
        ''' <param name="latitude">Елипсоидна широта (в градуси)</param>
        ''' <param name="longitude">Елипсоидна дължина (в градуси)</param>
        ''' <param name="north">Геодезическа (Гаусова или равнинно-правоъгълна) координата север</param>
        ''' <param name="east">Геодезическа (Гаусова или равнинно-правоъгълна) координата изток</param>
        ''' <param name="meridianConvergence">Сближение на меридианите (в градуси)</param>
        ''' <param name="scale">Относителна редукция на дължината (скалиране)</param>
        ''' <param name="longitudeOfOrigin">Дължина на осовия меридиан</param>
        ''' <param name="zone">Пореден номер на лентата</param>
        ''' <remarks></remarks>
        Public Sub Transform(ByVal latitude As Double, ByVal longitude As Double, ByRef north As Double, ByRef east As Double, ByRef meridianConvergence As Double, ByRef scale As Double, ByRef longitudeOfOrigin As Decimal, ByRef zone As Integer)
            Dim deltaLongitude As Double
            Dim meridianArcLength As Double
            Dim radiusOfCurvatureInPrimeVertical As Double
            Dim iterationValues As New Iteration
            Dim increaseToEast As Double

            ' Prime-vertical radius N = a / sqrt(1 − e² sin²B). It squares FirstEccentricity, so
            ' that property must be set. FirstEccentricitySquared is not read anywhere in this
            ' method.
            radiusOfCurvatureInPrimeVertical = referenceEllipsoid.SemiMajorAxis / (Math.Sqrt(1 - ((Math.Pow(referenceEllipsoid.FirstEccentricity, 2) * (Math.Sin(DegToRad(latitude))) ^ 2))))
            iterationValues.tgB = Tan(DegToRad(latitude))
            ' e′² = e² / (1 − e²), taken from FirstEccentricity like every other term here.
            iterationValues.eta = Sqrt(Pow(referenceEllipsoid.FirstEccentricity, 2) / (1 - Pow(referenceEllipsoid.FirstEccentricity, 2)) * (Cos(DegToRad(latitude)) ^ 2))

            ' An invalid zone type is shown in a message box and not rethrown. The method then
            ' carries on with the zone and longitudeOfOrigin values the caller passed in.
            Try
                Select Case Me.zoneType
                    Case 3
                        ' Steps through zone edges −1.5, 1.5, 4.5 … 361.5, and the first edge not
                        ' below the longitude closes the zone. For 25.3° the edge is 25.5, giving
                        ' zone 8 and origin 24. A longitude exactly on an edge stays in the lower
                        ' zone.
                        For longitudeOfOrigin = -1.5D To 1.5D + (3 * 120) Step 3
                            If longitudeOfOrigin >= longitude Then
                                zone = CInt(Abs((longitudeOfOrigin - 1.5) / 3))
                                longitudeOfOrigin -= 1.5D
                                Exit For
                            End If
                        Next
                    Case 6
                        ' Edges run −6, 0, 6 … 360, so zone n has origin 6n − 3. For 25.3° the
                        ' edge is 30, giving zone 5 and origin 27. A longitude above the last edge
                        ' leaves zone untouched and longitudeOfOrigin past the end of the range.
                        For longitudeOfOrigin = -6 To 6 * 60 Step 6
                            If longitudeOfOrigin >= longitude Then
                                zone = Convert.ToInt32(Abs(Decimal.Divide(longitudeOfOrigin, 6)))
                                longitudeOfOrigin -= 3
                                Exit For
                            End If
                        Next
                    Case Else
                        Throw New Exception("Невалидна стойност за Гаусови ивици!")
                End Select
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

            ' Offset from the central meridian in radians. 25.3° against origin 24 gives 1.3°,
            ' about 0.02269.
            deltaLongitude = DegToRad(longitude - longitudeOfOrigin)

            ' Meridian arc from the equator, a series in e² through the fourth power of e² with
            ' sine terms up to 8B. It is zero at latitude zero and negative south of the equator.
            meridianArcLength = referenceEllipsoid.SemiMajorAxis *
              (1 - Pow(referenceEllipsoid.FirstEccentricity, 2)) *
              ((1 + (0.75 * Pow(referenceEllipsoid.FirstEccentricity, 2)) +
              (0.703125 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 2)) +
              (0.68359375 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 3)) +
              (0.67291259765625 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 4))) *
              DegToRad(latitude) -
              0.5 *
              ((0.75 * Pow(referenceEllipsoid.FirstEccentricity, 2)) +
              (0.9375 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 2)) +
              (1.025390625 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 3)) +
              (1.07666015625 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 4))) *
              Sin(2 * DegToRad(latitude)) +
              0.25 *
              ((0.234375 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 2)) +
              (0.41015625 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 3)) +
              (0.538330078125 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 4))) *
              Sin(4 * DegToRad(latitude)) -
              (1 / 6) *
              ((0.068359375 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 3)) +
              (0.15380859375 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 4))) *
              Sin(6 * DegToRad(latitude)) +
              0.125 *
              (0.01922607421875 * Pow(Pow(referenceEllipsoid.FirstEccentricity, 2), 4) *
              Sin(8 * DegToRad(latitude))
              ))

            ' Изчисляване на северна координата
            north = meridianArcLength +
            0.5 * radiusOfCurvatureInPrimeVertical * Pow(Cos(DegToRad(latitude)), 2) * iterationValues.tgB * Pow(deltaLongitude, 2) +
            (1 / 24) * radiusOfCurvatureInPrimeVertical * Pow(Cos(DegToRad(latitude)), 4) * iterationValues.tgB * Pow(deltaLongitude, 4) * (5 - Pow((iterationValues.tgB), 2) + 9 * Pow(iterationValues.eta, 2) + 4 * Pow(iterationValues.eta, 4)) +
            (1 / 720) * radiusOfCurvatureInPrimeVertical * Pow(Cos(DegToRad(latitude)), 6) * iterationValues.tgB * Pow(deltaLongitude, 6) * (61 - 58 * Pow((iterationValues.tgB), 2) + Pow((iterationValues.tgB), 4))

            ' Изчисляване на източна координата
            east = radiusOfCurvatureInPrimeVertical * Cos(DegToRad(latitude)) * deltaLongitude +
            (1 / 6) * radiusOfCurvatureInPrimeVertical * Pow(Cos(DegToRad(latitude)), 3) * Pow(deltaLongitude, 3) * (1 - Pow((iterationValues.tgB), 2) + Pow(iterationValues.eta, 2)) +
            (1 / 120) * radiusOfCurvatureInPrimeVertical * Pow(Cos(DegToRad(latitude)), 5) * Pow(deltaLongitude, 5) * (5 - 18 * Pow((iterationValues.tgB), 2) + Pow((iterationValues.tgB), 4) + 14 * Pow(iterationValues.eta, 2) - 58 * Pow((iterationValues.tgB), 2) * Pow(iterationValues.eta, 2))

            ' Добавяне на номера на лентата и изчисляване на източната координата
            increaseToEast = 500000
            ' Puts the zone number in the millions and adds 500000 so points west of the central
            ' meridian stay positive. Zone 8 with a local −12000 gives 8488000.
            east = zone * 1000000.0 + increaseToEast + east

            ' Сближение на меридианите
            meridianConvergence = RadToDeg(Cos(DegToRad(latitude)) * iterationValues.tgB * deltaLongitude +
            (1 / 3) * (Cos(DegToRad(latitude)) ^ 3) * iterationValues.tgB * Pow(deltaLongitude, 3) * (1 + 3 * Pow(iterationValues.eta, 2) + 2 * Pow(iterationValues.eta, 4)) +
            (1 / 15) * (Cos(DegToRad(latitude)) ^ 5) * iterationValues.tgB * Pow(deltaLongitude, 5) * (2 - Pow(iterationValues.tgB, 2)))

            ' Относителна редукция на дължината (скалиране)
            scale = 1 +
            0.5 * Pow(Cos(DegToRad(latitude)), 2) * (1 + Pow(iterationValues.eta, 2)) * Pow(deltaLongitude, 2) +
            (1 / 24) * Pow(Cos(DegToRad(latitude)), 4) * (5 - 4 * Pow(iterationValues.tgB, 2) + 14 * Pow(iterationValues.eta, 2) - 28 * Pow(iterationValues.tgB, 2) * Pow(iterationValues.eta, 2)) * Pow(deltaLongitude, 4) +
            (1 / 720) * Pow(Cos(DegToRad(latitude)), 6) * (61 - 148 * Pow(iterationValues.tgB, 2) + 16 * (Pow(iterationValues.tgB, 4))) * Pow(deltaLongitude, 6)
        End Sub

    End Class
End Namespace
