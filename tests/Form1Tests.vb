''' <summary>
''' Each test makes and shows Form1 as the program does.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsTheTitleAndAllButtonsWithTheirCaptions()
        Using form As New Form1()
            form.Show()
            Assert.Equal("DJI GO4 DJI FLY APP V8", form.Text)
            Dim group1 = form.Controls.Find("GroupBox1", True)(0).Controls.OfType(Of Button)().ToList()
            Dim group3 = form.Controls.Find("GroupBox3", True)(0).Controls.OfType(Of Button)().ToList()
            Dim onForm = form.Controls.OfType(Of Button)().ToList()
            Assert.Equal(Names(Enumerable.Range(1, 43)), group1.Select(Function(b) b.Name).OrderBy(Function(n) n))
            Assert.Equal(Names(Enumerable.Range(48, 19)), group3.Select(Function(b) b.Name).OrderBy(Function(n) n))
            Assert.Equal(Names({67, 68}), onForm.Select(Function(b) b.Name).OrderBy(Function(n) n))
            Assert.All(group1, Sub(b) Assert.StartsWith("DJI GO 4 v4.", b.Text))
            Assert.All(group3.Concat(onForm).Where(Function(b) b.Name <> "Button66"), Sub(b) Assert.StartsWith("DJI FLY v1.", b.Text))
            Assert.Contains("buying me a coffee", group3.Single(Function(b) b.Name = "Button66").Text)
            Assert.Equal(64, group1.Concat(group3).Concat(onForm).Select(Function(b) b.Text).Distinct().Count())
        End Using
    End Sub

    Private Shared Function Names(numbers As IEnumerable(Of Integer)) As IEnumerable(Of String)
        Return numbers.Select(Function(n) "Button" & n).OrderBy(Function(n) n)
    End Function
End Class
