Public Class TextBoxTests

    <Fact>
    Sub TypingReachesTheFieldsTextUnlessItIsReadOnly()
        Using form = ShowForm1()
            Dim box = Field(form, "DoomTextBox19")
            Dim changes = 0
            AddHandler box.TextChanged, Sub() changes += 1
            'A click on the field's frame, beside the TextBox inside, puts the caret in it.
            Xdotool($"{At(box, 2, 2)} click 1 key ctrl+a BackSpace type --delay 20 typed")
            Assert.Equal("typed", box.Text)
            Assert.True(changes > 0)
            Dim locked = DirectCast(Field(form, "DoomTextBox20"), DoomTextBox)
            locked.ReadOnly = True
            Xdotool($"{At(locked, 2, 2)} click 1 key ctrl+a BackSpace type --delay 20 typed")
            Assert.Equal("DoomTextBox20", locked.Text)
        End Using
    End Sub

    <Fact>
    Sub TheDesignersCustomizationIsWhatTheFieldIsDrawnWith()
        Using form = ShowForm1()
            Dim box = DirectCast(Field(form, "DoomTextBox18"), DoomTextBox)
            Assert.Equal("AAD//xYWFv8yMjL/FhYW/w==", box.Customization)
            'The typing happens in the TextBox inside: red on the field's dark grey.
            Assert.Equal(Color.Red.ToArgb(), box.Controls(0).ForeColor.ToArgb())
            Assert.Equal(Color.FromArgb(22, 22, 22).ToArgb(), box.Controls(0).BackColor.ToArgb())
            Dim border = Color.FromArgb(50, 50, 50).ToArgb()
            Assert.Equal(border, Pixel(box, box.Width \ 2, 0))
            Assert.NotEqual(border, Pixel(box, 0, 0))
            box.NoRounding = True
            Assert.Equal(border, Pixel(box, 0, 0))
        End Using
    End Sub

End Class
