''' <summary>
''' Dialog that writes a whole number into column 3 of form1's grid at row index; the caller sets
''' both fields first.
''' </summary>
Public Class Order

    Public form1 As Form1
    Public index As Integer

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not IsNumeric(TextBox1.Text) Then
            MsgBox("注文回数は数字で入力してください。", MsgBoxStyle.Exclamation, "注文回数の変更")
            Exit Sub
        End If
        ' IsNumeric accepts decimals, and CInt rounds them to even, so "2.5" stores 2.
        form1.DataGridView1.Item(3, index).Value = CInt(TextBox1.Text)
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
