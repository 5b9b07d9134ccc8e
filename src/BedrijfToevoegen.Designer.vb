<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BedrijfToevoegen
    Inherits DevComponents.DotNetBar.Office2007Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX3 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Size = New System.Drawing.Size(237, 23)
        Me.LabelX1.Text = "Naam"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 38)
        Me.TextBoxX1.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX1.TabIndex = 0
        '
        'LabelX2
        '
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Location = New System.Drawing.Point(12, 64)
        Me.LabelX2.Size = New System.Drawing.Size(237, 23)
        Me.LabelX2.Text = "Icoon (optioneel)"
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Location = New System.Drawing.Point(12, 90)
        Me.TextBoxX2.Size = New System.Drawing.Size(165, 20)
        Me.TextBoxX2.TabIndex = 1
        Me.TextBoxX2.ReadOnly = True
        '
        'ButtonX1
        '
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Location = New System.Drawing.Point(183, 88)
        Me.ButtonX1.Size = New System.Drawing.Size(66, 23)
        Me.ButtonX1.TabIndex = 2
        Me.ButtonX1.Text = "Selecteren"
        '
        'LabelX3
        '
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Location = New System.Drawing.Point(12, 116)
        Me.LabelX3.Size = New System.Drawing.Size(237, 23)
        Me.LabelX3.Text = "Website"
        '
        'TextBoxX3
        '
        Me.TextBoxX3.Name = "TextBoxX3"
        Me.TextBoxX3.Location = New System.Drawing.Point(12, 142)
        Me.TextBoxX3.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX3.TabIndex = 3
        '
        'LabelX4
        '
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Location = New System.Drawing.Point(12, 168)
        Me.LabelX4.Size = New System.Drawing.Size(237, 23)
        Me.LabelX4.Text = "Telefoon"
        '
        'TextBoxX4
        '
        Me.TextBoxX4.Name = "TextBoxX4"
        Me.TextBoxX4.Location = New System.Drawing.Point(12, 194)
        Me.TextBoxX4.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX4.TabIndex = 4
        '
        'LabelX5
        '
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Location = New System.Drawing.Point(12, 220)
        Me.LabelX5.Size = New System.Drawing.Size(237, 23)
        Me.LabelX5.Text = "E-mail"
        '
        'TextBoxX5
        '
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.Location = New System.Drawing.Point(12, 246)
        Me.TextBoxX5.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX5.TabIndex = 5
        '
        'ButtonX2
        '
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Location = New System.Drawing.Point(12, 282)
        Me.ButtonX2.Size = New System.Drawing.Size(237, 23)
        Me.ButtonX2.TabIndex = 6
        Me.ButtonX2.Text = "Opslaan"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Afbeelding|*.ico;*.png;*.bmp;*.jpg;*.gif"
        Me.OpenFileDialog1.Title = "Kies een icoon"
        '
        'BedrijfToevoegen
        '
        Me.ClientSize = New System.Drawing.Size(261, 317)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TextBoxX3)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX4)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TextBoxX5)
        Me.Controls.Add(Me.ButtonX2)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "BedrijfToevoegen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bedrijf Toevoegen"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX3 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
