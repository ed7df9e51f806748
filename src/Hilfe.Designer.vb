<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hilfe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hilfe))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox1a = New System.Windows.Forms.TextBox
        Me.TextBox1b = New System.Windows.Forms.TextBox
        Me.TextBox1c = New System.Windows.Forms.TextBox
        Me.TextBox1Y = New System.Windows.Forms.TextBox
        Me.TextBox1Z = New System.Windows.Forms.TextBox
        Me.TextBox2b = New System.Windows.Forms.TextBox
        Me.TextBox2a = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox2c = New System.Windows.Forms.TextBox
        Me.TextBox3a = New System.Windows.Forms.TextBox
        Me.TextBox2e = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2d = New System.Windows.Forms.TextBox
        Me.TextBox4c = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(22, 547)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 50)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = " Súgó (1)"
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(134, 545)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 50)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Súgó (2)"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(244, 545)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(94, 50)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Súgó (3)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.LightGray
        Me.Button5.Font = New System.Drawing.Font("Esp Vortaro Hungara", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button5.Location = New System.Drawing.Point(731, 547)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(94, 50)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "‰"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(1, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(837, 45)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Visible = False
        '
        'TextBox1a
        '
        Me.TextBox1a.BackColor = System.Drawing.Color.Red
        Me.TextBox1a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1a.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1a.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox1a.Location = New System.Drawing.Point(1, 45)
        Me.TextBox1a.Multiline = True
        Me.TextBox1a.Name = "TextBox1a"
        Me.TextBox1a.Size = New System.Drawing.Size(837, 25)
        Me.TextBox1a.TabIndex = 6
        Me.TextBox1a.Visible = False
        '
        'TextBox1b
        '
        Me.TextBox1b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1b.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1b.Location = New System.Drawing.Point(1, 70)
        Me.TextBox1b.Multiline = True
        Me.TextBox1b.Name = "TextBox1b"
        Me.TextBox1b.Size = New System.Drawing.Size(837, 385)
        Me.TextBox1b.TabIndex = 7
        Me.TextBox1b.Visible = False
        '
        'TextBox1c
        '
        Me.TextBox1c.BackColor = System.Drawing.Color.Green
        Me.TextBox1c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1c.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1c.ForeColor = System.Drawing.Color.White
        Me.TextBox1c.Location = New System.Drawing.Point(1, 461)
        Me.TextBox1c.Multiline = True
        Me.TextBox1c.Name = "TextBox1c"
        Me.TextBox1c.Size = New System.Drawing.Size(837, 80)
        Me.TextBox1c.TabIndex = 8
        Me.TextBox1c.Visible = False
        '
        'TextBox1Y
        '
        Me.TextBox1Y.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1Y.Font = New System.Drawing.Font("Esp Vortaro Hungara", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox1Y.Location = New System.Drawing.Point(680, 93)
        Me.TextBox1Y.Multiline = True
        Me.TextBox1Y.Name = "TextBox1Y"
        Me.TextBox1Y.Size = New System.Drawing.Size(35, 35)
        Me.TextBox1Y.TabIndex = 10
        Me.TextBox1Y.Text = "Ž"
        Me.TextBox1Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1Z
        '
        Me.TextBox1Z.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1Z.Font = New System.Drawing.Font("Esp Vortaro Hungara", 16.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox1Z.Location = New System.Drawing.Point(640, 72)
        Me.TextBox1Z.Name = "TextBox1Z"
        Me.TextBox1Z.Size = New System.Drawing.Size(35, 38)
        Me.TextBox1Z.TabIndex = 11
        Me.TextBox1Z.Text = "‘"
        Me.TextBox1Z.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2b
        '
        Me.TextBox2b.BackColor = System.Drawing.Color.Red
        Me.TextBox2b.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2b.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2b.ForeColor = System.Drawing.Color.White
        Me.TextBox2b.Location = New System.Drawing.Point(1, 188)
        Me.TextBox2b.Multiline = True
        Me.TextBox2b.Name = "TextBox2b"
        Me.TextBox2b.Size = New System.Drawing.Size(837, 25)
        Me.TextBox2b.TabIndex = 13
        Me.TextBox2b.Visible = False
        '
        'TextBox2a
        '
        Me.TextBox2a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2a.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2a.Location = New System.Drawing.Point(1, 25)
        Me.TextBox2a.Multiline = True
        Me.TextBox2a.Name = "TextBox2a"
        Me.TextBox2a.Size = New System.Drawing.Size(837, 163)
        Me.TextBox2a.TabIndex = 14
        Me.TextBox2a.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Red
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(1, 0)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(837, 25)
        Me.TextBox2.TabIndex = 15
        Me.TextBox2.Visible = False
        '
        'TextBox2c
        '
        Me.TextBox2c.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2c.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2c.Location = New System.Drawing.Point(1, 213)
        Me.TextBox2c.Multiline = True
        Me.TextBox2c.Name = "TextBox2c"
        Me.TextBox2c.Size = New System.Drawing.Size(837, 70)
        Me.TextBox2c.TabIndex = 16
        Me.TextBox2c.Visible = False
        '
        'TextBox3a
        '
        Me.TextBox3a.BackColor = System.Drawing.Color.Red
        Me.TextBox3a.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3a.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3a.ForeColor = System.Drawing.Color.White
        Me.TextBox3a.Location = New System.Drawing.Point(1, 0)
        Me.TextBox3a.Multiline = True
        Me.TextBox3a.Name = "TextBox3a"
        Me.TextBox3a.Size = New System.Drawing.Size(837, 25)
        Me.TextBox3a.TabIndex = 17
        Me.TextBox3a.Visible = False
        '
        'TextBox2e
        '
        Me.TextBox2e.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2e.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2e.Location = New System.Drawing.Point(1, 308)
        Me.TextBox2e.Multiline = True
        Me.TextBox2e.Name = "TextBox2e"
        Me.TextBox2e.Size = New System.Drawing.Size(837, 233)
        Me.TextBox2e.TabIndex = 18
        Me.TextBox2e.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(1, 25)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(837, 516)
        Me.TextBox3.TabIndex = 19
        Me.TextBox3.Visible = False
        '
        'TextBox2d
        '
        Me.TextBox2d.BackColor = System.Drawing.Color.Red
        Me.TextBox2d.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2d.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2d.ForeColor = System.Drawing.Color.White
        Me.TextBox2d.Location = New System.Drawing.Point(1, 283)
        Me.TextBox2d.Multiline = True
        Me.TextBox2d.Name = "TextBox2d"
        Me.TextBox2d.Size = New System.Drawing.Size(837, 25)
        Me.TextBox2d.TabIndex = 22
        Me.TextBox2d.Visible = False
        '
        'TextBox4c
        '
        Me.TextBox4c.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4c.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4c.Location = New System.Drawing.Point(1, 308)
        Me.TextBox4c.Multiline = True
        Me.TextBox4c.Name = "TextBox4c"
        Me.TextBox4c.Size = New System.Drawing.Size(837, 38)
        Me.TextBox4c.TabIndex = 23
        Me.TextBox4c.Visible = False
        '
        'Hilfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(837, 602)
        Me.Controls.Add(Me.TextBox4c)
        Me.Controls.Add(Me.TextBox2d)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2e)
        Me.Controls.Add(Me.TextBox3a)
        Me.Controls.Add(Me.TextBox2c)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox2a)
        Me.Controls.Add(Me.TextBox2b)
        Me.Controls.Add(Me.TextBox1Z)
        Me.Controls.Add(Me.TextBox1Y)
        Me.Controls.Add(Me.TextBox1c)
        Me.Controls.Add(Me.TextBox1b)
        Me.Controls.Add(Me.TextBox1a)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Esp Vortaro Hungara", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Hilfe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Súgó"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1a As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1b As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1Y As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1Z As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2b As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2a As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2c As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3a As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2e As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2d As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4c As System.Windows.Forms.TextBox

End Class
