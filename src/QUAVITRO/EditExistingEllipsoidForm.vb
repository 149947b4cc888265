' Edits the ellipsoid selected in the main form's list. On load, the selected entry's name and
' axes are copied into the text boxes and its index is remembered. On apply, the boxes are
' checked, the entry at that index is replaced, and the main form's list label and axis fields are
' updated. The save button is then made bold.
Namespace QUAVITRO
Public Class EditExistingEllipsoidForm

    ''' <summary>
    ''' Set once on load and used for both the ellipsoid collection and the list items, so both stay
    ''' aligned at the same position.
    ''' </summary>
    Dim ellipsoidIndex As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Initialize() Handles MyBase.Load
        ellipsoidIndex = MainForm.EllipsoidsList.SelectedIndex
        EllipsoidNameInput.Text = MainForm.earthModel.ellipsoid(ellipsoidIndex).Name
        SemiMajorAxisInput.Text = MainForm.earthModel.ellipsoid(ellipsoidIndex).SemiMajorAxis.ToString
        SemiMinorAxisInput.Text = MainForm.earthModel.ellipsoid(ellipsoidIndex).SemiMinorAxis.ToString
    End Sub

    Private Sub ApplyChanges() Handles ApplyChangesButton.Click
        Dim inputHasErrors As Boolean = False
        Dim axisValue As Double
        ' Only text boxes one level inside the form's top-level containers are checked, and every
        ' one is checked, so all bad boxes are highlighted in a single pass.
        For Each top_ctrl As Control In Me.Controls
            For Each bottom_ctrl As Control In top_ctrl.Controls
                ' This is an exact type match, so controls derived from TextBox are not checked.
                If bottom_ctrl.GetType() Is GetType(TextBox) Then
                    ' An axis box must also hold a number that Double.Parse below accepts.
                    If Not String.IsNullOrWhiteSpace(bottom_ctrl.Text) AndAlso (bottom_ctrl Is EllipsoidNameInput OrElse Double.TryParse(bottom_ctrl.Text, axisValue)) Then
                        bottom_ctrl.BackColor = Color.Empty
                    Else
                        inputHasErrors = True
                        bottom_ctrl.BackColor = Color.Aqua
                    End If
                End If
            Next
        Next
        ' For example, a semi-major axis of "abc" fails TryParse, so that box turns aqua and
        ' nothing is written.
        If Not inputHasErrors Then

            Dim ellipsoidName As String = EllipsoidNameInput.Text
            Dim semiMajorAxisData As Double = Double.Parse(SemiMajorAxisInput.Text)
            Dim semiMinorAxisData As Double = Double.Parse(SemiMinorAxisInput.Text)

            ' A new entry, so that its derived values follow the new axes.
            MainForm.earthModel.ellipsoid(ellipsoidIndex) = New EarthModel.Ellipsoid(ellipsoidName, semiMajorAxisData, semiMinorAxisData)

            MainForm.EllipsoidsList.Items(ellipsoidIndex) = ellipsoidName
            With MainForm
                .SemiMajorAxis.Text = semiMajorAxisData.ToString
                .SemiMinorAxis.Text = semiMinorAxisData.ToString
            End With

            ' Bold font is the only mark left that the ellipsoid data has unsaved changes.
            MainForm.SaveEllipsoidsDataButton.Font = New Font(MainForm.SaveEllipsoidsDataButton.Font, FontStyle.Bold)
            MsgBox(String.Format("Елипсоидът {0} беше редактиран успешно!", ellipsoidName), MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub CloseForm() Handles CloseFormButton.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
