''' <summary>
''' Checks that the help form shows the expected caption and serial-related label text, and that
''' submitting a non-matching serial replaces the input box's text with an error message.
''' </summary>
Public Class Form2Tests
    <Fact>
    Public Sub HelpWindowShowsItsTitleAndHelpText()
        Using form As New Form2()
            Assert.Contains("Rhythm  Geneza    v.1.0", form.Text)
            Assert.Contains("serial", form.Controls("Label1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RegisterWithWrongSerialSaysWrongSerial()
        Using form As New Form2()
            ' The form must be visible, because PerformClick raises Click only when the button can
            ' be selected.
            form.Show()
            form.Controls("TextBox1").Text = "AAAAA-BBBBB-CCCCC-DDDDD"
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal("Wrong Serial Number !", form.Controls("TextBox1").Text)
        End Using
    End Sub
End Class
