Namespace QUAVITRO
Public Class DegreesConversionForm

#Region "Methods"
    ''' <summary>
    ''' Convert DD (decimal degrees) to DMS (degrees, minutes, seconds) values
    ''' </summary>
    Private Sub ConvertToDecimalDegrees() Handles DecimalDegreesInput.TextChanged
        ' Text that is not a decimal number, such as an empty box, leaves the previous outputs
        ' in place.
        Dim m_DecimalDegrees As Decimal
        If Decimal.TryParse(DecimalDegreesInput.Text, m_DecimalDegrees) Then
            Dim m_DegreesSeparate As Decimal = m_DecimalDegrees
            ' Truncate rounds toward zero, so a negative angle also gives negative minutes and
            ' seconds: -12.5125 gives -12, -30, -45.
            Dim m_MinutesSeparate As Decimal = (m_DegreesSeparate - Math.Truncate(m_DegreesSeparate)) * 60
            Dim m_SecondsSeparate As Decimal = (m_MinutesSeparate - Math.Truncate(m_MinutesSeparate)) * 60
            DegreesOutput.Text = Math.Truncate(m_DegreesSeparate).ToString
            MinutesOutput.Text = Math.Truncate(m_MinutesSeparate).ToString
            SecondsOutput.Text = FormatNumber(m_SecondsSeparate, 4, TriState.True, TriState.False, TriState.False)
        End If
    End Sub

    ''' <summary>
    ''' Convert DMS (degrees, minutes, seconds) to DD (decimal degrees) value
    ''' </summary>
    Private Sub ConvertToDegreesMinutesSeconds() Handles SecondsInput.TextChanged, MinutesInput.TextChanged, DegreesInput.TextChanged
        Dim m_InputDegrees, m_InputMinutes, m_InputSeconds As Decimal
        If Decimal.TryParse(DegreesInput.Text, m_InputDegrees) And Decimal.TryParse(MinutesInput.Text, m_InputMinutes) And Decimal.TryParse(SecondsInput.Text, m_InputSeconds) Then
            ' Each part is added with its own sign: 12, 30, 45 gives 12.5125, but -12, 30, 0 gives
            ' -11.5.
            Dim m_ConvertedDecimalDegrees As Decimal = m_InputDegrees + (m_InputMinutes / 60) + (m_InputSeconds / 3600)
            DecimalDegreesOutput.Text = FormatNumber(m_ConvertedDecimalDegrees, 10, TriState.True, TriState.False, TriState.False)
        End If
    End Sub
#End Region

End Class
End Namespace
