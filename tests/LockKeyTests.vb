Public Class LockKeyTests

    <Fact>
    Sub TheCapsLockFieldShowsTheStateOfCapsLock()
        'A display resets, lock states and all, when its last program leaves it: a form keeps this test on it.
        ShowForm1().Dispose()
        Dim shown As New List(Of String)
        For Each turn In {"on", "off"}
            Xdotool("key Caps_Lock")
            Using form = ShowForm1()
                shown.Add(Field(form, "DoomTextBox13").Text)
            End Using
        Next
        Assert.Equal({"True", "False"}, shown)
    End Sub

End Class
