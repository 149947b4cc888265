Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports QUAVITRO.EarthModel
Imports QUAVITRO.Point

''' <summary>
''' Checks the main window against the folder copies from DataFolder: loading the ellipsoid list,
''' writing the projected table, saving and reloading ellipsoids, and removing one.
''' </summary>
Public Class MainFormTests
    Inherits DataFolder

    <Fact>
    Public Sub LoadFillsTheEllipsoidListAndAxesFromTheShippedFiles()
        Using form = LoadedMainForm()
            Assert.Equal({"WGS 84", "GRS 80", "Красовски 1940"}, form.EllipsoidsList.Items.Cast(Of String)())
            Assert.Equal(0, form.EllipsoidsList.SelectedIndex)
            ' Axes appear with thousands separators and three decimals, as the invariant culture
            ' set by DataFolder formats them.
            Assert.Equal("6,378,137.000", form.SemiMajorAxis.Text)
            Assert.Equal("6,356,752.314", form.SemiMinorAxis.Text)
            ' sqrt(1 - b²/a²) for WGS 84, checked to ten decimal places.
            Assert.Equal(0.0818191908, form.earthModel.ellipsoid(0).FirstEccentricity, 10)

            form.EllipsoidsList.SelectedIndex = 2
            Assert.Equal("6,378,245.000", form.SemiMajorAxis.Text)
            Assert.Equal("6,356,863.019", form.SemiMinorAxis.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Expected values come from a separate Krüger n-series projection (scale 1 on the central
    ''' meridian) on WGS 84, not from the program's formulas.
    ''' </summary>
    <Theory>
    <InlineData(0, "3", "Sofia 4728506.292 8444274.100 -0.4610731710 1.0000381891 8 24", "Varna 4785332.115 9573148.593 0.6161196128 1.0000657941 9 27")>
    <InlineData(1, "6", "Sofia 4730892.757 4690127.565 1.5735024858 1.0004445725 4 21", "Varna 4785332.115 5573148.593 0.6161196128 1.0000657941 5 27")>
    Public Sub TransformWritesTheTableOfEachPoint(zoneTypeIndex As Integer, degree As String, sofia As String, varna As String)
        Dim form As New QUAVITRO.MainForm()
        Using form
            ' The point list is private, so reflection seeds it before Show and no point file has
            ' to be imported.
            Dim points = DirectCast(GetType(QUAVITRO.MainForm).GetField("geographicPointList", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), List(Of GeographicPoint))
            points.Add(New GeographicPoint("Sofia", 42.69, 23.32, 0))
            points.Add(New GeographicPoint("Varna", 43.2, 27.9, 0))
            form.Show()
            ' Index 0 selects 3° zones and index 1 selects 6° zones.
            form.ZoneType.SelectedIndex = zoneTypeIndex
            form.TransformButton.PerformClick()

            Dim lines = form.TextLog.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Assert.Equal(String.Format("ГАУСОВА ПРОЕКЦИЯ - {0} ГРАДУСОВИ ИВИЦИ", degree), lines(0))
            ' Once blank lines are dropped, the log holds a title, a column header and one row per
            ' point.
            Assert.Equal(4, lines.Length)
            ' Sofia at 23.32° lies in 3° zone 8 around 24° or in 6° zone 4 around 21°. Varna at
            ' 27.9° has origin 27 either way, so its rows differ only in the zone, which is the
            ' leading digit of the easting.
            AssertRow(sofia, lines(2))
            AssertRow(varna, lines(3))
            Assert.True(form.SaveButton.Enabled)

            points.Clear()
            points.Add(New GeographicPoint("Bristol", 51.45, -2.59, 0))
            form.TransformButton.PerformClick()
            ' A point west of Greenwich must get the negative origin -3 in the last column for
            ' both zone types.
            Assert.EndsWith(" -3", form.TextLog.Lines(3).TrimEnd())
        End Using
    End Sub

    ''' <summary>
    ''' Splits the expected row on single spaces and the logged row on runs of padding. Northing and
    ''' easting may differ by 5 mm, convergence and scale by 1e-7, while name, zone and origin must
    ''' match as text.
    ''' </summary>
    Private Shared Sub AssertRow(expected As String, actual As String)
        Dim e = expected.Split(" "c)
        Dim a = actual.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(7, a.Length)
        Assert.Equal(e(0), a(0))
        Dim tolerances = {0.005, 0.005, 0.0000001, 0.0000001}
        For i As Integer = 0 To 3
            Assert.InRange(Double.Parse(a(i + 1), CultureInfo.InvariantCulture), Double.Parse(e(i + 1)) - tolerances(i), Double.Parse(e(i + 1)) + tolerances(i))
        Next
        Assert.Equal(e(5), a(5))
        Assert.Equal(e(6), a(6))
    End Sub

    <Fact>
    Public Sub SavedEllipsoidsLoadAgain()
        Using form = LoadedMainForm()
            form.earthModel.ellipsoid.RemoveAt(1)
            form.earthModel.ellipsoid.Add(New Ellipsoid("Сфера", 6378000, 6378000))
            ' A bold font marks unsaved changes, and saving must clear it.
            form.SaveEllipsoidsDataButton.Font = New Font(form.SaveEllipsoidsDataButton.Font, FontStyle.Bold)
            ' A file dialog may have moved the current directory, as OpenFileDialog does on Windows.
            Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Folder, "points")).FullName)
            form.SaveEllipsoidsDataButton.PerformClick()
            ' Restored so the reloaded window reads the file written in the folder the first
            ' window started in.
            Directory.SetCurrentDirectory(Folder)
            Assert.False(form.SaveEllipsoidsDataButton.Font.Bold)
        End Using

        Using form = LoadedMainForm()
            Assert.Equal({"WGS 84", "Красовски 1940", "Сфера"}, form.EllipsoidsList.Items.Cast(Of String)())
            Dim sphere = form.earthModel.ellipsoid(2)
            Assert.Equal(6378000, sphere.SemiMinorAxis)
            ' Equal axes make a sphere, so the eccentricity is 0 and the radius of curvature
            ' equals 6378000.
            Assert.Equal(0, sphere.FirstEccentricity)
            Assert.Equal(6378000, sphere.RadiusOfCurvature)
        End Using
    End Sub

    <Fact>
    Public Sub OlderMainFormSavesEllipsoidsInTheFolderItStartedIn()
        Using form As New GaussKruger.FormMain()
            form.Show()
            ' Deleting the file first means its later presence proves the click wrote it in the
            ' start folder rather than in points.
            File.Delete("Ellipsoids.xml")
            Directory.SetCurrentDirectory(Directory.CreateDirectory(Path.Combine(Folder, "points")).FullName)
            form.btnApplyChanges.PerformClick()
            Assert.True(File.Exists(Path.Combine(Folder, "Ellipsoids.xml")))
        End Using
    End Sub

    ''' <summary>
    ''' The steps DeleteExistingEllipsoid takes once the user has said Yes.
    ''' </summary>
    <Fact>
    Public Sub RemovingTheSelectedEllipsoidSelectsTheFirst()
        Using form = LoadedMainForm()
            form.EllipsoidsList.SelectedIndex = 2
            form.earthModel.ellipsoid.RemoveAt(2)
            form.EllipsoidsList.Items.RemoveAt(2)
            ' Selecting index 0 again redraws the axes for WGS 84.
            form.EllipsoidsList.SelectedIndex = 0

            Assert.Equal({"WGS 84", "GRS 80"}, form.EllipsoidsList.Items.Cast(Of String)())
            Assert.Equal("6,378,137.000", form.SemiMajorAxis.Text)
            Assert.Equal("6,356,752.314", form.SemiMinorAxis.Text)
        End Using
    End Sub
End Class
