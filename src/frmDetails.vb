''' <summary>
''' Displays a caller-supplied log string in TextBox1, replacing any earlier text, and closes itself
''' when Button1 is clicked.
''' </summary>
Public Class frmDetails

    Public Sub loadDetails(ByVal log As String)
        TextBox1.Text = log
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
