<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserManager
    Inherits DevComponents.DotNetBar.Office2007Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListViewEx1 = New DevComponents.DotNetBar.Controls.ListViewEx()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'ListViewEx1
        '
        Me.ListViewEx1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListViewEx1.FullRowSelect = True
        Me.ListViewEx1.HideSelection = False
        Me.ListViewEx1.MultiSelect = False
        Me.ListViewEx1.Name = "ListViewEx1"
        Me.ListViewEx1.Location = New System.Drawing.Point(12, 12)
        Me.ListViewEx1.Size = New System.Drawing.Size(237, 150)
        Me.ListViewEx1.TabIndex = 0
        Me.ListViewEx1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Gebruiker"
        Me.ColumnHeader1.Width = 210
        '
        'ButtonX2
        '
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Location = New System.Drawing.Point(12, 168)
        Me.ButtonX2.Size = New System.Drawing.Size(237, 23)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "Verwijderen"
        '
        'LabelX1
        '
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Location = New System.Drawing.Point(12, 200)
        Me.LabelX1.Size = New System.Drawing.Size(237, 23)
        Me.LabelX1.Text = "Naam"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Location = New System.Drawing.Point(12, 226)
        Me.TextBoxX1.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX1.TabIndex = 2
        '
        'LabelX2
        '
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Location = New System.Drawing.Point(12, 252)
        Me.LabelX2.Size = New System.Drawing.Size(237, 23)
        Me.LabelX2.Text = "Wachtwoord (minstens 8 tekens)"
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Location = New System.Drawing.Point(12, 278)
        Me.TextBoxX2.Size = New System.Drawing.Size(237, 20)
        Me.TextBoxX2.TabIndex = 3
        Me.TextBoxX2.UseSystemPasswordChar = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Location = New System.Drawing.Point(12, 304)
        Me.CheckBox1.Size = New System.Drawing.Size(237, 23)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Beheerder"
        '
        'ButtonX1
        '
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Location = New System.Drawing.Point(12, 333)
        Me.ButtonX1.Size = New System.Drawing.Size(237, 23)
        Me.ButtonX1.TabIndex = 5
        Me.ButtonX1.Text = "Toevoegen"
        '
        'UserManager
        '
        Me.ClientSize = New System.Drawing.Size(261, 368)
        Me.Controls.Add(Me.ListViewEx1)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.ButtonX1)
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "UserManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gebruiker Beheer"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ListViewEx1 As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
End Class
