<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uitleg_Esp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uitleg_Esp))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TextWoord = New System.Windows.Forms.TextBox()
        Me.Test = New System.Windows.Forms.TextBox()
        Me.TextVolledigWoord = New System.Windows.Forms.TextBox()
        Me.ZoekKnop = New System.Windows.Forms.Button()
        Me.AnderWoordKnop = New System.Windows.Forms.Button()
        Me.AantalText = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Lijst = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button6 = New System.Windows.Forms.Button()
        CType(Me.Lijst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextWoord
        '
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWoord.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(10, 8)
        Me.TextWoord.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextWoord.Multiline = True
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(430, 25)
        Me.TextWoord.TabIndex = 0
        '
        'Test
        '
        Me.Test.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Test.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Test.Enabled = False
        Me.Test.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Test.ForeColor = System.Drawing.Color.Red
        Me.Test.Location = New System.Drawing.Point(449, 8)
        Me.Test.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Test.Multiline = True
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(430, 25)
        Me.Test.TabIndex = 8
        '
        'TextVolledigWoord
        '
        Me.TextVolledigWoord.BackColor = System.Drawing.Color.Gray
        Me.TextVolledigWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextVolledigWoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextVolledigWoord.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextVolledigWoord.ForeColor = System.Drawing.Color.White
        Me.TextVolledigWoord.Location = New System.Drawing.Point(11, 48)
        Me.TextVolledigWoord.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextVolledigWoord.Multiline = True
        Me.TextVolledigWoord.Name = "TextVolledigWoord"
        Me.TextVolledigWoord.Size = New System.Drawing.Size(860, 443)
        Me.TextVolledigWoord.TabIndex = 10
        Me.TextVolledigWoord.Text = resources.GetString("TextVolledigWoord.Text")
        '
        'ZoekKnop
        '
        Me.ZoekKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.ZoekKnop.Cursor = System.Windows.Forms.Cursors.Default
        Me.ZoekKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ZoekKnop.Location = New System.Drawing.Point(8, 540)
        Me.ZoekKnop.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.ZoekKnop.Name = "ZoekKnop"
        Me.ZoekKnop.Size = New System.Drawing.Size(60, 50)
        Me.ZoekKnop.TabIndex = 48
        Me.ZoekKnop.Text = "‘"
        Me.ZoekKnop.UseVisualStyleBackColor = False
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(8, 540)
        Me.AnderWoordKnop.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 49
        Me.AnderWoordKnop.Text = "Ž"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        Me.AnderWoordKnop.Visible = False
        '
        'AantalText
        '
        Me.AantalText.BackColor = System.Drawing.SystemColors.GrayText
        Me.AantalText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AantalText.Cursor = System.Windows.Forms.Cursors.Default
        Me.AantalText.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AantalText.ForeColor = System.Drawing.SystemColors.Window
        Me.AantalText.Location = New System.Drawing.Point(79, 545)
        Me.AantalText.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.AantalText.Multiline = True
        Me.AantalText.Name = "AantalText"
        Me.AantalText.Size = New System.Drawing.Size(604, 35)
        Me.AantalText.TabIndex = 50
        Me.AantalText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Menu
        Me.Button5.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(680, 540)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 50)
        Me.Button5.TabIndex = 52
        Me.Button5.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Menu
        Me.OK_Button.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(822, 540)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(60, 50)
        Me.OK_Button.TabIndex = 53
        Me.OK_Button.Text = "ˆ"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Lijst
        '
        Me.Lijst.AllowUserToAddRows = False
        Me.Lijst.AllowUserToDeleteRows = False
        Me.Lijst.AllowUserToResizeColumns = False
        Me.Lijst.AllowUserToResizeRows = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Lijst.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.Lijst.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.Lijst.BackgroundColor = System.Drawing.Color.White
        Me.Lijst.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lijst.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        Me.Lijst.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.Lijst.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.Lijst.ColumnHeadersHeight = 4
        Me.Lijst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.Lijst.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.NullValue = Nothing
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.DefaultCellStyle = DataGridViewCellStyle5
        Me.Lijst.GridColor = System.Drawing.Color.DarkGray
        Me.Lijst.Location = New System.Drawing.Point(8, 36)
        Me.Lijst.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.Lijst.Name = "Lijst"
        Me.Lijst.ReadOnly = True
        Me.Lijst.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.Lijst.RowHeadersVisible = False
        Me.Lijst.RowHeadersWidth = 4
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.Lijst.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.RowTemplate.Height = 26
        Me.Lijst.Size = New System.Drawing.Size(872, 494)
        Me.Lijst.TabIndex = 172
        Me.Lijst.Visible = False
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle1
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.FillWeight = 144.1625!
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Pink
        Me.Button6.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(680, 540)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 50)
        Me.Button6.TabIndex = 192
        Me.Button6.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Uitleg_Esp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(888, 593)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Lijst)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.AantalText)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.ZoekKnop)
        Me.Controls.Add(Me.TextVolledigWoord)
        Me.Controls.Add(Me.Test)
        Me.Controls.Add(Me.TextWoord)
        Me.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 6, 2, 6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Uitleg_Esp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Szövegben keresés"
        CType(Me.Lijst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Test As System.Windows.Forms.TextBox
    Friend WithEvents TextVolledigWoord As System.Windows.Forms.TextBox
    Friend WithEvents ZoekKnop As System.Windows.Forms.Button
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents AantalText As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents Lijst As System.Windows.Forms.DataGridView
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
