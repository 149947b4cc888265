''' <summary>
''' Drives the ellipsoid add and edit dialogs, which reach the main window through its default
''' instance, so each of those tests first shows a fresh default MainForm and clears it at the end.
''' A rejected field turns Aqua while the model, the ellipsoid list and the unbolded save button
''' stay as loaded. The degrees converter and the About window are checked on their own, and the
''' converter is never shown because it reacts to text changes alone.
''' </summary>
Public Class DialogTests
    Inherits DataFolder

    <Theory>
    <InlineData("  ")>
    <InlineData("6356911.946 m")>
    Public Sub AddEllipsoidMarksAnEmptyOrNonNumericFieldAndAddsNothing(minorAxis As String)
        ' Created before the dialog so the dialog finds a loaded window holding the three shipped
        ' ellipsoids.
        Dim main = ShownDefaultMainForm()
        Using form As New QUAVITRO.AddNewEllipsoidForm()
            form.Show()
            form.EllipsoidNameInput.Text = "Хейфорд 1909"
            form.SemiMajorAxisInput.Text = "6378388"
            form.SemiMinorAxisInput.Text = minorAxis
            form.ApplyChangesButton.PerformClick()

            ' Both whitespace and a number followed by a unit are rejected, while the valid major
            ' axis stays unmarked.
            Assert.Equal(Color.Aqua, form.SemiMinorAxisInput.BackColor)
            Assert.NotEqual(Color.Aqua, form.SemiMajorAxisInput.BackColor)
            Assert.Equal(3, main.earthModel.ellipsoid.Count)
            Assert.Equal(3, main.EllipsoidsList.Items.Count)
            Assert.False(main.SaveEllipsoidsDataButton.Font.Bold)
        End Using
        ' Assigning Nothing disposes the default instance, so the next test builds its own.
        My.MyProject.Forms.MainForm = Nothing
    End Sub

    <Fact>
    Public Sub EditEllipsoidMarksANonNumericFieldAndChangesNothing()
        Dim main = ShownDefaultMainForm()
        Using form As New QUAVITRO.EditExistingEllipsoidForm()
            form.Show()
            form.SemiMajorAxisInput.Text = "6378137 m"
            form.ApplyChangesButton.PerformClick()

            Assert.Equal(Color.Aqua, form.SemiMajorAxisInput.BackColor)
            Assert.Equal(6378137, main.earthModel.ellipsoid(0).SemiMajorAxis)
            Assert.False(main.SaveEllipsoidsDataButton.Font.Bold)
        End Using
        My.MyProject.Forms.MainForm = Nothing
    End Sub

    ''' <summary>
    ''' A fresh default main window, the one the ellipsoid dialogs reach through MainForm.
    ''' </summary>
    Private Shared Function ShownDefaultMainForm() As QUAVITRO.MainForm
        My.MyProject.Forms.MainForm = Nothing
        Dim main = My.MyProject.Forms.MainForm
        main.Show()
        Return main
    End Function

    <Fact>
    Public Sub DegreesConverterConvertsBothWays()
        Using form As New QUAVITRO.DegreesConversionForm()
            form.DecimalDegreesInput.Text = "42.6975"
            ' 0.6975° is 41.85′, which gives 41′ and 0.85 × 60 = 51″.
            Assert.Equal({"42", "41", "51.0000"}, {form.DegreesOutput.Text, form.MinutesOutput.Text, form.SecondsOutput.Text})

            form.DegreesInput.Text = "23"
            form.MinutesInput.Text = "19"
            form.SecondsInput.Text = "21.6"
            ' 19/60 + 21.6/3600 = 0.3166667 + 0.006, so the result is 23.3226666667.
            Assert.Equal("23.3226666667", form.DecimalDegreesOutput.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutCloseButtonClosesTheForm()
        Dim closed As Boolean = False
        Using form As New QUAVITRO.AboutForm()
            AddHandler form.FormClosed, Sub() closed = True
            form.Show()
            form.CloseFormButton.PerformClick()
            Assert.True(closed)
        End Using
    End Sub
End Class
