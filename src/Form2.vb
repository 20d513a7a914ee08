''' <summary>
''' Checks the text box against one fixed serial when the button is clicked, then replaces the typed
''' text with a result message and, on a match, disables the button.
''' </summary>
Public Class Form2
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "AX29W-FRY41-MD5H7-86HQP" Then
            TextBox1.Text = " Success, Registered, Thank you."
            Button1.Enabled = False
        Else
            ' The message overwrites the entry, so a retry needs the box cleared first.
            TextBox1.Text = "Wrong Serial Number !"
        End If
    End Sub
End Class
