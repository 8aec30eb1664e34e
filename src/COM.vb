''' <summary>
''' Keeps each rich text box scrolled to its newest text on every change, but only while its
''' checkbox is ticked: CheckBox5 for RichTextBox1, CheckBox1 for RichTextBox2.
''' </summary>
Public Class COM
    Private Sub RichTextBox1_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox1.TextChanged
        If CheckBox5.Checked Then
            RichTextBox1.SelectionStart = RichTextBox1.Text.Length
            RichTextBox1.ScrollToCaret()
        End If
    End Sub

    Private Sub RichTextBox2_TextChanged(sender As Object, e As EventArgs) Handles RichTextBox2.TextChanged
        If CheckBox1.Checked Then
            RichTextBox2.SelectionStart = RichTextBox2.Text.Length
            RichTextBox2.ScrollToCaret()
        End If
    End Sub
End Class
