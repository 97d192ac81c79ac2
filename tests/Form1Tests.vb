''' <summary>
''' Each test makes and shows Form1 as the program does. The tests of the links change the working
''' directory, so they stay in this one class, whose tests xunit runs one at a time.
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

    <Fact>
    Public Sub FirstGroupOpensEachReleaseLink()
        AssertEachOpens(Enumerable.Range(1, 43), "https://downloads.example/file/f{0:00}/view")
    End Sub

    <Fact>
    Public Sub SecondGroupOpensEachReleaseLink()
        AssertEachOpens(Enumerable.Range(48, 18), "https://downloads.example/file/f{0:00}/view")
        AssertEachOpens({67, 68}, "https://downloads.example/file/f{0:00}/view?usp=sharing")
    End Sub

    <Fact>
    Public Sub DonationButtonOpensTheDonationLink()
        AssertEachOpens({66}, "https://donate.example/supporter")
    End Sub

    Private Shared Function Names(numbers As IEnumerable(Of Integer)) As IEnumerable(Of String)
        Return numbers.Select(Function(n) "Button" & n).OrderBy(Function(n) n)
    End Function

    ''' <summary>
    ''' Under Mono, Process.Start(link) runs the file at the link's path under the working directory
    ''' and throws Win32Exception when there is none. So a click in an empty directory must throw,
    ''' and a click beside an executable at the expected link's path, and at no other, must not.
    ''' </summary>
    Private Shared Sub AssertEachOpens(numbers As IEnumerable(Of Integer), linkFormat As String)
        Dim previous = Directory.GetCurrentDirectory()
        Using form As New Form1()
            form.Show()
            For Each number In numbers
                Dim button = CType(form.Controls.Find("Button" & number, True)(0), Button)
                Dim link = String.Format(linkFormat, number)
                Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
                Directory.SetCurrentDirectory(folder)
                Try
                    Assert.Throws(Of Win32Exception)(Sub() button.PerformClick())
                    Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, link)))
                    File.Copy("/bin/true", Path.Combine(folder, link))
                    button.PerformClick()
                Catch ex As Exception
                    Throw New Exception(button.Name & " does not open " & link, ex)
                Finally
                    Directory.SetCurrentDirectory(previous)
                    Directory.Delete(folder, True)
                End Try
            Next
        End Using
    End Sub
End Class
