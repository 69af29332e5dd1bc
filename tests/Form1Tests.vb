Imports Xunit

Public Class Form1Tests
    <Fact>
    Public Sub ShownFormPassesItsSelfChecks()
        Using form As New Form1
            form.Show()
            ' After Show, TextBox4 must still be empty.
            Assert.Equal("", form.TextBox4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LeavingAnyFieldShowsThePassword()
        Using form As New Form1
            form.Show()
            form.TextBox1.Text = "master"
            form.TextBox2.Text = "example.org"
            form.TextBox3.Text = "alice"
            For Each field In {form.TextBox1, form.TextBox2, form.TextBox3}
                ' Cleared each pass so an earlier field's result cannot satisfy this check.
                form.TextBox4.Text = ""
                field.Select()
                ' Moving focus to TextBox4 is what makes the field lose focus.
                form.TextBox4.Select()
                ' Same expected text for all three fields.
                Assert.Equal("fANX4rsM9MjGcJx8Bgx1JSS9qES", form.TextBox4.Text)
            Next
        End Using
    End Sub
End Class
