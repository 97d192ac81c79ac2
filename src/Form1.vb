''' <summary>
''' Turns the form into a launcher of web pages: each button's Click event is wired through a
''' Handles clause to its own handler, which passes a fixed address to Process.Start so the page
''' opens outside the application. The handlers share no state and none calls another, so buttons
''' can be clicked in any order and any number of times, and each click starts a fresh launch. Most
''' addresses differ only in the file number inside the path, and that number equals the number in
''' the button's name. The load handler is empty, so the form shows with whatever its controls
''' already hold.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Handles Button1.Click binds this method at compile time and requires Button1 to be a
    ''' WithEvents field of this form. Renaming or deleting the control without changing this clause
    ''' stops the build rather than quietly unhooking the handler.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The string goes to Process.Start unchanged, and the returned Process is discarded, so
        ' the handler does not wait for the page. No Try block surrounds the call, so a failed
        ' launch, for example when nothing is registered to open the address, raises an exception
        ' that leaves this Click handler.
        Process.Start("https://downloads.example/file/f01/view")
    End Sub

    ''' <summary>
    ''' Button2 through Button43 repeat the same one-line shape. When adding or renumbering a
    ''' button, change the Handles clause and the number inside the address together, because
    ''' nothing ties them except this literal text.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Process.Start("https://downloads.example/file/f02/view")
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Process.Start("https://downloads.example/file/f03/view")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Process.Start("https://downloads.example/file/f04/view")
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Process.Start("https://downloads.example/file/f05/view")
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Process.Start("https://downloads.example/file/f06/view")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Process.Start("https://downloads.example/file/f07/view")
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Process.Start("https://downloads.example/file/f08/view")
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Process.Start("https://downloads.example/file/f09/view")
    End Sub

    ''' <summary>
    ''' No handler here reads sender or e, so each handler serves exactly one button. Sharing one
    ''' handler across several buttons would need sender to pick the address, which none of these
    ''' do.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Process.Start("https://downloads.example/file/f10/view")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Process.Start("https://downloads.example/file/f11/view")
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Process.Start("https://downloads.example/file/f12/view")
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Process.Start("https://downloads.example/file/f13/view")
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Process.Start("https://downloads.example/file/f14/view")
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Process.Start("https://downloads.example/file/f15/view")
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Process.Start("https://downloads.example/file/f16/view")
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Process.Start("https://downloads.example/file/f17/view")
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Process.Start("https://downloads.example/file/f18/view")
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Process.Start("https://downloads.example/file/f19/view")
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Process.Start("https://downloads.example/file/f20/view")
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Process.Start("https://downloads.example/file/f21/view")
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Process.Start("https://downloads.example/file/f22/view")
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Process.Start("https://downloads.example/file/f23/view")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Process.Start("https://downloads.example/file/f24/view")
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Process.Start("https://downloads.example/file/f25/view")
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Process.Start("https://downloads.example/file/f26/view")
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Process.Start("https://downloads.example/file/f27/view")
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Process.Start("https://downloads.example/file/f28/view")
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Process.Start("https://downloads.example/file/f29/view")
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Process.Start("https://downloads.example/file/f30/view")
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        Process.Start("https://downloads.example/file/f31/view")
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Process.Start("https://downloads.example/file/f32/view")
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Process.Start("https://downloads.example/file/f33/view")
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Process.Start("https://downloads.example/file/f34/view")
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Process.Start("https://downloads.example/file/f35/view")
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Process.Start("https://downloads.example/file/f36/view")
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Process.Start("https://downloads.example/file/f37/view")
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Process.Start("https://downloads.example/file/f38/view")
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Process.Start("https://downloads.example/file/f39/view")
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Process.Start("https://downloads.example/file/f40/view")
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Process.Start("https://downloads.example/file/f41/view")
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Process.Start("https://downloads.example/file/f42/view")
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Process.Start("https://downloads.example/file/f43/view")
    End Sub

    ''' <summary>
    ''' The handlers jump from Button43 to Button48. The address still follows the button number, so
    ''' f48 opens only from Button48, not from whichever button comes next in the list.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Process.Start("https://downloads.example/file/f48/view")
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Process.Start("https://downloads.example/file/f49/view")
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Process.Start("https://downloads.example/file/f50/view")
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        Process.Start("https://downloads.example/file/f51/view")
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        Process.Start("https://downloads.example/file/f52/view")
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        Process.Start("https://downloads.example/file/f53/view")
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Process.Start("https://downloads.example/file/f54/view")
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        Process.Start("https://downloads.example/file/f55/view")
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        Process.Start("https://downloads.example/file/f56/view")
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        Process.Start("https://downloads.example/file/f57/view")
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        Process.Start("https://downloads.example/file/f58/view")
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        Process.Start("https://downloads.example/file/f59/view")
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        Process.Start("https://downloads.example/file/f60/view")
    End Sub

    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        Process.Start("https://downloads.example/file/f61/view")
    End Sub

    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        Process.Start("https://downloads.example/file/f62/view")
    End Sub

    ''' <summary>
    ''' Button65, Button64 and Button63 appear in descending order. Member order in a class has no
    ''' effect on which handler runs, because each is matched by its own Handles clause, so f65
    ''' opens only from Button65.
    ''' </summary>
    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        Process.Start("https://downloads.example/file/f65/view")
    End Sub

    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        Process.Start("https://downloads.example/file/f64/view")
    End Sub

    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        Process.Start("https://downloads.example/file/f63/view")
    End Sub


    ''' <summary>
    ''' The load handler is empty, so nothing is set up when the form first appears, and every
    ''' button relies on its literal address alone. If it is removed, its Handles MyBase.Load clause
    ''' goes with it, and no other code depends on it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Unlike the others, Button66 opens a supporter page on a different host rather than a
    ''' numbered file view. It therefore breaks the rule that the button number matches the file
    ''' number.
    ''' </summary>
    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        Process.Start("https://donate.example/supporter")
    End Sub

    ''' <summary>
    ''' Button68 and Button67 add a query string after the view path, and Process.Start receives the
    ''' whole string, query included. They are declared in reverse numeric order, which, as with
    ''' Button63 to Button65, does not change which click opens which file.
    ''' </summary>
    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        Process.Start("https://downloads.example/file/f68/view?usp=sharing")
    End Sub

    ''' <summary>
    ''' Button67 keeps the same button-to-file number match as the numbered handlers above. Its
    ''' query string is passed along exactly as written, so editing the path must leave that suffix
    ''' intact if the same link form is wanted.
    ''' </summary>
    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        Process.Start("https://downloads.example/file/f67/view?usp=sharing")
    End Sub
End Class
