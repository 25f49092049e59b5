''' <summary>
''' Fills the form's text boxes once, when it loads, with the user and machine names, memory
''' figures, operating system details, clipboard text, local time, working directory, keyboard lock
''' states, mouse wheel presence and installed UI culture.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DoomTextBox1.Text = My.User.Name
        DoomTextBox2.Text = My.Computer.Name
        ' Numeric and Boolean values are implicitly converted to strings when assigned to Text, so
        ' memory figures appear as raw byte counts.
        DoomTextBox3.Text = My.Computer.Info.AvailablePhysicalMemory
        DoomTextBox4.Text = My.Computer.Info.AvailableVirtualMemory
        DoomTextBox5.Text = My.Computer.Info.OSFullName
        DoomTextBox6.Text = My.Computer.Info.OSPlatform
        DoomTextBox7.Text = My.Computer.Info.OSVersion
        DoomTextBox8.Text = My.Computer.Info.TotalPhysicalMemory
        DoomTextBox9.Text = My.Computer.Info.TotalVirtualMemory
        ' Only text content is read, so non-text clipboard data shows nothing.
        DoomTextBox10.Text = My.Computer.Clipboard.GetText
        DoomTextBox11.Text = My.Computer.Clock.LocalTime
        DoomTextBox12.Text = My.Computer.FileSystem.CurrentDirectory
        DoomTextBox13.Text = My.Computer.Keyboard.CapsLock
        DoomTextBox14.Text = My.Computer.Keyboard.NumLock
        DoomTextBox15.Text = My.Computer.Keyboard.ScrollLock
        DoomTextBox16.Text = My.Computer.Mouse.WheelExists
        DoomTextBox17.Text = My.Computer.Info.InstalledUICulture.ToString
        DoomTextBox18.Text = "virus"


    End Sub

    Private Sub DoomThemeEdited1_Click(sender As Object, e As EventArgs)

    End Sub
    
End Class
