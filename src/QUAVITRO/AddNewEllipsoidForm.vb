Namespace QUAVITRO
''' <summary>
''' The form stays open after a successful add, and each valid click adds another entry, even under
''' a name that is already listed.
''' </summary>
Public Class AddNewEllipsoidForm

#Region "Методи"
    ''' <summary>
    ''' Метод, в който се проверяват всички полета за въведни данни. Всички полета,
    ''' които нямат въведени данни се подчертават с различен цвят. Ако всички полета са
    ''' попълнени, добавеният елипсид бива записан в масива и списъка с всички налични елипсоиди.
    ''' Освен това бутона за запис се оцветява.
    ''' </summary>
    Private Sub ApplyChanges() Handles ApplyChangesButton.Click

        Dim AnyEmptyFields As Boolean = False
        Dim AxisValue As Double

        ' цикъл, проверяващ всички полета за въведени данни
        ' по-конкретно, полетата попадащи в категорията "TextBox"
        For Each ParentControl As Control In Me.Controls
            For Each Field As Control In ParentControl.Controls
                ' The check goes only one level deep, into the children of the form's own
                ' controls, so a text box needs to sit inside a container such as the group boxes
                ' to be checked. Only exact TextBox types match.
                If Field.GetType() Is GetType(TextBox) Then

                    ' проверка дали съдържанието на полето не е само с празни символи
                    ' An axis field must also hold a number that Double.Parse below accepts.
                    If Not String.IsNullOrWhiteSpace(Field.Text) AndAlso (Field Is Me.EllipsoidNameInput OrElse Double.TryParse(Field.Text, AxisValue)) Then
                        ' Resetting to the default colour clears the mark left by an earlier
                        ' failed attempt.
                        Field.BackColor = System.Drawing.Color.Empty
                    Else
                        AnyEmptyFields = True
                        Field.BackColor = System.Drawing.Color.Aqua
                    End If
                End If
            Next
        Next

        If Not AnyEmptyFields Then

            ' заделяне на променливи, в които ще се съхраняват данните
            ' и присвояване на стойности
            Dim EllipsoidName As String = Me.EllipsoidNameInput.Text
            ' The check above let only numbers through in the axis fields. The decimal separator
            ' follows the current culture.
            Dim SemiMajorAxis As Double = Double.Parse(Me.SemiMajorAxisInput.Text)
            Dim SemiMinorAxis As Double = Double.Parse(Me.SemiMinorAxisInput.Text)

            ' присвояване на преди това обявените променливни на нов обект
            MainForm.earthModel.ellipsoid.Add(New EarthModel.Ellipsoid(EllipsoidName, SemiMajorAxis, SemiMinorAxis))

            ' добавяне към списъка с всички елипсоиди на добавения пред този момент елипсоид
            MainForm.EllipsoidsList.Items.Add(Me.EllipsoidNameInput.Text)

            ' съобщение за успешно добавяне на елипсоид, който пред този момент е даден от
            ' EllipsoidName
            MsgBox(String.Format("Елипсоидът {0} беше добавен успешно!", EllipsoidName), MsgBoxStyle.Information)

            ' оцветяване на бутона за запис
            MainForm.SaveEllipsoidsDataButton.Font = New Font(MainForm.SaveEllipsoidsDataButton.Font, Drawing.FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' Метод имащ за цел затварянето на формата. Този метод затваря и освобождава 
    ''' временните променливи отделени за формата, така че програмата да не работи излишно на
    ''' и да пести ресурс.
    ''' </summary>
    Private Sub CloseForm() Handles CloseFormButton.Click

        Close()
        Dispose()
    End Sub
#End Region

End Class
End Namespace
