<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalcInitialConcentration
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(330, 20)
        Me.Label1.Text = "Compound:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 40)
        Me.Label4.Size = New System.Drawing.Size(120, 20)
        Me.Label4.Text = "NAPL Type"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(140, 37)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Size = New System.Drawing.Size(330, 20)
        Me.Label2.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(0, 3)
        Me.Label5.Size = New System.Drawing.Size(200, 20)
        Me.Label5.Text = "Mass Fraction"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(210, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(0, 29)
        Me.Label6.Size = New System.Drawing.Size(200, 20)
        Me.Label6.Text = "NAPL Molecular Weight"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(210, 26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(0, 55)
        Me.Label7.Size = New System.Drawing.Size(200, 20)
        Me.Label7.Text = "Molecular Weight"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(210, 52)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(110, 20)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(0, 81)
        Me.Label8.Size = New System.Drawing.Size(200, 20)
        Me.Label8.Text = "Pure Solubility (mg/L)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(210, 78)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(110, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(0, 107)
        Me.Label9.Size = New System.Drawing.Size(200, 20)
        Me.Label9.Text = "Concentration (g/L)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(210, 104)
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(110, 20)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(0, 3)
        Me.Label10.Size = New System.Drawing.Size(200, 20)
        Me.Label10.Text = "NAPL Volume"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(210, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 20)
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.Items.AddRange(New Object() {"Liters", "Gallons", "Cubic Meters"})
        Me.ComboBox2.Location = New System.Drawing.Point(210, 26)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 21)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(0, 29)
        Me.Label11.Size = New System.Drawing.Size(200, 20)
        Me.Label11.Text = "Volume Unit"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(0, 55)
        Me.Label12.Size = New System.Drawing.Size(200, 20)
        Me.Label12.Text = "NAPL Density (kg/L)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(210, 52)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(110, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(0, 81)
        Me.Label13.Size = New System.Drawing.Size(200, 20)
        Me.Label13.Text = "Mass Fraction"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(210, 78)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(110, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 107)
        Me.Label3.Size = New System.Drawing.Size(320, 20)
        Me.Label3.Text = "Mass (kg):"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.TextBox2, Me.Label6, Me.TextBox3, Me.Label7, Me.TextBox4, Me.Label8, Me.TextBox5, Me.Label9, Me.TextBox6})
        Me.Panel1.Location = New System.Drawing.Point(12, 90)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 130)
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.TextBox1, Me.ComboBox2, Me.Label11, Me.Label12, Me.TextBox7, Me.Label13, Me.TextBox8, Me.Label3})
        Me.Panel2.Location = New System.Drawing.Point(12, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(330, 130)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(186, 230)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(267, 230)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.Text = "Cancel"
        '
        'CalcInitialConcentration
        '
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(354, 264)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label4, Me.ComboBox1, Me.Label2, Me.Panel1, Me.Panel2, Me.Button1, Me.Button2})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CalcInitialConcentration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
