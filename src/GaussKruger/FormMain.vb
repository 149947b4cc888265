' Shows the main window of a coordinate converter that turns geographic points into Gauss-Krüger
' projected coordinates. On load it validates the ellipsoid XML against the XSD, deserializes it
' into ReferenceSystem.EllipsoidsGroup and fills cboEllipsoid from it. Points read from text files
' pile up in point(), and btnTransformation projects each of them with the selected ellipsoid and
' zone width into txtResult, which btnSave can then write out. Ellipsoids can be added, edited or
' deleted in memory, and btnApplyChanges serializes the group back over the XML file.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace GaussKruger
Public Class FormMain
    ''' <summary>
    ''' Taken once, when the form is built, so it stays the start-up folder even after a file dialog
    ''' changes the current directory.
    ''' </summary>
    Dim default_directory As String = System.IO.Directory.GetCurrentDirectory()
    ''' <summary>
    ''' Starts as an empty array, not Nothing, so the Length checks work before any file is read.
    ''' Nothing here ever clears it, so each file read adds to the points already held.
    ''' </summary>
    Dim point() As ReferenceSystem.GeographicPoint = {} 'масив, в който се записват всички координати
    ''' <summary>
    ''' Both file names are relative to the folder the program starts in. Saving joins xmlFile to
    ''' default_directory, since the file dialogs may change the current directory.
    ''' </summary>
    Dim xmlFile As String = "Ellipsoids.xml"
    Dim xsdFile As String = "EllipsoidSchema.xsd"
    ''' <summary>
    ''' Set by manageEllipsoids just before FormAddNewEllipsoid opens.
    ''' </summary>
    Public flag As Integer

    ''' <summary>
    ''' The values of flag that FormAddNewEllipsoid dispatches on.
    ''' </summary>
    Public Enum Action
        Add = 1
        Change = 2
    End Enum

    Public Sub New()
        InitializeComponent()
        ' Wired here rather than with Handles; relaxed delegate conversion lets the parameterless
        ' addPoints serve as a Click handler.
        AddHandler btnAddPoints.Click, AddressOf addPoints
    End Sub

    Private Sub appLoad() Handles MyBase.Load
        Dim document As New XmlDocument
        Dim schema As New XmlSchemaSet

        ' Each step depends on the one before it: schema, then XML load and validation, then
        ' deserialization, then the controls. Any failure jumps to the message box and leaves the
        ' later controls unfilled.
        Try
            ' добавяне на XSD схемата
            If File.Exists(xsdFile) Then
                schema.Add(String.Empty, xsdFile)
            Else
                Throw New Exception(String.Format("Файлът {0} не може да бъде открит", xsdFile))
            End If

            ' Зареждане на XML файла във файл от документа
            If File.Exists(xmlFile) Then
                With document
                    ' With no resolver, the document does not fetch external resources such as
                    ' DTDs or entities while it loads.
                    .XmlResolver = Nothing
                    .Load(xmlFile)
                    .Schemas.Add(schema)
                    ' ValidationEventHandler throws on every callback, so the first schema error
                    ' or warning aborts the whole load.
                    .Validate(New ValidationEventHandler(AddressOf Me.ValidationEventHandler))
                End With
            Else
                Throw New Exception(String.Format("Файлът {0} не може да бъде открит", xmlFile))
            End If

            ' десереализация на зареденият файл - от XML в клас
            Dim Reader As New StreamReader(xmlFile)
            ' The serializer type comes from the current EllipsoidsGroup instance, so that field
            ' must already hold an object before this runs.
            Dim Serializer As New XmlSerializer(ReferenceSystem.EllipsoidsGroup.GetType())
            ReferenceSystem.EllipsoidsGroup = CType(Serializer.Deserialize(Reader), ReferenceSystem.Group)
            Reader.Close()

            ' изпълване на списъка с елипсоиди
            cboEllipsoid.Items.Clear()
            For index As Integer = 0 To ReferenceSystem.EllipsoidsGroup.Ellipsoids.Length - 1
                cboEllipsoid.Items.Add(ReferenceSystem.EllipsoidsGroup.Ellipsoids(index).Name)
            Next

            cboType.SelectedIndex = 0
            ' This raises SelectedIndexChanged, which runs ellipsoidChange. With no ellipsoids in
            ' the file it throws, and the failure ends in the Catch.
            cboEllipsoid.SelectedIndex = 0
            txtEquatorialRadius.Text = FormatNumber(ReferenceSystem.EllipsoidsGroup.Ellipsoids(0).SemiMajorAxis, 3, TriState.True, TriState.False, TriState.False)
            txtPolarRadius.Text = FormatNumber(ReferenceSystem.EllipsoidsGroup.Ellipsoids(0).SemiMinorAxis, 3, TriState.True, TriState.False, TriState.False)
            ' point() is still empty at start-up, so the transform button begins disabled.
            btnTransformation.Enabled = point.Length > 0
            btnSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the "name latitude longitude" lines of the file chosen in OpenFD to point(). A line
    ''' with another number of fields stops the read; the lines before it stay.
    ''' </summary>
    Private Sub addPoints()
        Try
            With OpenFD
                .Filter = "Текстови файлове (*.txt)|*.txt"
                .Title = "Отваряне на файл:"
                .InitialDirectory = default_directory
            End With

            If OpenFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim lineNumber As Integer = 0
                ' The lines are split on a single space. For example, "T1 42.5 23.3" gives three
                ' fields, while a blank line or a double space gives another count and stops the
                ' read.
                For Each line As String In File.ReadAllLines(OpenFD.FileName, System.Text.Encoding.UTF8)
                    lineNumber += 1
                    Dim fields As String() = line.Split(" "c)
                    If fields.Length <> 3 Then
                        Throw New Exception(String.Format("Невалиден формат на данните на ред {0}", lineNumber))
                    End If
                    ' This grows the array by one slot. With a Length of 2, the new upper bound is
                    ' 2 and the Length becomes 3, so UBound on the next line points at the new
                    ' slot.
                    ReDim Preserve point(point.Length)
                    ' Both numbers are parsed with the current culture's decimal separator, and a
                    ' parse failure also stops the read at that line.
                    point(UBound(point)) = New ReferenceSystem.GeographicPoint(fields(0), Double.Parse(fields(1)), Double.Parse(fields(2)), 0)
                Next
                ' Skipped when a line throws, so the button keeps its earlier state even if some
                ' points of the file were added.
                btnTransformation.Enabled = point.Length > 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
    Private Sub ValidationEventHandler(ByVal sender As Object, ByVal e As ValidationEventArgs)
        ' The exception rises out of document.Validate into the Catch of appLoad.
        Throw New Exception(e.Message)
    End Sub


    Private Sub transform() Handles btnTransformation.Click
        Dim y, x, longitudeZeroGrade, scale, meridianConvergence As Double
        Dim gaussKrugerZone As Integer

        Try
            ' With no points loaded, txtResult and the save button stay unchanged.
            If point.Length > 0 Then
                'изчистване текстовото поле
                With txtResult
                    .Clear()

                    'изписване на заглавие
                    .Text = String.Format("ГАУСОВА ПРОЕКЦИЯ - {0} ГРАДУСОВИ ИВИЦИ{1}{2}", cboType.SelectedItem, Environment.NewLine, Environment.NewLine)

                    'изписване на таблица
                    .Text &= String.Format("{0} {1} {2} {3} {4} {5} {6}{7}", "Точка".PadRight(10), "X[m]".PadRight(14), "Y[m]".PadRight(14), "Мер. конв.[°]".PadRight(14), "Мащаб".PadRight(12), "Зона".PadRight(4), "L0".PadRight(3), Environment.NewLine)
                End With

                For i As Integer = 0 To point.Length - 1
                    ' CInt gives 3 or 6 from the cboType items. The ByRef outputs are overwritten
                    ' for each point.
                    GaussKrugerProjection.transformToProjected(CInt(cboType.SelectedItem), point(i).Latitude, point(i).Longitude, ReferenceSystem.EllipsoidsGroup.Ellipsoids(cboEllipsoid.SelectedIndex), x, y, meridianConvergence, scale, longitudeZeroGrade, gaussKrugerZone)

                    'Извеждане на конвертираните координати
                    With txtResult
                        ' The padding widths 10/14/14/14/12/4 match the header row, so the columns
                        ' line up in monospaced text. L0 is written with default number
                        ' formatting.
                        .Text &= String.Format("{0} {1} {2} {3} {4} {5} {6}{7}", point(i).Name.PadRight(10), FormatNumber(x, 3, TriState.True, TriState.False, TriState.False).PadRight(14), FormatNumber(y, 3, TriState.True, TriState.False, TriState.False).PadRight(14), FormatNumber(meridianConvergence, 10, TriState.True, TriState.False, TriState.False).PadRight(14), FormatNumber(scale, 10, TriState.True, TriState.False, TriState.False).PadRight(12), CStr(gaussKrugerZone).PadRight(4), longitudeZeroGrade, Environment.NewLine)
                    End With
                Next
                ' Saving becomes possible only once a result has been produced.
                btnSave.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub save() Handles btnSave.Click
        Try
            With SaveFD
                .Filter = "Текстови файлове (*.txt)|*.txt"
                .FilterIndex = 1
                .Title = "Записване на файл:"
                ' The default name holds the current date and time, so repeated saves suggest
                ' different names.
                .FileName = String.Format("Трансформация {0}", Now.ToString("dd-MM-yyyy hh-mm-ss"))
            End With

            If SaveFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtResult.SaveFile(SaveFD.FileName, RichTextBoxStreamType.PlainText)
                ' Disabled again until the next transform writes a new result.
                btnSave.Enabled = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ellipsoidChange() Handles cboEllipsoid.SelectedIndexChanged
        Try
            ' Removing the selected item raises this with no selection (-1) before a new one is set.
            If cboEllipsoid.SelectedIndex < 0 Then Return
            txtEquatorialRadius.Text = FormatNumber(ReferenceSystem.EllipsoidsGroup.Ellipsoids(cboEllipsoid.SelectedIndex).SemiMajorAxis, 3, TriState.True, TriState.False, TriState.False)
            txtPolarRadius.Text = FormatNumber(ReferenceSystem.EllipsoidsGroup.Ellipsoids(cboEllipsoid.SelectedIndex).SemiMinorAxis, 3, TriState.True, TriState.False, TriState.False)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub converter() Handles itmDegreesConverter.Click
        Try
            ' Uses the default form instance and opens it without blocking the main window, unlike
            ' the modal About box.
            FormDegreesConversion.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub help() Handles itmAbout.Click
        Try
            FormAbout.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub homePage() Handles itmHomePage.Click
        Try
            ' Process.Start on an address opens it with the system's default handler.
            Process.Start("http://freeware-home.example")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub googlePlus() Handles itmGooglePlus.Click
        Try
            Process.Start("https://plus.google.com/100000000000000000001")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub appClose() Handles itmClose.Click
        Try
            Application.Exit()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub manageEllipsoids(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddNewEllipsoid.Click, btnEditEllipsoid.Click
        Try
            ' The choice depends on the button captions. A caption matching neither case leaves
            ' flag at its previous value.
            Select Case CType(sender, ToolStripButton).Text
                Case "Добавяне"
                    flag = Action.Add
                Case "Редактиране"
                    flag = Action.Change
            End Select
            ' Opened modally, so this form waits until the dialog closes.
            FormAddNewEllipsoid.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub deleteEllipsoid() Handles btnDeleteEllipsoid.Click
        Try
            Dim answer As DialogResult
            answer = MessageBox.Show("Изтриване на елипсоид?", "Изтриване на елипсоид", MessageBoxButtons.YesNo)
            If answer = Windows.Forms.DialogResult.Yes Then
                ' At least one ellipsoid must remain, because appLoad and ellipsoidChange index
                ' the array from 0.
                If ReferenceSystem.EllipsoidsGroup.Ellipsoids.Length > 1 Then
                    Dim selected_index As Integer = cboEllipsoid.SelectedIndex
                    'преместване на всички обекти от масива с една позиция в посока към началото на масива
                    For index As Integer = selected_index To UBound(ReferenceSystem.EllipsoidsGroup.Ellipsoids) - 1
                        ReferenceSystem.EllipsoidsGroup.Ellipsoids(index) = ReferenceSystem.EllipsoidsGroup.Ellipsoids(index + 1)
                    Next index

                    'Премахване на последната позиция от масива
                    ReDim Preserve ReferenceSystem.EllipsoidsGroup.Ellipsoids(UBound(ReferenceSystem.EllipsoidsGroup.Ellipsoids) - 1)
                    'премахване на името на обекта от списъка
                    With cboEllipsoid
                        .Items.RemoveAt(selected_index)
                        ' Selecting the first item refreshes the radius boxes through
                        ' ellipsoidChange. The deletion stays in memory until btnApplyChanges
                        ' writes the file.
                        .SelectedIndex = 0
                    End With
                Else
                    Throw New Exception("Не може да изтрие всички елипсоиди")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ellipsoidsToXML() Handles btnApplyChanges.Click
        Try
            'сериализация на масив към XML файл
            Dim Writer As New StreamWriter(Path.Combine(default_directory, xmlFile))
            Dim Serializer As New XmlSerializer(ReferenceSystem.EllipsoidsGroup.GetType())
            Dim ns As New XmlSerializerNamespaces()
            ' Mapping the empty prefix to the empty namespace stops the serializer from adding the
            ' default xsi and xsd namespace declarations to the root element.
            ns.Add(String.Empty, String.Empty)
            Serializer.Serialize(Writer, ReferenceSystem.EllipsoidsGroup, ns)
            Writer.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
End Namespace
