<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class List_Esp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(List_Esp))
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextWoord = New System.Windows.Forms.TextBox()
        Me.ZoekKnop = New System.Windows.Forms.Button()
        Me.Test = New System.Windows.Forms.TextBox()
        Me.TextVolledigWoord = New System.Windows.Forms.TextBox()
        Me.AnderWoordKnop = New System.Windows.Forms.Button()
        Me.AantalText = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Lijst1 = New System.Windows.Forms.DataGridView()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.Lijst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextWoord
        '
        Me.TextWoord.AcceptsReturn = True
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWoord.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(10, 8)
        Me.TextWoord.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextWoord.Multiline = True
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(430, 25)
        Me.TextWoord.TabIndex = 0
        '
        'ZoekKnop
        '
        Me.ZoekKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.ZoekKnop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZoekKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ZoekKnop.Location = New System.Drawing.Point(10, 540)
        Me.ZoekKnop.Margin = New System.Windows.Forms.Padding(1, 5, 1, 5)
        Me.ZoekKnop.Name = "ZoekKnop"
        Me.ZoekKnop.Size = New System.Drawing.Size(60, 50)
        Me.ZoekKnop.TabIndex = 2
        Me.ZoekKnop.Text = "‘"
        Me.ZoekKnop.UseVisualStyleBackColor = False
        Me.ZoekKnop.Visible = False
        '
        'Test
        '
        Me.Test.AcceptsReturn = True
        Me.Test.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Test.Enabled = False
        Me.Test.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Test.ForeColor = System.Drawing.Color.White
        Me.Test.Location = New System.Drawing.Point(449, 8)
        Me.Test.Margin = New System.Windows.Forms.Padding(1, 5, 1, 5)
        Me.Test.Multiline = True
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(430, 25)
        Me.Test.TabIndex = 3
        '
        'TextVolledigWoord
        '
        Me.TextVolledigWoord.BackColor = System.Drawing.SystemColors.GrayText
        Me.TextVolledigWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVolledigWoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextVolledigWoord.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVolledigWoord.ForeColor = System.Drawing.SystemColors.Window
        Me.TextVolledigWoord.Location = New System.Drawing.Point(10, 47)
        Me.TextVolledigWoord.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TextVolledigWoord.Multiline = True
        Me.TextVolledigWoord.Name = "TextVolledigWoord"
        Me.TextVolledigWoord.Size = New System.Drawing.Size(848, 438)
        Me.TextVolledigWoord.TabIndex = 4
        Me.TextVolledigWoord.Text = resources.GetString("TextVolledigWoord.Text")
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(10, 540)
        Me.AnderWoordKnop.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 5
        Me.AnderWoordKnop.Text = "Ž"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        '
        'AantalText
        '
        Me.AantalText.BackColor = System.Drawing.SystemColors.GrayText
        Me.AantalText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AantalText.Cursor = System.Windows.Forms.Cursors.Default
        Me.AantalText.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AantalText.ForeColor = System.Drawing.SystemColors.Window
        Me.AantalText.Location = New System.Drawing.Point(82, 552)
        Me.AantalText.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AantalText.Multiline = True
        Me.AantalText.Name = "AantalText"
        Me.AantalText.Size = New System.Drawing.Size(604, 35)
        Me.AantalText.TabIndex = 6
        Me.AantalText.TabStop = False
        Me.AantalText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Menu
        Me.Button3.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Button3.Location = New System.Drawing.Point(819, 540)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 50)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "ˆ"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Menu
        Me.Button5.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(678, 540)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 50)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Lijst1
        '
        Me.Lijst1.AllowUserToAddRows = False
        Me.Lijst1.AllowUserToDeleteRows = False
        Me.Lijst1.AllowUserToResizeColumns = False
        Me.Lijst1.AllowUserToResizeRows = False
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.Lijst1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Lijst1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Lijst1.BackgroundColor = System.Drawing.Color.White
        Me.Lijst1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lijst1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Lijst1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.Lijst1.ColumnHeadersHeight = 4
        Me.Lijst1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.Lijst1.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle24.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.NullValue = Nothing
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.DefaultCellStyle = DataGridViewCellStyle24
        Me.Lijst1.GridColor = System.Drawing.Color.DarkGray
        Me.Lijst1.Location = New System.Drawing.Point(9, 37)
        Me.Lijst1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.ReadOnly = True
        Me.Lijst1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.Lijst1.RowHeadersVisible = False
        Me.Lijst1.RowHeadersWidth = 4
        DataGridViewCellStyle26.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.Lijst1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst1.RowTemplate.Height = 26
        Me.Lijst1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Lijst1.Size = New System.Drawing.Size(872, 494)
        Me.Lijst1.TabIndex = 171
        Me.Lijst1.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Pink
        Me.Button6.Font = New System.Drawing.Font("Esp Vortaro Hungara", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(678, 540)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 50)
        Me.Button6.TabIndex = 192
        Me.Button6.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle21
        Me.Column1.FillWeight = 20.0!
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Width = 5
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column2.FillWeight = 144.1625!
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'List_Esp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(887, 597)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Lijst1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.AantalText)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.TextVolledigWoord)
        Me.Controls.Add(Me.Test)
        Me.Controls.Add(Me.ZoekKnop)
        Me.Controls.Add(Me.TextWoord)
        Me.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(1, 5, 1, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "List_Esp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  Listában keresés"
        CType(Me.Lijst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents ZoekKnop As System.Windows.Forms.Button
    Friend WithEvents Test As System.Windows.Forms.TextBox
    Friend WithEvents TextVolledigWoord As System.Windows.Forms.TextBox
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents AantalText As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Lijst1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
