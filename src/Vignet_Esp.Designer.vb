<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Vignet_Esp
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Vignet_Esp))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.KeuzeText = New System.Windows.Forms.TextBox()
        Me.AnderWoordKnop = New System.Windows.Forms.Button()
        Me.AantalText = New System.Windows.Forms.TextBox()
        Me.Lijst1 = New System.Windows.Forms.ListBox()
        Me.Lijst = New System.Windows.Forms.DataGridView()
        Me.Kapvorto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Signifo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        CType(Me.Lijst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Menu
        Me.OK_Button.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(820, 496)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(2, 7, 2, 7)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(60, 50)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "‰"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'KeuzeText
        '
        Me.KeuzeText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KeuzeText.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.KeuzeText.ForeColor = System.Drawing.Color.Red
        Me.KeuzeText.Location = New System.Drawing.Point(10, 11)
        Me.KeuzeText.Margin = New System.Windows.Forms.Padding(2, 7, 2, 7)
        Me.KeuzeText.Multiline = True
        Me.KeuzeText.Name = "KeuzeText"
        Me.KeuzeText.Size = New System.Drawing.Size(870, 30)
        Me.KeuzeText.TabIndex = 20
        Me.KeuzeText.Text = "Címke választása:"
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(10, 494)
        Me.AnderWoordKnop.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 5
        Me.AnderWoordKnop.Text = "Ž"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        Me.AnderWoordKnop.Visible = False
        '
        'AantalText
        '
        Me.AantalText.BackColor = System.Drawing.SystemColors.GrayText
        Me.AantalText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.AantalText.Cursor = System.Windows.Forms.Cursors.Default
        Me.AantalText.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.AantalText.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.AantalText.Location = New System.Drawing.Point(101, 498)
        Me.AantalText.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.AantalText.Multiline = True
        Me.AantalText.Name = "AantalText"
        Me.AantalText.Size = New System.Drawing.Size(678, 48)
        Me.AantalText.TabIndex = 8
        Me.AantalText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lijst1
        '
        Me.Lijst1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lijst1.ColumnWidth = 470
        Me.Lijst1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lijst1.ForeColor = System.Drawing.Color.Red
        Me.Lijst1.FormattingEnabled = True
        Me.Lijst1.ItemHeight = 19
        Me.Lijst1.Location = New System.Drawing.Point(10, 50)
        Me.Lijst1.Margin = New System.Windows.Forms.Padding(10, 5, 3, 5)
        Me.Lijst1.Name = "Lijst1"
        Me.Lijst1.Size = New System.Drawing.Size(870, 420)
        Me.Lijst1.TabIndex = 0
        '
        'Lijst
        '
        Me.Lijst.AllowUserToAddRows = False
        Me.Lijst.AllowUserToDeleteRows = False
        Me.Lijst.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.Lijst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Lijst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Kapvorto, Me.Signifo})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.DefaultCellStyle = DataGridViewCellStyle2
        Me.Lijst.Location = New System.Drawing.Point(10, 50)
        Me.Lijst.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Lijst.Name = "Lijst"
        Me.Lijst.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.Lijst.RowHeadersVisible = False
        Me.Lijst.RowHeadersWidth = 4
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Esp Vortaro Hungara", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Lijst.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.Lijst.RowTemplate.Height = 19
        Me.Lijst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Lijst.Size = New System.Drawing.Size(870, 440)
        Me.Lijst.TabIndex = 21
        Me.Lijst.Visible = False
        '
        'Kapvorto
        '
        Me.Kapvorto.HeaderText = "CÍMSZÓ"
        Me.Kapvorto.Name = "Kapvorto"
        Me.Kapvorto.ReadOnly = True
        Me.Kapvorto.Width = 145
        '
        'Signifo
        '
        Me.Signifo.HeaderText = "JELENTÉS"
        Me.Signifo.Name = "Signifo"
        Me.Signifo.ReadOnly = True
        Me.Signifo.Width = 706
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GrayText
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(91, 501)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(258, 34)
        Me.TextBox1.TabIndex = 22
        Me.TextBox1.Text = "A sormagasság igazítása (1 -  9):"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(353, 498)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(39, 26)
        Me.TextBox2.TabIndex = 23
        Me.TextBox2.Text = "3"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vignet_Esp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(892, 550)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Lijst)
        Me.Controls.Add(Me.Lijst1)
        Me.Controls.Add(Me.AantalText)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.KeuzeText)
        Me.Controls.Add(Me.OK_Button)
        Me.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 7, 2, 7)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Vignet_Esp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Címke szerint keresés"
        CType(Me.Lijst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents KeuzeText As System.Windows.Forms.TextBox
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents AantalText As System.Windows.Forms.TextBox
    Friend WithEvents Lijst1 As System.Windows.Forms.ListBox
    Friend WithEvents Lijst As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Kapvorto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Signifo As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
