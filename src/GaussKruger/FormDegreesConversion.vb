' Converts an angle between decimal degrees and degrees, minutes and seconds in both directions as
' the user types. Each handler reads only its own input boxes and writes only to separate output
' boxes, so neither triggers the other. Non-numeric input is ignored, and parse errors are shown
' in a message box.
Namespace GaussKruger
Public Class FormDegreesConversion
    ''' <summary>
    ''' Преобразува градуси десетични в градуси минути секунди
    ''' </summary>
    Private Sub decimalDegrees() Handles txtFromDecimalDegrees.TextChanged
        Try
            If IsNumeric(Me.txtFromDecimalDegrees.Text) Then
                Dim dblDecimalDegrees, dblMinutes, dblSeconds As Double
                dblDecimalDegrees = Double.Parse(Me.txtFromDecimalDegrees.Text)
                ' The sign carries into each part: 12.5125 leaves a fraction of 0.5125, which
                ' times 60 is 30.75 minutes, leaving 45 seconds.
                dblMinutes = (dblDecimalDegrees - Math.Truncate(dblDecimalDegrees)) * 60
                dblSeconds = (dblMinutes - Math.Truncate(dblMinutes)) * 60

                Me.txtToDegrees.Text = Math.Truncate(dblDecimalDegrees).ToString
                Me.txtToMinutes.Text = Math.Truncate(dblMinutes).ToString
                Me.txtToSeconds.Text = FormatNumber(dblSeconds, 4, TriState.True)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    ''' <summary>
    ''' Преобразува градуси минути секунди в градуси десетични
    ''' </summary>
    Private Sub dms() Handles txtFromSeconds.TextChanged, txtFromMinutes.TextChanged, txtFromDegrees.TextChanged

        Try

            If (IsNumeric(Me.txtFromDegrees.Text) And IsNumeric(Me.txtFromMinutes.Text) And IsNumeric(Me.txtFromSeconds.Text)) Then
                Dim fromDegrees, fromMinutes As Integer
                Dim dblSeconds As Double
                Dim dblDecimalDegress As Double

                ' Whole-number parsing means a decimal such as 12.5, though accepted by IsNumeric,
                ' throws here and reaches the message box.
                fromDegrees = Integer.Parse(Me.txtFromDegrees.Text)
                fromMinutes = Integer.Parse(Me.txtFromMinutes.Text)
                dblSeconds = Double.Parse(Me.txtFromSeconds.Text)

                ' 12°30'45" gives 12 + 0.5 + 0.0125 = 12.5125.
                dblDecimalDegress = fromDegrees + (fromMinutes / 60) + (dblSeconds / 3600)
                Me.txtToDecimalDegrees.Text = FormatNumber(dblDecimalDegress, 10, TriState.True)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
End Class
End Namespace
