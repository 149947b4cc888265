' Form that builds its designer controls, then closes and disposes itself when its button is
' clicked.
Namespace QUAVITRO
Partial Public Class AboutForm
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CloseForm() Handles CloseFormButton.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
End Namespace
