<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toetsen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Toetsen))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextSubst = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextAlt = New System.Windows.Forms.TextBox
        Me.CtrlText = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(4, 9)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(620, 22)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "Eszperantó betűket háromféleképpen lehet beírni:"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(4, 35)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(204, 22)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "Kiváltó betűkkel"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextSubst
        '
        Me.TextSubst.BackColor = System.Drawing.Color.White
        Me.TextSubst.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextSubst.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextSubst.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextSubst.Location = New System.Drawing.Point(10, 70)
        Me.TextSubst.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextSubst.Multiline = True
        Me.TextSubst.Name = "TextSubst"
        Me.TextSubst.Size = New System.Drawing.Size(250, 250)
        Me.TextSubst.TabIndex = 4
        Me.TextSubst.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Red
        Me.TextBox6.Location = New System.Drawing.Point(265, 35)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(250, 50)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "<Alt>+betű kombinációval"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextAlt
        '
        Me.TextAlt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextAlt.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextAlt.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextAlt.Location = New System.Drawing.Point(270, 70)
        Me.TextAlt.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextAlt.Multiline = True
        Me.TextAlt.Name = "TextAlt"
        Me.TextAlt.Size = New System.Drawing.Size(250, 250)
        Me.TextAlt.TabIndex = 7
        Me.TextAlt.TabStop = False
        '
        'CtrlText
        '
        Me.CtrlText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CtrlText.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CtrlText.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlText.Location = New System.Drawing.Point(528, 70)
        Me.CtrlText.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.CtrlText.Multiline = True
        Me.CtrlText.Name = "CtrlText"
        Me.CtrlText.Size = New System.Drawing.Size(250, 250)
        Me.CtrlText.TabIndex = 11
        Me.CtrlText.TabStop = False
        '
        'TextBox15
        '
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.Red
        Me.TextBox15.Location = New System.Drawing.Point(525, 35)
        Me.TextBox15.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.TextBox15.Multiline = True
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(250, 30)
        Me.TextBox15.TabIndex = 15
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "<Ctrl>+betű kombinációval"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(11, 330)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(630, 34)
        Me.TextBox3.TabIndex = 16
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "Nagybetűs szóra is csak kisbetűvel lehet keresni!"
        '
        'Toetsen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(784, 372)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.CtrlText)
        Me.Controls.Add(Me.TextAlt)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextSubst)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Toetsen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = "    "
        Me.Text = "   Eszperantó betűk írása"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextSubst As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextAlt As System.Windows.Forms.TextBox
    Friend WithEvents CtrlText As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox

End Class
