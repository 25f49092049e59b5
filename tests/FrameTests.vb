Public Class FrameTests

    <Fact>
    Sub TheFrameIsDrawnInItsColoursAndHandsTheFormItsLook()
        Using form = ShowForm1()
            Dim frame = DirectCast(Field(form, "DoomThemeEdited1"), DoomThemeEdited)
            Assert.Equal(Color.FromArgb(33, 33, 33).ToArgb(), Pixel(frame, frame.Width - 30, 10))
            Assert.Equal(Color.FromArgb(22, 22, 22).ToArgb(), Pixel(frame, frame.Width - 30, 100))
            Assert.Equal(Color.Fuchsia.ToArgb(), Pixel(frame, 0, 0))
            'Placed on a form again with other values, the frame hands them on.
            frame.BorderStyle = FormBorderStyle.Sizable
            frame.StartPosition = FormStartPosition.CenterScreen
            frame.TransparencyKey = Color.Lime
            form.Controls.Remove(frame)
            form.Controls.Add(frame)
            Assert.Equal(FormBorderStyle.Sizable, form.FormBorderStyle)
            Assert.Equal(FormStartPosition.CenterScreen, form.StartPosition)
            Assert.Equal(Color.Lime, form.TransparencyKey)
        End Using
    End Sub

    <Fact>
    Sub ADragInTheHeaderMovesTheFormAndOneInTheBodyDoesNot()
        Using form = ShowForm1()
            Dim frame = Field(form, "DoomThemeEdited1")
            Dim start = form.Bounds
            Drag(frame, 60, 400, 40, 30)
            Assert.Equal(start, form.Bounds)
            Drag(frame, 60, 20, 40, 30)
            Assert.Equal(New Rectangle(start.X + 40, start.Y + 30, start.Width, start.Height), form.Bounds)
        End Using
    End Sub

    <Fact>
    Sub ADragAtAnEdgeResizesTheForm()
        Using form = ShowForm1()
            Dim frame = Field(form, "DoomThemeEdited1")
            Dim start = form.Bounds
            Xdotool(At(frame, frame.Width - 2, 400))
            Assert.Equal(Cursors.SizeWE, frame.Cursor)
            Drag(frame, frame.Width - 2, 400, 50, 0)
            Assert.Equal(New Rectangle(start.X, start.Y, start.Width + 50, start.Height), form.Bounds)
        End Using
    End Sub

    <Fact>
    Sub ADoubleClickOnTheHeaderMaximizesWithinTheWorkingAreaAndASecondRestores()
        Using form = ShowForm1()
            Dim frame = Field(form, "DoomThemeEdited1")
            Dim start = form.Bounds
            Xdotool($"{At(frame, 60, 20)} click --repeat 2 --delay 80 1")
            Assert.Equal(Screen.FromControl(form).WorkingArea, form.Bounds)
            Xdotool($"{At(frame, 60, 20)} click --repeat 2 --delay 80 1")
            Assert.Equal(start, form.Bounds)
        End Using
    End Sub

    ''' <summary>Presses the mouse at (x, y) of the control and moves it by (dx, dy) before letting go.</summary>
    Private Shared Sub Drag(control As Control, x As Integer, y As Integer, dx As Integer, dy As Integer)
        Xdotool($"{At(control, x, y)} mousedown 1 sleep 0.2 mousemove_relative {dx} {dy} sleep 0.2 mouseup 1")
    End Sub

End Class
