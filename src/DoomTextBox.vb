''' <summary>
''' The themed text field: a borderless TextBox for the typing, drawn inside a coloured frame with
''' rounded corners.
''' </summary>
Public Class DoomTextBox
    Inherits DoomControl

    Private WithEvents Box As New TextBox With {.BorderStyle = BorderStyle.None}

    Public Sub New()
        Controls.Add(Box)
        'In order: the text, the field's background, its border, and what shows outside the rounded corners.
        Customization = "AAD//xYWFv8yMjL/FhYW/w=="
    End Sub

    Public Overrides Property Customization As String
        Get
            Return MyBase.Customization
        End Get
        Set(value As String)
            MyBase.Customization = value
            Box.ForeColor = Colors(0)
            Box.BackColor = Colors(1)
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            Return Box.Text
        End Get
        Set(value As String)
            Box.Text = value
        End Set
    End Property

    Public Property MaxLength As Integer
        Get
            Return Box.MaxLength
        End Get
        Set(value As Integer)
            Box.MaxLength = value
        End Set
    End Property

    Public Property Multiline As Boolean
        Get
            Return Box.Multiline
        End Get
        Set(value As Boolean)
            Box.Multiline = value
            PerformLayout()
        End Set
    End Property

    Public Property [ReadOnly] As Boolean
        Get
            Return Box.ReadOnly
        End Get
        Set(value As Boolean)
            Box.ReadOnly = value
        End Set
    End Property

    Public Property UseSystemPasswordChar As Boolean
        Get
            Return Box.UseSystemPasswordChar
        End Get
        Set(value As Boolean)
            Box.UseSystemPasswordChar = value
        End Set
    End Property

    Public Property TextAlign As HorizontalAlignment
        Get
            Return Box.TextAlign
        End Get
        Set(value As HorizontalAlignment)
            Box.TextAlign = value
        End Set
    End Property

    Private Sub Box_TextChanged(sender As Object, e As EventArgs) Handles Box.TextChanged
        OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnFontChanged(e As EventArgs)
        Box.Font = Font
        PerformLayout()
        MyBase.OnFontChanged(e)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        Box.Focus()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnLayout(e As LayoutEventArgs)
        'The image is a square of the field's height less 10 at x = 5; the text starts 5 further right.
        Dim left = If(Image Is Nothing, 6, Height)
        Box.Location = New Point(left, If(Multiline, 5, (Height - Box.Height) \ 2))
        Box.Width = Width - left - 6
        If Multiline Then Box.Height = Height - 10
        MyBase.OnLayout(e)
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        Using shape = Outline(), border As New Pen(Colors(2))
            If Not Transparent Then
                e.Graphics.Clear(Colors(3))
                Using fill As New SolidBrush(Colors(1))
                    e.Graphics.FillPath(fill, shape)
                End Using
            End If
            e.Graphics.DrawPath(border, shape)
        End Using
        If Image IsNot Nothing Then e.Graphics.DrawImage(Image, 5, 5, Height - 10, Height - 10)
        MyBase.OnPaint(e)
    End Sub

End Class
