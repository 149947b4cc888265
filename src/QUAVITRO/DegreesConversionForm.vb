Namespace QUAVITRO
Public Class DegreesConversionForm

#Region "Methods"
    ''' <summary>
    ''' Convert DD (decimal degrees) to DMS (degrees, minutes, seconds) values
    ''' </summary>
    Private Sub ConvertToDegreesMinutesSeconds() Handles DecimalDegreesInput.TextChanged
        ' Text that is not a decimal number, such as an empty box, leaves the previous outputs
        ' in place.
        Dim decimalDegrees As Decimal
        If Decimal.TryParse(DecimalDegreesInput.Text, decimalDegrees) Then
            ' Truncate rounds toward zero, so a negative angle also gives negative minutes and
            ' seconds: -12.5125 gives -12, -30, -45.
            Dim minutes As Decimal = (decimalDegrees - Math.Truncate(decimalDegrees)) * 60
            Dim seconds As Decimal = (minutes - Math.Truncate(minutes)) * 60
            DegreesOutput.Text = Math.Truncate(decimalDegrees).ToString
            MinutesOutput.Text = Math.Truncate(minutes).ToString
            SecondsOutput.Text = FormatNumber(seconds, 4, TriState.True, TriState.False, TriState.False)
        End If
    End Sub

    ''' <summary>
    ''' Convert DMS (degrees, minutes, seconds) to DD (decimal degrees) value
    ''' </summary>
    Private Sub ConvertToDecimalDegrees() Handles SecondsInput.TextChanged, MinutesInput.TextChanged, DegreesInput.TextChanged
        Dim inputDegrees, inputMinutes, inputSeconds As Decimal
        If Decimal.TryParse(DegreesInput.Text, inputDegrees) And Decimal.TryParse(MinutesInput.Text, inputMinutes) And Decimal.TryParse(SecondsInput.Text, inputSeconds) Then
            ' Each part is added with its own sign: 12, 30, 45 gives 12.5125, but -12, 30, 0 gives
            ' -11.5.
            Dim convertedDecimalDegrees As Decimal = inputDegrees + (inputMinutes / 60) + (inputSeconds / 3600)
            DecimalDegreesOutput.Text = FormatNumber(convertedDecimalDegrees, 10, TriState.True, TriState.False, TriState.False)
        End If
    End Sub
#End Region

End Class
End Namespace
