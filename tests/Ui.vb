Imports System.Reflection

'The tests drive one display's mouse and keyboard: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>What the tests share: Form1 started as the program starts it, and real input through xdotool.</summary>
Friend Module Ui

    ''' <summary>Form1 made by the program's own start (My.MyApplication), shown, and loaded.</summary>
    Function ShowForm1() As Form1
        Dim application = GetType(Form1).Assembly.GetType("Cpu_info.My.MyApplication")
        Dim start = Activator.CreateInstance(application, nonPublic:=True)
        Const Hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        application.GetMethod("OnCreateMainForm", Hidden).Invoke(start, Nothing)
        Dim form = DirectCast(application.GetProperty("MainForm", Hidden).GetValue(start), Form1)
        form.Show()
        Pump(500)
        Return form
    End Function

    Function Field(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>Runs xdotool while the forms handle their messages, then lets them handle what it caused.</summary>
    Sub Xdotool(arguments As String)
        Using run = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False})
            While Not run.HasExited
                Pump(10)
            End While
        End Using
        Pump(400)
    End Sub

    ''' <summary>The colour at (x, y) of what the control paints.</summary>
    Function Pixel(control As Control, x As Integer, y As Integer) As Integer
        Using picture As New Bitmap(control.Width, control.Height)
            control.DrawToBitmap(picture, New Rectangle(Point.Empty, control.Size))
            Return picture.GetPixel(x, y).ToArgb()
        End Using
    End Function

    Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Date.Now < until
    End Sub

    ''' <summary>xdotool's words for the screen point at (x, y) of a control.</summary>
    Function At(control As Control, x As Integer, y As Integer) As String
        Dim p = control.PointToScreen(New Point(x, y))
        Return $"mousemove {p.X} {p.Y}"
    End Function

End Module
