Namespace GaussKruger
Public Class FormAddNewEllipsoid

    ''' <summary>
    ''' Loads initial form view depending on caller action
    ''' </summary>
    Private Sub formLoad() Handles MyBase.Load
        Try
            Select Case FormMain.flag
                Case FormMain.Action.Add
                    btnAction.Text = "Добави"

                    'clear all textboxes from the form
                    For Each c As Control In Controls
                        ' Only one level of nesting is searched, so a text box reaches this loop
                        ' only while it sits inside a group box placed directly on the form.
                        For Each tb As Control In c.Controls
                            ' The exact type is compared, so a control derived from TextBox would
                            ' be skipped.
                            If tb.GetType Is GetType(TextBox) Then
                                With tb
                                    .Text = String.Empty
                                    ' Color.Empty restores the default colour and clears any Aqua
                                    ' mark left by an earlier validation.
                                    .BackColor = Color.Empty
                                End With
                            End If
                        Next
                    Next
                Case FormMain.Action.Change
                    btnAction.Text = "Промени"
                    ' The ellipsoid array and the combo box list must keep the same order, because
                    ' SelectedIndex is used as the array index.
                    txtName.Text = ReferenceSystem.EllipsoidsGroup.Ellipsoids(FormMain.cboEllipsoid.SelectedIndex).Name
                    txtSemiMajorAxis.Text = ReferenceSystem.EllipsoidsGroup.Ellipsoids(FormMain.cboEllipsoid.SelectedIndex).SemiMajorAxis.ToString
                    txtSemiMinorAxis.Text = ReferenceSystem.EllipsoidsGroup.Ellipsoids(FormMain.cboEllipsoid.SelectedIndex).SemiMinorAxis.ToString
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Takes action after btnAction Click event depending of the caller action
    ''' </summary>
    Private Sub action() Handles btnAction.Click
        Dim rejected As Boolean = False
        Try
            'check for null or white spaces
            For Each c As Control In Controls
                For Each cc As Control In c.Controls
                    If cc.GetType Is GetType(TextBox) Then
                        ' The loop does not stop at the first blank field, so every empty field
                        ' gets marked before the save is refused.
                        If Not String.IsNullOrWhiteSpace(cc.Text) Then
                            cc.BackColor = Color.Empty
                        Else
                            rejected = True
                            cc.BackColor = Color.Aqua
                        End If
                    End If
                Next
            Next

            'do not proceed witin if something was found to be illegal
            If Not rejected Then
                Select Case FormMain.flag
                    Case FormMain.Action.Add
                        ' Built before the resize, so an axis that is not a number leaves the
                        ' array as it was.
                        Dim newEllipsoid As New ReferenceSystem.Ellipsoid(txtName.Text, Double.Parse(txtSemiMajorAxis.Text), Double.Parse(txtSemiMinorAxis.Text))
                        'resize the collection
                        ReDim Preserve ReferenceSystem.EllipsoidsGroup.Ellipsoids(UBound(ReferenceSystem.EllipsoidsGroup.Ellipsoids) + 1)
                        ReferenceSystem.EllipsoidsGroup.Ellipsoids(UBound(ReferenceSystem.EllipsoidsGroup.Ellipsoids)) = newEllipsoid

                        ' Perform Add on the form
                        With FormMain.cboEllipsoid
                            .Items.Add(txtName.Text)
                        End With
                        MsgBox(String.Format("Елипсоидът {0} беше добавен успешно", txtName.Text), MsgBoxStyle.Information)
                    Case FormMain.Action.Change
                        ' Perform Change on memory collection with a new entry, so that nothing changes
                        ' unless both axes are numbers and the derived values follow the new axes.
                        ReferenceSystem.EllipsoidsGroup.Ellipsoids(FormMain.cboEllipsoid.SelectedIndex) = _
                            New ReferenceSystem.Ellipsoid(txtName.Text, Double.Parse(txtSemiMajorAxis.Text), Double.Parse(txtSemiMinorAxis.Text))

                        ' Perform change on the form
                        FormMain.cboEllipsoid.Items(FormMain.cboEllipsoid.SelectedIndex) = txtName.Text
                        With FormMain
                            .txtEquatorialRadius.Text = txtSemiMajorAxis.Text
                            .txtPolarRadius.Text = txtSemiMinorAxis.Text
                        End With
                        MsgBox(String.Format("Елипсоидът {0} беше добавен успешно", txtName.Text), MsgBoxStyle.Information)
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Action to take on the cancel click button event
    ''' </summary>
    Private Sub cancel() Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
End Namespace
