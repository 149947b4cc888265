' Closes the about dialog when its close button is clicked, and shows any failure during closing
' in a critical message box.
Namespace GaussKruger
Public Class FormAbout

    Private Sub formClose()
        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        formClose()
    End Sub

End Class
End Namespace
