<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DoomTextBox20 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox19 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox18 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox17 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox16 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox15 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox14 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox13 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox12 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox11 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox10 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox9 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox8 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox7 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox6 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox5 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox4 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox3 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox2 = New Cpu_info.DoomTextBox()
        Me.DoomTextBox1 = New Cpu_info.DoomTextBox()
        Me.DoomThemeEdited1 = New Cpu_info.DoomThemeEdited()
        Me.DoomThemeEdited1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DoomTextBox20
        '
        Me.DoomTextBox20.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox20.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox20.Image = Nothing
        Me.DoomTextBox20.Location = New System.Drawing.Point(131, 711)
        Me.DoomTextBox20.MaxLength = 32767
        Me.DoomTextBox20.Multiline = False
        Me.DoomTextBox20.Name = "DoomTextBox20"
        Me.DoomTextBox20.NoRounding = False
        Me.DoomTextBox20.ReadOnly = False
        Me.DoomTextBox20.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox20.TabIndex = 19
        Me.DoomTextBox20.Text = "DoomTextBox20"
        Me.DoomTextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox20.Transparent = False
        Me.DoomTextBox20.UseSystemPasswordChar = False
        '
        'DoomTextBox19
        '
        Me.DoomTextBox19.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox19.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox19.Image = Nothing
        Me.DoomTextBox19.Location = New System.Drawing.Point(131, 680)
        Me.DoomTextBox19.MaxLength = 32767
        Me.DoomTextBox19.Multiline = False
        Me.DoomTextBox19.Name = "DoomTextBox19"
        Me.DoomTextBox19.NoRounding = False
        Me.DoomTextBox19.ReadOnly = False
        Me.DoomTextBox19.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox19.TabIndex = 18
        Me.DoomTextBox19.Text = "DoomTextBox19"
        Me.DoomTextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox19.Transparent = False
        Me.DoomTextBox19.UseSystemPasswordChar = False
        '
        'DoomTextBox18
        '
        Me.DoomTextBox18.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox18.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox18.Image = Nothing
        Me.DoomTextBox18.Location = New System.Drawing.Point(131, 647)
        Me.DoomTextBox18.MaxLength = 32767
        Me.DoomTextBox18.Multiline = False
        Me.DoomTextBox18.Name = "DoomTextBox18"
        Me.DoomTextBox18.NoRounding = False
        Me.DoomTextBox18.ReadOnly = False
        Me.DoomTextBox18.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox18.TabIndex = 17
        Me.DoomTextBox18.Text = "DoomTextBox18"
        Me.DoomTextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox18.Transparent = False
        Me.DoomTextBox18.UseSystemPasswordChar = False
        '
        'DoomTextBox17
        '
        Me.DoomTextBox17.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox17.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox17.Image = Nothing
        Me.DoomTextBox17.Location = New System.Drawing.Point(131, 614)
        Me.DoomTextBox17.MaxLength = 32767
        Me.DoomTextBox17.Multiline = False
        Me.DoomTextBox17.Name = "DoomTextBox17"
        Me.DoomTextBox17.NoRounding = False
        Me.DoomTextBox17.ReadOnly = False
        Me.DoomTextBox17.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox17.TabIndex = 16
        Me.DoomTextBox17.Text = "DoomTextBox17"
        Me.DoomTextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox17.Transparent = False
        Me.DoomTextBox17.UseSystemPasswordChar = False
        '
        'DoomTextBox16
        '
        Me.DoomTextBox16.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox16.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox16.Image = Nothing
        Me.DoomTextBox16.Location = New System.Drawing.Point(131, 581)
        Me.DoomTextBox16.MaxLength = 32767
        Me.DoomTextBox16.Multiline = False
        Me.DoomTextBox16.Name = "DoomTextBox16"
        Me.DoomTextBox16.NoRounding = False
        Me.DoomTextBox16.ReadOnly = False
        Me.DoomTextBox16.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox16.TabIndex = 15
        Me.DoomTextBox16.Text = "DoomTextBox16"
        Me.DoomTextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox16.Transparent = False
        Me.DoomTextBox16.UseSystemPasswordChar = False
        '
        'DoomTextBox15
        '
        Me.DoomTextBox15.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox15.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox15.Image = Nothing
        Me.DoomTextBox15.Location = New System.Drawing.Point(131, 548)
        Me.DoomTextBox15.MaxLength = 32767
        Me.DoomTextBox15.Multiline = False
        Me.DoomTextBox15.Name = "DoomTextBox15"
        Me.DoomTextBox15.NoRounding = False
        Me.DoomTextBox15.ReadOnly = False
        Me.DoomTextBox15.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox15.TabIndex = 14
        Me.DoomTextBox15.Text = "DoomTextBox15"
        Me.DoomTextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox15.Transparent = False
        Me.DoomTextBox15.UseSystemPasswordChar = False
        '
        'DoomTextBox14
        '
        Me.DoomTextBox14.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox14.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox14.Image = Nothing
        Me.DoomTextBox14.Location = New System.Drawing.Point(131, 515)
        Me.DoomTextBox14.MaxLength = 32767
        Me.DoomTextBox14.Multiline = False
        Me.DoomTextBox14.Name = "DoomTextBox14"
        Me.DoomTextBox14.NoRounding = False
        Me.DoomTextBox14.ReadOnly = False
        Me.DoomTextBox14.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox14.TabIndex = 13
        Me.DoomTextBox14.Text = "DoomTextBox14"
        Me.DoomTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox14.Transparent = False
        Me.DoomTextBox14.UseSystemPasswordChar = False
        '
        'DoomTextBox13
        '
        Me.DoomTextBox13.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox13.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox13.Image = Nothing
        Me.DoomTextBox13.Location = New System.Drawing.Point(131, 482)
        Me.DoomTextBox13.MaxLength = 32767
        Me.DoomTextBox13.Multiline = False
        Me.DoomTextBox13.Name = "DoomTextBox13"
        Me.DoomTextBox13.NoRounding = False
        Me.DoomTextBox13.ReadOnly = False
        Me.DoomTextBox13.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox13.TabIndex = 12
        Me.DoomTextBox13.Text = "DoomTextBox13"
        Me.DoomTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox13.Transparent = False
        Me.DoomTextBox13.UseSystemPasswordChar = False
        '
        'DoomTextBox12
        '
        Me.DoomTextBox12.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox12.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox12.Image = Nothing
        Me.DoomTextBox12.Location = New System.Drawing.Point(131, 449)
        Me.DoomTextBox12.MaxLength = 32767
        Me.DoomTextBox12.Multiline = False
        Me.DoomTextBox12.Name = "DoomTextBox12"
        Me.DoomTextBox12.NoRounding = False
        Me.DoomTextBox12.ReadOnly = False
        Me.DoomTextBox12.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox12.TabIndex = 11
        Me.DoomTextBox12.Text = "DoomTextBox12"
        Me.DoomTextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox12.Transparent = False
        Me.DoomTextBox12.UseSystemPasswordChar = False
        '
        'DoomTextBox11
        '
        Me.DoomTextBox11.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox11.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox11.Image = Nothing
        Me.DoomTextBox11.Location = New System.Drawing.Point(131, 416)
        Me.DoomTextBox11.MaxLength = 32767
        Me.DoomTextBox11.Multiline = False
        Me.DoomTextBox11.Name = "DoomTextBox11"
        Me.DoomTextBox11.NoRounding = False
        Me.DoomTextBox11.ReadOnly = False
        Me.DoomTextBox11.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox11.TabIndex = 10
        Me.DoomTextBox11.Text = "DoomTextBox11"
        Me.DoomTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox11.Transparent = False
        Me.DoomTextBox11.UseSystemPasswordChar = False
        '
        'DoomTextBox10
        '
        Me.DoomTextBox10.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox10.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox10.Image = Nothing
        Me.DoomTextBox10.Location = New System.Drawing.Point(131, 368)
        Me.DoomTextBox10.MaxLength = 32767
        Me.DoomTextBox10.Multiline = False
        Me.DoomTextBox10.Name = "DoomTextBox10"
        Me.DoomTextBox10.NoRounding = False
        Me.DoomTextBox10.ReadOnly = False
        Me.DoomTextBox10.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox10.TabIndex = 9
        Me.DoomTextBox10.Text = "DoomTextBox10"
        Me.DoomTextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox10.Transparent = False
        Me.DoomTextBox10.UseSystemPasswordChar = False
        '
        'DoomTextBox9
        '
        Me.DoomTextBox9.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox9.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox9.Image = Nothing
        Me.DoomTextBox9.Location = New System.Drawing.Point(131, 335)
        Me.DoomTextBox9.MaxLength = 32767
        Me.DoomTextBox9.Multiline = False
        Me.DoomTextBox9.Name = "DoomTextBox9"
        Me.DoomTextBox9.NoRounding = False
        Me.DoomTextBox9.ReadOnly = False
        Me.DoomTextBox9.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox9.TabIndex = 8
        Me.DoomTextBox9.Text = "DoomTextBox9"
        Me.DoomTextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox9.Transparent = False
        Me.DoomTextBox9.UseSystemPasswordChar = False
        '
        'DoomTextBox8
        '
        Me.DoomTextBox8.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox8.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox8.Image = Nothing
        Me.DoomTextBox8.Location = New System.Drawing.Point(131, 302)
        Me.DoomTextBox8.MaxLength = 32767
        Me.DoomTextBox8.Multiline = False
        Me.DoomTextBox8.Name = "DoomTextBox8"
        Me.DoomTextBox8.NoRounding = False
        Me.DoomTextBox8.ReadOnly = False
        Me.DoomTextBox8.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox8.TabIndex = 7
        Me.DoomTextBox8.Text = "DoomTextBox8"
        Me.DoomTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox8.Transparent = False
        Me.DoomTextBox8.UseSystemPasswordChar = False
        '
        'DoomTextBox7
        '
        Me.DoomTextBox7.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox7.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox7.Image = Nothing
        Me.DoomTextBox7.Location = New System.Drawing.Point(131, 269)
        Me.DoomTextBox7.MaxLength = 32767
        Me.DoomTextBox7.Multiline = False
        Me.DoomTextBox7.Name = "DoomTextBox7"
        Me.DoomTextBox7.NoRounding = False
        Me.DoomTextBox7.ReadOnly = False
        Me.DoomTextBox7.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox7.TabIndex = 6
        Me.DoomTextBox7.Text = "DoomTextBox7"
        Me.DoomTextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox7.Transparent = False
        Me.DoomTextBox7.UseSystemPasswordChar = False
        '
        'DoomTextBox6
        '
        Me.DoomTextBox6.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox6.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox6.Image = Nothing
        Me.DoomTextBox6.Location = New System.Drawing.Point(131, 236)
        Me.DoomTextBox6.MaxLength = 32767
        Me.DoomTextBox6.Multiline = False
        Me.DoomTextBox6.Name = "DoomTextBox6"
        Me.DoomTextBox6.NoRounding = False
        Me.DoomTextBox6.ReadOnly = False
        Me.DoomTextBox6.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox6.TabIndex = 5
        Me.DoomTextBox6.Text = "DoomTextBox6"
        Me.DoomTextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox6.Transparent = False
        Me.DoomTextBox6.UseSystemPasswordChar = False
        '
        'DoomTextBox5
        '
        Me.DoomTextBox5.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox5.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox5.Image = Nothing
        Me.DoomTextBox5.Location = New System.Drawing.Point(131, 203)
        Me.DoomTextBox5.MaxLength = 32767
        Me.DoomTextBox5.Multiline = False
        Me.DoomTextBox5.Name = "DoomTextBox5"
        Me.DoomTextBox5.NoRounding = False
        Me.DoomTextBox5.ReadOnly = False
        Me.DoomTextBox5.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox5.TabIndex = 4
        Me.DoomTextBox5.Text = "DoomTextBox5"
        Me.DoomTextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox5.Transparent = False
        Me.DoomTextBox5.UseSystemPasswordChar = False
        '
        'DoomTextBox4
        '
        Me.DoomTextBox4.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox4.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox4.Image = Nothing
        Me.DoomTextBox4.Location = New System.Drawing.Point(131, 170)
        Me.DoomTextBox4.MaxLength = 32767
        Me.DoomTextBox4.Multiline = False
        Me.DoomTextBox4.Name = "DoomTextBox4"
        Me.DoomTextBox4.NoRounding = False
        Me.DoomTextBox4.ReadOnly = False
        Me.DoomTextBox4.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox4.TabIndex = 3
        Me.DoomTextBox4.Text = "DoomTextBox4"
        Me.DoomTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox4.Transparent = False
        Me.DoomTextBox4.UseSystemPasswordChar = False
        '
        'DoomTextBox3
        '
        Me.DoomTextBox3.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox3.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox3.Image = Nothing
        Me.DoomTextBox3.Location = New System.Drawing.Point(131, 137)
        Me.DoomTextBox3.MaxLength = 32767
        Me.DoomTextBox3.Multiline = False
        Me.DoomTextBox3.Name = "DoomTextBox3"
        Me.DoomTextBox3.NoRounding = False
        Me.DoomTextBox3.ReadOnly = False
        Me.DoomTextBox3.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox3.TabIndex = 2
        Me.DoomTextBox3.Text = "DoomTextBox3"
        Me.DoomTextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox3.Transparent = False
        Me.DoomTextBox3.UseSystemPasswordChar = False
        '
        'DoomTextBox2
        '
        Me.DoomTextBox2.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox2.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox2.Image = Nothing
        Me.DoomTextBox2.Location = New System.Drawing.Point(131, 104)
        Me.DoomTextBox2.MaxLength = 32767
        Me.DoomTextBox2.Multiline = False
        Me.DoomTextBox2.Name = "DoomTextBox2"
        Me.DoomTextBox2.NoRounding = False
        Me.DoomTextBox2.ReadOnly = False
        Me.DoomTextBox2.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox2.TabIndex = 1
        Me.DoomTextBox2.Text = "DoomTextBox2"
        Me.DoomTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox2.Transparent = False
        Me.DoomTextBox2.UseSystemPasswordChar = False
        '
        'DoomTextBox1
        '
        Me.DoomTextBox1.Customization = "AAD//xYWFv8yMjL/FhYW/w=="
        Me.DoomTextBox1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomTextBox1.Image = Nothing
        Me.DoomTextBox1.Location = New System.Drawing.Point(131, 71)
        Me.DoomTextBox1.MaxLength = 32767
        Me.DoomTextBox1.Multiline = False
        Me.DoomTextBox1.Name = "DoomTextBox1"
        Me.DoomTextBox1.NoRounding = False
        Me.DoomTextBox1.ReadOnly = False
        Me.DoomTextBox1.Size = New System.Drawing.Size(266, 27)
        Me.DoomTextBox1.TabIndex = 0
        Me.DoomTextBox1.Text = "DoomTextBox1"
        Me.DoomTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DoomTextBox1.Transparent = False
        Me.DoomTextBox1.UseSystemPasswordChar = False
        '
        'DoomThemeEdited1
        '
        Me.DoomThemeEdited1.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.DoomThemeEdited1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox20)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox19)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox18)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox17)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox16)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox15)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox14)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox13)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox12)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox11)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox10)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox9)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox8)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox7)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox6)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox5)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox4)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox3)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox2)
        Me.DoomThemeEdited1.Controls.Add(Me.DoomTextBox1)
        Me.DoomThemeEdited1.Customization = "AAD//yEhIf8WFhb/"
        Me.DoomThemeEdited1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DoomThemeEdited1.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.DoomThemeEdited1.Image = Nothing
        Me.DoomThemeEdited1.Location = New System.Drawing.Point(0, 0)
        Me.DoomThemeEdited1.Movable = True
        Me.DoomThemeEdited1.Name = "DoomThemeEdited1"
        Me.DoomThemeEdited1.NoRounding = False
        Me.DoomThemeEdited1.Sizable = True
        Me.DoomThemeEdited1.Size = New System.Drawing.Size(466, 920)
        Me.DoomThemeEdited1.SmartBounds = True
        Me.DoomThemeEdited1.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.DoomThemeEdited1.TabIndex = 1
        Me.DoomThemeEdited1.Text = "DoomThemeEdited1"
        Me.DoomThemeEdited1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DoomThemeEdited1.Transparent = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 920)
        Me.Controls.Add(Me.DoomThemeEdited1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DoomThemeEdited1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DoomTextBox20 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox19 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox18 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox17 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox16 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox15 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox14 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox13 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox12 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox11 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox10 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox9 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox8 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox7 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox6 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox5 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox4 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox3 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox2 As Cpu_info.DoomTextBox
    Friend WithEvents DoomTextBox1 As Cpu_info.DoomTextBox
    Friend WithEvents DoomThemeEdited1 As Cpu_info.DoomThemeEdited

End Class
