Public Class Form2Tests
    <Fact>
    Public Sub HelpWindowShowsItsTitleAndHelpText()
        Using form As New Form2()
            Assert.Contains("Rhythm  Geneza    v.1.0", form.Text)
            Assert.Contains("serial", form.Controls("Label1").Text)
        End Using
    End Sub

End Class
