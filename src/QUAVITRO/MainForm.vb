' Drives the main window of a converter from geographic coordinates to a Gauss-Krüger projection.
' On load it validates an ellipsoid XML file against a schema, deserializes it into earthModel and
' fills the ellipsoid list. Opening text files adds named latitude/longitude points, and Transform
' projects every point with the chosen ellipsoid and zone width into a text report that can be
' saved. The list box mirrors earthModel.ellipsoid by index, so deletions must update both, and
' SaveEllipsoidsData writes earthModel back to the XML file.
Imports System.IO
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.Schema
Imports QUAVITRO.EarthModel
Imports QUAVITRO.CoordinateReferenceSystem.Projected
Imports QUAVITRO.Point

Namespace QUAVITRO
Public Class MainForm

#Region "Data"
    ''' <summary>
    ''' Replaced wholesale by the deserialized file in Initialize; list box positions are used as
    ''' indexes into its ellipsoid list.
    ''' </summary>
    Public earthModel As New QUAVITRO.EarthModel.Group
    ''' <summary>
    ''' Captured when the form is constructed, before any file dialog can change the current
    ''' directory.
    ''' </summary>
    Dim defaultDirectory As String = Directory.GetCurrentDirectory()
    ''' <summary>
    ''' Grows with every opened file and is never cleared here, so opening two files transforms the
    ''' points of both.
    ''' </summary>
    Dim geographicPointList As List(Of GeographicPoint) = New List(Of GeographicPoint)

    Dim ellipsoidsFileLocation As String = "Ellipsoids.xml"
    Dim schemaLocation As String = "EllipsoidSchema.xsd"

#End Region
    
#Region "Methods"

    ''' <summary>
    ''' Both existence checks and Load resolve the relative names against the current directory. At
    ''' load time that is still defaultDirectory.
    ''' </summary>
    Private Sub Initialize() Handles Me.Load

        Dim ellipsoids As New XmlDocument
        Dim schemas As New XmlSchemaSet

        Try
            If Not File.Exists(schemaLocation) Then
                Throw New Exception(String.Format("Файлът {0} не може да бъде открит!", schemaLocation))
            End If

            If Not File.Exists(ellipsoidsFileLocation) Then
                Throw New Exception(String.Format("Файлът {0} не може да бъде открит!", ellipsoidsFileLocation))
            End If

            ' An empty target namespace means the schema applies to elements with no namespace,
            ' matching the empty namespace SaveEllipsoidsData writes.
            schemas.Add(String.Empty, schemaLocation)

            With ellipsoids
                ' With no resolver, Load does not fetch external DTDs or entities referenced by
                ' the file.
                .XmlResolver = Nothing
                .Load(ellipsoidsFileLocation)
                .Schemas.Add(schemas)
                ' Any schema error reaches ValidationEventHandler, which throws. Control then
                ' jumps to the Catch, leaving the ellipsoid list empty and the buttons untouched.
                .Validate(AddressOf ValidationEventHandler)
            End With

            Dim reader As New StreamReader(ellipsoidsFileLocation)
            Dim serializer As New XmlSerializer(earthModel.GetType)
            ' The file is read a second time for deserialization; the validated XmlDocument is
            ' only used as a check.
            earthModel = DirectCast(serializer.Deserialize(reader), Group)
            reader.Close()

            EllipsoidsList.Items.Clear()

            For i As Integer = 0 To earthModel.ellipsoid.Count - 1
                EllipsoidsList.Items.Add(earthModel.ellipsoid(i).Name)
            Next

            ZoneType.SelectedIndex = 0
            ' Setting the index raises SelectedIndexChanged, so ChangeEllipsoidIndex already fills
            ' the axis boxes. The two lines below repeat that for item 0 and throw if the file
            ' holds no ellipsoids.
            EllipsoidsList.SelectedIndex = 0

            ' FormatNumber with 3 decimals, a leading zero, no parentheses and digit grouping,
            ' e.g. 6378137 shows as 6,378,137.000 under an English culture.
            SemiMajorAxis.Text = FormatNumber(earthModel.ellipsoid(0).SemiMajorAxis, 3, TriState.True, TriState.False, TriState.True)
            SemiMinorAxis.Text = FormatNumber(earthModel.ellipsoid(0).SemiMinorAxis, 3, TriState.True, TriState.False, TriState.True)

            TransformButton.Enabled = geographicPointList.Count > 0
            SaveButton.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Turns the first validation warning or error into an exception so that Initialize stops at
    ''' its Catch.
    ''' </summary>
    Private Sub ValidationEventHandler(ByVal sender As Object, ByVal e As ValidationEventArgs)
        Throw New Exception(e.Message)
    End Sub

    Private Sub OpenFile() Handles OpenFileButton.Click
        OpenFileDialog.InitialDirectory = defaultDirectory

        Try
            If OpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim counter As Integer = 1

                Using file As New StreamReader(OpenFileDialog.FileName, Encoding.UTF8)
                    Do Until file.EndOfStream
                        Dim fileOutput As String = file.ReadLine()
                        ' Fields are split on single spaces, so "P1 42.5 23.3" gives three fields.
                        ' Two spaces in a row create an empty field and the line is rejected.
                        Dim data As String() = Split(fileOutput, " ")

                        Select Case data.Length
                            Case 3
                                ' Double.Parse uses the current culture's decimal separator; a
                                ' parse failure also ends the read in the Catch below.
                                geographicPointList.Add(New GeographicPoint(data(0), Double.Parse(data(1)), Double.Parse(data(2)), 0))
                            Case Else
                                ' counter is the 1-based line number. Points from lines before the
                                ' bad one stay in the list, and the button update below is
                                ' skipped.
                                Throw New Exception(String.Format("Невалиден формат на данните на ред {0}!", counter))
                        End Select

                        counter += 1
                    Loop

                End Using

                TransformButton.Enabled = geographicPointList.Count > 0

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub Transform() Handles TransformButton.Click
        Dim north As Double
        Dim east As Double
        Dim meridianConvergence As Double
        Dim longitudeOfOrigin As Decimal
        Dim scale As Double
        Dim zone As Integer
        Dim ellipsoidIndex As Integer
        Dim degree As Integer

        Dim outText As New StringBuilder()

        ' The zone-type combo items are numbers; the parsed width goes to GaussKruger and into the
        ' report title.
        degree = Int32.Parse(ZoneType.SelectedItem.ToString())
        ellipsoidIndex = EllipsoidsList.SelectedIndex

        If (geographicPointList.Count > 0) Then
            outText.AppendFormat("ГАУСОВА ПРОЕКЦИЯ - {0} ГРАДУСОВИ ИВИЦИ", degree)
            outText.AppendLine()
            outText.AppendLine()

            ' Negative widths left-align each column, so the header and the rows below line up as
            ' fixed-width text.
            outText.AppendFormat("{0,-10} {1,-14} {2,-14} {3,-14} {4,-12} {5,-4} {6,-3}", "Точка", "X[m]", "Y[m]", "Мер. конв.[°]", "Мащаб", "Зона", "Осн. меридиан")
            outText.AppendLine()

            Dim gaussKruger As New CoordinateReferenceSystem.Projected.GaussKruger(degree, earthModel.ellipsoid(ellipsoidIndex))

            For i As Integer = 0 To geographicPointList.Count - 1
                ' The row below is built from north, east, convergence, scale, origin and zone as
                ' they stand after this call for the current point.
                gaussKruger.Transform(geographicPointList(i).Latitude, geographicPointList(i).Longitude, north, east, meridianConvergence, scale, longitudeOfOrigin, zone)

                outText.AppendFormat("{0,-10} {1,-14} {2,-14} {3,-14} {4,-12} {5,-4} {6,-3}", geographicPointList(i).Name, FormatNumber(north, 3, TriState.True, TriState.False, TriState.False),
                                                                                           FormatNumber(east, 3, TriState.True, TriState.False, TriState.False),
                                                                                           FormatNumber(meridianConvergence, 10, TriState.True, TriState.False, TriState.False),
                                                                                           FormatNumber(scale, 10, TriState.True, TriState.False, TriState.False),
                                                                                           zone.ToString(),
                                                                                           Convert.ToInt32(longitudeOfOrigin))

                outText.AppendLine()
            Next

            ' Enabled only here, so a report must exist before it can be saved.
            SaveButton.Enabled = True

            TextLog.Clear()
            TextLog.Text = outText.ToString

        End If

    End Sub

    Private Sub Save() Handles SaveButton.Click
        ' Default name carries the current time so successive saves suggest distinct names.
        SaveFileDialog.FileName = String.Format("Трансформация {0}", Now.ToString("dd-MM-yyyy hh-mm-ss"))

        If SaveFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Try
                File.WriteAllText(SaveFileDialog.FileName, TextLog.Text, Encoding.UTF8)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try

            ' Runs whenever the dialog was confirmed, including when the write above failed.
            SaveButton.Enabled = False

        End If

    End Sub

    Private Sub ChangeEllipsoidIndex() Handles EllipsoidsList.SelectedIndexChanged
        Dim index As Integer = EllipsoidsList.SelectedIndex
        ' Removing the selected item raises this with no selection (-1) before a new one is set.
        If index < 0 Then Return

        SemiMajorAxis.Text = FormatNumber(earthModel.ellipsoid(index).SemiMajorAxis, 3, TriState.True, TriState.False, TriState.True)
        SemiMinorAxis.Text = FormatNumber(earthModel.ellipsoid(index).SemiMinorAxis, 3, TriState.True, TriState.False, TriState.True)
    End Sub

    Private Sub ShowDegreesConversionForm() Handles ItemDegreesConversion.Click
        DegreesConversionForm.Show()
    End Sub

    Private Sub ShowAboutForm() Handles ItemAbout.Click
        AboutForm.ShowDialog()
    End Sub

    Private Sub OpenHomePage() Handles ItemHomePage.Click
        System.Diagnostics.Process.Start("http://valletix.example")
    End Sub

    Private Sub OpenGooglePlusPage() Handles ItemGooglePlusPage.Click
        System.Diagnostics.Process.Start("https://plus.google.com/100000000000000000000")
    End Sub

    Private Sub ShowAddNewEllipsoidForm() Handles ButtonAddNewEllipsoid.Click
        AddNewEllipsoidForm.ShowDialog()
    End Sub

    Private Sub ShowEditExistingEllipsoidForm() Handles ButtonEditExistingEllipsoid.Click
        EditExistingEllipsoidForm.ShowDialog()
    End Sub

    Private Sub DeleteExistingEllipsoid() Handles ButtonDeleteExistingEllipsoid.Click

        Try

            ' At least one ellipsoid must stay, because Transform and the axis boxes index into
            ' the list.
            If (earthModel.ellipsoid.Count <= 1) Then
                Throw New Exception("Не може да изтрие всички елипсоиди!")
            Else
                If MessageBox.Show("Изтриване на съществуващ елипсоид?", "Внимание", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    Dim index As Integer = EllipsoidsList.SelectedIndex

                    ' Removing from earthModel and the list box at the same index keeps their
                    ' positions aligned.
                    earthModel.ellipsoid.RemoveAt(index)

                    With EllipsoidsList
                        .Items.RemoveAt(index)
                        ' Selecting item 0 raises ChangeEllipsoidIndex, which refreshes the axis
                        ' boxes.
                        .SelectedIndex = 0
                    End With

                    ' Bold marks unsaved changes to earthModel; SaveEllipsoidsData sets the font
                    ' back to regular after writing.
                    SaveEllipsoidsDataButton.Font = New Font(SaveEllipsoidsDataButton.Font, FontStyle.Bold)

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    Private Sub SaveEllipsoidsData() Handles SaveEllipsoidsDataButton.Click

        Try
            ' This overwrites Ellipsoids.xml in the folder the program started in, which the file
            ' dialogs may have changed the current directory away from.
            Dim writer As New StreamWriter(Path.Combine(defaultDirectory, ellipsoidsFileLocation))
            Dim serializer As New XmlSerializer(earthModel.GetType)
            Dim ns As New XmlSerializerNamespaces()
            ' An empty prefix mapped to an empty namespace drops the default xsi/xsd declarations
            ' from the written root element.
            ns.Add(String.Empty, String.Empty)
            serializer.Serialize(writer, earthModel, ns)
            writer.Close()
            SaveEllipsoidsDataButton.Font = New Font(SaveEllipsoidsDataButton.Font, FontStyle.Regular)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub ExitApplication() Handles ItemExit.Click
        Application.Exit()
    End Sub

#End Region

End Class
End Namespace
