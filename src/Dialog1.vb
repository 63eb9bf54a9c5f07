''' <summary>
''' Tutorial that Help > Program help opens: the steps for the main window.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        'Closes the tutorial
        Me.Close()
    End Sub
End Class
