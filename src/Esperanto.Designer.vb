<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Esperanto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Esperanto))
        Me.TextWoord = New System.Windows.Forms.TextBox()
        Me.TextVolledigWoord = New System.Windows.Forms.TextBox()
        Me.Lijst = New System.Windows.Forms.ListBox()
        Me.ZoekKnop = New System.Windows.Forms.Button()
        Me.AnderWoordKnop = New System.Windows.Forms.Button()
        Me.ListKnop = New System.Windows.Forms.Button()
        Me.TekstKnop = New System.Windows.Forms.Button()
        Me.VignetKnop = New System.Windows.Forms.Button()
        Me.LiterKnop = New System.Windows.Forms.Button()
        Me.HulpKnop = New System.Windows.Forms.Button()
        Me.VoorKnop = New System.Windows.Forms.Button()
        Me.AchterKnop = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextWoord
        '
        Me.TextWoord.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextWoord.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextWoord.ForeColor = System.Drawing.Color.Red
        Me.TextWoord.Location = New System.Drawing.Point(10, 8)
        Me.TextWoord.Name = "TextWoord"
        Me.TextWoord.Size = New System.Drawing.Size(430, 25)
        Me.TextWoord.TabIndex = 0
        '
        'TextVolledigWoord
        '
        Me.TextVolledigWoord.BackColor = System.Drawing.SystemColors.Window
        Me.TextVolledigWoord.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextVolledigWoord.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextVolledigWoord.Location = New System.Drawing.Point(10, 47)
        Me.TextVolledigWoord.Multiline = True
        Me.TextVolledigWoord.Name = "TextVolledigWoord"
        Me.TextVolledigWoord.ReadOnly = True
        Me.TextVolledigWoord.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextVolledigWoord.Size = New System.Drawing.Size(600, 480)
        Me.TextVolledigWoord.TabIndex = 1
        Me.TextVolledigWoord.TabStop = False
        '
        'Lijst
        '
        Me.Lijst.BackColor = System.Drawing.SystemColors.Window
        Me.Lijst.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Lijst.ForeColor = System.Drawing.Color.Green
        Me.Lijst.Location = New System.Drawing.Point(620, 47)
        Me.Lijst.Name = "Lijst"
        Me.Lijst.Size = New System.Drawing.Size(258, 480)
        Me.Lijst.TabIndex = 2
        Me.Lijst.TabStop = False
        '
        'ZoekKnop
        '
        Me.ZoekKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.ZoekKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.ZoekKnop.Location = New System.Drawing.Point(10, 540)
        Me.ZoekKnop.Name = "ZoekKnop"
        Me.ZoekKnop.Size = New System.Drawing.Size(60, 50)
        Me.ZoekKnop.TabIndex = 3
        Me.ZoekKnop.Text = "‘"
        Me.ZoekKnop.UseVisualStyleBackColor = False
        '
        'AnderWoordKnop
        '
        Me.AnderWoordKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AnderWoordKnop.Font = New System.Drawing.Font("Esp Vortaro Hungara", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.AnderWoordKnop.Location = New System.Drawing.Point(10, 540)
        Me.AnderWoordKnop.Name = "AnderWoordKnop"
        Me.AnderWoordKnop.Size = New System.Drawing.Size(60, 50)
        Me.AnderWoordKnop.TabIndex = 4
        Me.AnderWoordKnop.Text = "Ž"
        Me.AnderWoordKnop.UseVisualStyleBackColor = False
        Me.AnderWoordKnop.Visible = False
        '
        'ListKnop
        '
        Me.ListKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.ListKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListKnop.Location = New System.Drawing.Point(76, 540)
        Me.ListKnop.Name = "ListKnop"
        Me.ListKnop.Size = New System.Drawing.Size(82, 50)
        Me.ListKnop.TabIndex = 5
        Me.ListKnop.Text = "lista"
        Me.ListKnop.UseVisualStyleBackColor = False
        '
        'TekstKnop
        '
        Me.TekstKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.TekstKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TekstKnop.Location = New System.Drawing.Point(162, 540)
        Me.TekstKnop.Name = "TekstKnop"
        Me.TekstKnop.Size = New System.Drawing.Size(82, 50)
        Me.TekstKnop.TabIndex = 6
        Me.TekstKnop.Text = "szöveg"
        Me.TekstKnop.UseVisualStyleBackColor = False
        '
        'VignetKnop
        '
        Me.VignetKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.VignetKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VignetKnop.Location = New System.Drawing.Point(248, 540)
        Me.VignetKnop.Name = "VignetKnop"
        Me.VignetKnop.Size = New System.Drawing.Size(82, 50)
        Me.VignetKnop.TabIndex = 7
        Me.VignetKnop.Text = "címkék"
        Me.VignetKnop.UseVisualStyleBackColor = False
        '
        'LiterKnop
        '
        Me.LiterKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.LiterKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LiterKnop.Location = New System.Drawing.Point(334, 540)
        Me.LiterKnop.Name = "LiterKnop"
        Me.LiterKnop.Size = New System.Drawing.Size(100, 50)
        Me.LiterKnop.TabIndex = 8
        Me.LiterKnop.Text = "Betűméret"
        Me.LiterKnop.UseVisualStyleBackColor = False
        '
        'HulpKnop
        '
        Me.HulpKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.HulpKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HulpKnop.Location = New System.Drawing.Point(438, 540)
        Me.HulpKnop.Name = "HulpKnop"
        Me.HulpKnop.Size = New System.Drawing.Size(70, 50)
        Me.HulpKnop.TabIndex = 9
        Me.HulpKnop.Text = "Súgó"
        Me.HulpKnop.UseVisualStyleBackColor = False
        '
        'VoorKnop
        '
        Me.VoorKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.VoorKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VoorKnop.Location = New System.Drawing.Point(512, 540)
        Me.VoorKnop.Name = "VoorKnop"
        Me.VoorKnop.Size = New System.Drawing.Size(100, 50)
        Me.VoorKnop.TabIndex = 10
        Me.VoorKnop.Text = "Előképzők"
        Me.VoorKnop.UseVisualStyleBackColor = False
        '
        'AchterKnop
        '
        Me.AchterKnop.BackColor = System.Drawing.SystemColors.Menu
        Me.AchterKnop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AchterKnop.Location = New System.Drawing.Point(616, 540)
        Me.AchterKnop.Name = "AchterKnop"
        Me.AchterKnop.Size = New System.Drawing.Size(100, 50)
        Me.AchterKnop.TabIndex = 11
        Me.AchterKnop.Text = "Utóképzők"
        Me.AchterKnop.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Menu
        Me.Button5.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(743, 540)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 50)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Pink
        Me.Button6.Font = New System.Drawing.Font("Arial", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(743, 540)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 50)
        Me.Button6.TabIndex = 13
        Me.Button6.Text = "ĉ ĝ ĥ ĵ ŝ ŭ"
        Me.Button6.UseVisualStyleBackColor = False
        Me.Button6.Visible = False
        '
        'Esperanto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GrayText
        Me.ClientSize = New System.Drawing.Size(888, 597)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.AchterKnop)
        Me.Controls.Add(Me.VoorKnop)
        Me.Controls.Add(Me.HulpKnop)
        Me.Controls.Add(Me.LiterKnop)
        Me.Controls.Add(Me.VignetKnop)
        Me.Controls.Add(Me.TekstKnop)
        Me.Controls.Add(Me.ListKnop)
        Me.Controls.Add(Me.AnderWoordKnop)
        Me.Controls.Add(Me.ZoekKnop)
        Me.Controls.Add(Me.Lijst)
        Me.Controls.Add(Me.TextVolledigWoord)
        Me.Controls.Add(Me.TextWoord)
        Me.Font = New System.Drawing.Font("Esp Vortaro Hungara", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Esperanto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Eszperantó - magyar szótár"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextWoord As System.Windows.Forms.TextBox
    Friend WithEvents TextVolledigWoord As System.Windows.Forms.TextBox
    Friend WithEvents Lijst As System.Windows.Forms.ListBox
    Friend WithEvents ZoekKnop As System.Windows.Forms.Button
    Friend WithEvents AnderWoordKnop As System.Windows.Forms.Button
    Friend WithEvents ListKnop As System.Windows.Forms.Button
    Friend WithEvents TekstKnop As System.Windows.Forms.Button
    Friend WithEvents VignetKnop As System.Windows.Forms.Button
    Friend WithEvents LiterKnop As System.Windows.Forms.Button
    Friend WithEvents HulpKnop As System.Windows.Forms.Button
    Friend WithEvents VoorKnop As System.Windows.Forms.Button
    Friend WithEvents AchterKnop As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button

End Class
