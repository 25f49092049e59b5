Imports System.Drawing.Drawing2D

''' <summary>
''' What DoomThemeEdited and DoomTextBox share: their colours, read from and written to a Customization
''' string, an image, rounded or square corners, and whether they paint a background of their own.
''' </summary>
Public MustInherit Class DoomControl
    Inherits ContainerControl

    ''' <summary>The colours in force; each control says what each one is for.</summary>
    Protected Colors As Color()
    Private _image As Image
    Private _noRounding As Boolean
    Private _transparent As Boolean

    Protected Sub New()
        SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                 ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    ''' <summary>Colour data: base64 of each colour's ToArgb() bytes, in BitConverter order.</summary>
    Public Overridable Property Customization As String
        Get
            Return Convert.ToBase64String(Colors.SelectMany(Function(c) BitConverter.GetBytes(c.ToArgb())).ToArray())
        End Get
        Set(value As String)
            Dim bytes = Convert.FromBase64String(value)
            ReDim Colors(bytes.Length \ 4 - 1)
            For i = 0 To Colors.Length - 1
                Colors(i) = Color.FromArgb(BitConverter.ToInt32(bytes, i * 4))
            Next
            Invalidate()
        End Set
    End Property

    Public Property Image As Image
        Get
            Return _image
        End Get
        Set(value As Image)
            _image = value
            PerformLayout()
            Invalidate()
        End Set
    End Property

    Public Property NoRounding As Boolean
        Get
            Return _noRounding
        End Get
        Set(value As Boolean)
            _noRounding = value
            Invalidate()
        End Set
    End Property

    ''' <summary>True: the control paints no background of its own.</summary>
    Public Property Transparent As Boolean
        Get
            Return _transparent
        End Get
        Set(value As Boolean)
            _transparent = value
            If value Then BackColor = Color.Transparent
            Invalidate()
        End Set
    End Property

    ''' <summary>The control's outline: rounded at the corners unless NoRounding.</summary>
    Protected Function Outline() As GraphicsPath
        Dim path As New GraphicsPath()
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
        If _noRounding Then
            path.AddRectangle(r)
        Else
            Const d = 8
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
        End If
        Return path
    End Function

End Class
