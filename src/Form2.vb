''' <summary>
''' Passes TextBox1's trimmed text to form1.AddByASIN and closes the dialog.
''' </summary>
Public Class Form2

    Public form1 As Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        form1.AddByASIN(TextBox1.Text.Trim())
        Me.Close()
    End Sub
End Class
