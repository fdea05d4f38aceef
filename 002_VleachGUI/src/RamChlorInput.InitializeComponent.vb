Partial Public Class RamChlorInput
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RamChlorInput))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.OutXYZBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XmlSchemaRemFuelINIT2 = New VleachGUI.XMLSchemaRemFuelINIT
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.XmlSchemaRamChlorINIT1 = New VleachGUI.XMLSchemaRamChlorINIT
        Me.Label2 = New System.Windows.Forms.Label
        Me.DataGrid5 = New System.Windows.Forms.DataGrid
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Rotating_Label1 = New Rotate_Label_Control.Rotating_Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.TB133 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TB132 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TB131 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TB123 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TB122 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TB121 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TB113 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TB112 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TB111 = New System.Windows.Forms.TextBox
        Me.Rotating_Label3 = New Rotate_Label_Control.Rotating_Label
        Me.Rotating_Label2 = New Rotate_Label_Control.Rotating_Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.CompoundBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label85 = New System.Windows.Forms.Label
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label33 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.RB2 = New System.Windows.Forms.RadioButton
        Me.RB1 = New System.Windows.Forms.RadioButton
        Me.RB0 = New System.Windows.Forms.RadioButton
        Me.Label25 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Rotating_Label15 = New Rotate_Label_Control.Rotating_Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.REMFuelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Rotating_Label13 = New Rotate_Label_Control.Rotating_Label
        Me.Rotating_Label14 = New Rotate_Label_Control.Rotating_Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Rotating_Label4 = New Rotate_Label_Control.Rotating_Label
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.TB233 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.TB232 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TB231 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TB223 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TB222 = New System.Windows.Forms.TextBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.TB221 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TB213 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TB212 = New System.Windows.Forms.TextBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.TB211 = New System.Windows.Forms.TextBox
        Me.Rotating_Label16 = New Rotate_Label_Control.Rotating_Label
        Me.Rotating_Label17 = New Rotate_Label_Control.Rotating_Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.Rotating_Label18 = New Rotate_Label_Control.Rotating_Label
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.DataGrid6 = New System.Windows.Forms.DataGrid
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RateConstBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XmlSchemaRemFuelINIT2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XmlSchemaRamChlorINIT3 = New VleachGUI.XMLSchemaRamChlorINIT
        Me.XmlSchemaRamChlorOutput11 = New VleachGUI.XMLSchemaRamChlorOutput1
        Me.TYPEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XsdSchemaREMFuelRef1 = New VleachGUI.XSDSchemaREMFuelRef
        Me.LNAPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.LNAPLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutXYZBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRemFuelINIT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorINIT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.CompoundBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel23.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.REMFuelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RateConstBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRemFuelINIT2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorINIT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TYPEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XsdSchemaREMFuelRef1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LNAPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RefTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LNAPLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 221)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 24)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Add Component"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(570, 190)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 24)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Run Model"
        Me.Button2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Label114)
        Me.Panel2.Controls.Add(Me.Label113)
        Me.Panel2.Controls.Add(Me.Label112)
        Me.Panel2.Controls.Add(Me.Label111)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.TextBox11)
        Me.Panel2.Controls.Add(Me.TextBox12)
        Me.Panel2.Controls.Add(Me.TextBox13)
        Me.Panel2.Controls.Add(Me.TextBox8)
        Me.Panel2.Controls.Add(Me.TextBox9)
        Me.Panel2.Controls.Add(Me.TextBox10)
        Me.Panel2.Controls.Add(Me.TextBox5)
        Me.Panel2.Controls.Add(Me.TextBox6)
        Me.Panel2.Controls.Add(Me.TextBox7)
        Me.Panel2.Controls.Add(Me.TextBox4)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.DataGrid5)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label117)
        Me.Panel2.Location = New System.Drawing.Point(0, 543)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(787, 146)
        Me.Panel2.TabIndex = 7
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label34)
        Me.Panel10.Controls.Add(Me.PictureBox1)
        Me.Panel10.Location = New System.Drawing.Point(394, 31)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(368, 109)
        Me.Panel10.TabIndex = 50
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Navy
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label34.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 57.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Yellow
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(368, 109)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "REMFuel"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(5, 17)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 40)
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(320, 120)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(56, 24)
        Me.Label114.TabIndex = 48
        Me.Label114.Text = "Year"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(320, 96)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(56, 24)
        Me.Label113.TabIndex = 47
        Me.Label113.Text = "Meter"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(320, 72)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(56, 24)
        Me.Label112.TabIndex = 46
        Me.Label112.Text = "Meter"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(320, 48)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(56, 24)
        Me.Label111.TabIndex = 45
        Me.Label111.Text = "Meter"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(32, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 16)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Time"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox11
        '
        Me.TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "tMax", True))
        Me.TextBox11.Location = New System.Drawing.Point(232, 120)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(88, 20)
        Me.TextBox11.TabIndex = 21
        Me.TextBox11.Text = "TextBox11"
        Me.ToolTip1.SetToolTip(Me.TextBox11, "Max time (year)")
        '
        'OutXYZBindingSource
        '
        Me.OutXYZBindingSource.DataMember = "OutXYZ"
        Me.OutXYZBindingSource.DataSource = Me.XmlSchemaRemFuelINIT2
        '
        'XmlSchemaRemFuelINIT2
        '
        Me.XmlSchemaRemFuelINIT2.DataSetName = "XMLSchemaRemFuelINIT"
        Me.XmlSchemaRemFuelINIT2.Locale = New System.Globalization.CultureInfo("")
        Me.XmlSchemaRemFuelINIT2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox12
        '
        Me.TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "tMin", True))
        Me.TextBox12.Location = New System.Drawing.Point(144, 120)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(88, 20)
        Me.TextBox12.TabIndex = 20
        Me.TextBox12.Text = "TextBox12"
        Me.ToolTip1.SetToolTip(Me.TextBox12, "Min time (year)")
        '
        'TextBox13
        '
        Me.TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "nt", True))
        Me.TextBox13.Location = New System.Drawing.Point(72, 120)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(72, 20)
        Me.TextBox13.TabIndex = 19
        Me.TextBox13.Text = "TextBox13"
        Me.ToolTip1.SetToolTip(Me.TextBox13, "Number of time intervals")
        '
        'TextBox8
        '
        Me.TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "zMax", True))
        Me.TextBox8.Location = New System.Drawing.Point(232, 96)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(88, 20)
        Me.TextBox8.TabIndex = 18
        Me.TextBox8.Text = "TextBox8"
        Me.ToolTip1.SetToolTip(Me.TextBox8, "Max z (m)")
        '
        'TextBox9
        '
        Me.TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "zMin", True))
        Me.TextBox9.Location = New System.Drawing.Point(144, 96)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(88, 20)
        Me.TextBox9.TabIndex = 17
        Me.TextBox9.Text = "TextBox9"
        Me.ToolTip1.SetToolTip(Me.TextBox9, "Min z (not less than zero), (m)")
        '
        'TextBox10
        '
        Me.TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "nz", True))
        Me.TextBox10.Location = New System.Drawing.Point(72, 96)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(72, 20)
        Me.TextBox10.TabIndex = 16
        Me.TextBox10.Text = "TextBox10"
        Me.ToolTip1.SetToolTip(Me.TextBox10, "Number of z locations")
        '
        'TextBox5
        '
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "yMax", True))
        Me.TextBox5.Location = New System.Drawing.Point(232, 72)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(88, 20)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.Text = "TextBox5"
        Me.ToolTip1.SetToolTip(Me.TextBox5, "Max y (m)")
        '
        'TextBox6
        '
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "yMin", True))
        Me.TextBox6.Location = New System.Drawing.Point(144, 72)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(88, 20)
        Me.TextBox6.TabIndex = 14
        Me.TextBox6.Text = "TextBox6"
        Me.ToolTip1.SetToolTip(Me.TextBox6, "Min y (m)")
        '
        'TextBox7
        '
        Me.TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "ny", True))
        Me.TextBox7.Location = New System.Drawing.Point(72, 72)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(72, 20)
        Me.TextBox7.TabIndex = 13
        Me.TextBox7.Text = "TextBox7"
        Me.ToolTip1.SetToolTip(Me.TextBox7, "Number of y locations")
        '
        'TextBox4
        '
        Me.TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "xMax", True))
        Me.TextBox4.Location = New System.Drawing.Point(232, 48)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(88, 20)
        Me.TextBox4.TabIndex = 12
        Me.TextBox4.Text = "TextBox4"
        Me.ToolTip1.SetToolTip(Me.TextBox4, "Max x (m)")
        '
        'TextBox3
        '
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "xMin", True))
        Me.TextBox3.Location = New System.Drawing.Point(144, 48)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(88, 20)
        Me.TextBox3.TabIndex = 11
        Me.TextBox3.Text = "TextBox3"
        Me.ToolTip1.SetToolTip(Me.TextBox3, "Min x (m)")
        '
        'TextBox2
        '
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OutXYZBindingSource, "nx", True))
        Me.TextBox2.Location = New System.Drawing.Point(72, 48)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(72, 20)
        Me.TextBox2.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.TextBox2, "Number of x locations")
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(232, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 16)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Max Value"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(144, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Min Value"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(71, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 16)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Intervals"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.XmlSchemaRamChlorINIT1, "OutXYZ.Name", True))
        Me.TextBox1.Location = New System.Drawing.Point(96, 152)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(48, 20)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Visible = False
        '
        'XmlSchemaRamChlorINIT1
        '
        Me.XmlSchemaRamChlorINIT1.DataSetName = "XMLSchemaRamChlorINIT"
        Me.XmlSchemaRamChlorINIT1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorINIT1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(160, 152)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Simulation Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'DataGrid5
        '
        Me.DataGrid5.CaptionText = "Simulation Parameters"
        Me.DataGrid5.DataMember = ""
        Me.DataGrid5.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGrid5.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid5.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid5.Name = "DataGrid5"
        Me.DataGrid5.PreferredColumnWidth = 2
        Me.DataGrid5.PreferredRowHeight = 2
        Me.DataGrid5.Size = New System.Drawing.Size(785, 24)
        Me.DataGrid5.TabIndex = 3
        Me.DataGrid5.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "X - Direction"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(0, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Y - Direction"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(0, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 16)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "Z - Direction"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label117.Location = New System.Drawing.Point(320, 32)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(56, 16)
        Me.Label117.TabIndex = 49
        Me.Label117.Text = "Units"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Rotating_Label1)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.Panel25)
        Me.Panel7.Controls.Add(Me.Panel4)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.TB133)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.TB132)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.TB131)
        Me.Panel7.Controls.Add(Me.Label18)
        Me.Panel7.Controls.Add(Me.TB123)
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.TB122)
        Me.Panel7.Controls.Add(Me.Label16)
        Me.Panel7.Controls.Add(Me.TB121)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.TB113)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.TB112)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.TB111)
        Me.Panel7.Controls.Add(Me.Rotating_Label3)
        Me.Panel7.Controls.Add(Me.Rotating_Label2)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Panel3)
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Panel6)
        Me.Panel7.Controls.Add(Me.Panel24)
        Me.Panel7.Controls.Add(Me.Label32)
        Me.Panel7.Location = New System.Drawing.Point(72, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(248, 200)
        Me.Panel7.TabIndex = 4
        '
        'Rotating_Label1
        '
        Me.Rotating_Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label1.Location = New System.Drawing.Point(8, 16)
        Me.Rotating_Label1.Name = "Rotating_Label1"
        Me.Rotating_Label1.quadrantMode = False
        Me.Rotating_Label1.rotationAngle = 270
        Me.Rotating_Label1.Size = New System.Drawing.Size(24, 64)
        Me.Rotating_Label1.TabIndex = 10
        Me.Rotating_Label1.Text = "Period 3"
        Me.Rotating_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Zone 1"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel25.Location = New System.Drawing.Point(0, 192)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(248, 8)
        Me.Panel25.TabIndex = 23
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel4.Location = New System.Drawing.Point(168, 16)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(8, 184)
        Me.Panel4.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(176, 32)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(64, 24)
        Me.Label21.TabIndex = 30
        Me.Label21.Text = " (3,3)"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label21, "Plume decay rate constant 1/yr")
        '
        'TB133
        '
        Me.TB133.Location = New System.Drawing.Point(176, 56)
        Me.TB133.Name = "TB133"
        Me.TB133.Size = New System.Drawing.Size(64, 20)
        Me.TB133.TabIndex = 29
        Me.TB133.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB133, "Plume decay rate constant 1/yr")
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(176, 88)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(64, 24)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = " (3,2)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label20, "Plume decay rate constant 1/yr")
        '
        'TB132
        '
        Me.TB132.Location = New System.Drawing.Point(176, 112)
        Me.TB132.Name = "TB132"
        Me.TB132.Size = New System.Drawing.Size(64, 20)
        Me.TB132.TabIndex = 27
        Me.TB132.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB132, "Plume decay rate constant 1/yr")
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(176, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 24)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = " (3,1)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label19, "Plume decay rate constant 1/yr")
        '
        'TB131
        '
        Me.TB131.Location = New System.Drawing.Point(176, 168)
        Me.TB131.Name = "TB131"
        Me.TB131.Size = New System.Drawing.Size(64, 20)
        Me.TB131.TabIndex = 25
        Me.TB131.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB131, "Plume decay rate constant 1/yr")
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(104, 32)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 24)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = " (2,3)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label18, "Plume decay rate constant 1/yr")
        '
        'TB123
        '
        Me.TB123.Location = New System.Drawing.Point(104, 56)
        Me.TB123.Name = "TB123"
        Me.TB123.Size = New System.Drawing.Size(64, 20)
        Me.TB123.TabIndex = 23
        Me.TB123.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB123, "Plume decay rate constant 1/yr")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(104, 88)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(64, 24)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = " (2,2)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label17, "Plume decay rate constant 1/yr")
        '
        'TB122
        '
        Me.TB122.Location = New System.Drawing.Point(104, 112)
        Me.TB122.Name = "TB122"
        Me.TB122.Size = New System.Drawing.Size(64, 20)
        Me.TB122.TabIndex = 21
        Me.TB122.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB122, "Plume decay rate constant 1/yr")
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(104, 144)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 24)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = " (2,1)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label16, "Plume decay rate constant 1/yr")
        '
        'TB121
        '
        Me.TB121.Location = New System.Drawing.Point(104, 168)
        Me.TB121.Name = "TB121"
        Me.TB121.Size = New System.Drawing.Size(64, 20)
        Me.TB121.TabIndex = 19
        Me.TB121.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB121, "Plume decay rate constant 1/yr")
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(32, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 24)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "(1,3)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label15, "Plume decay rate constant 1/yr")
        '
        'TB113
        '
        Me.TB113.Location = New System.Drawing.Point(32, 56)
        Me.TB113.Name = "TB113"
        Me.TB113.Size = New System.Drawing.Size(64, 20)
        Me.TB113.TabIndex = 17
        Me.TB113.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB113, "Plume decay rate constant 1/yr")
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(32, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 24)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = " (1,2)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label14, "Plume decay rate constant 1/yr")
        '
        'TB112
        '
        Me.TB112.Location = New System.Drawing.Point(32, 112)
        Me.TB112.Name = "TB112"
        Me.TB112.Size = New System.Drawing.Size(64, 20)
        Me.TB112.TabIndex = 15
        Me.TB112.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB112, "Plume decay rate constant 1/yr")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(32, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 24)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = " (1,1)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label13, "Plume decay rate constant 1/yr")
        '
        'TB111
        '
        Me.TB111.Location = New System.Drawing.Point(32, 168)
        Me.TB111.Name = "TB111"
        Me.TB111.Size = New System.Drawing.Size(64, 20)
        Me.TB111.TabIndex = 13
        Me.TB111.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB111, "Plume decay rate constant 1/yr")
        '
        'Rotating_Label3
        '
        Me.Rotating_Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Rotating_Label3.Location = New System.Drawing.Point(8, 136)
        Me.Rotating_Label3.Name = "Rotating_Label3"
        Me.Rotating_Label3.quadrantMode = False
        Me.Rotating_Label3.rotationAngle = 270
        Me.Rotating_Label3.Size = New System.Drawing.Size(24, 56)
        Me.Rotating_Label3.TabIndex = 12
        Me.Rotating_Label3.Text = "Period 1"
        Me.Rotating_Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rotating_Label2
        '
        Me.Rotating_Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label2.Location = New System.Drawing.Point(8, 80)
        Me.Rotating_Label2.Name = "Rotating_Label2"
        Me.Rotating_Label2.quadrantMode = False
        Me.Rotating_Label2.rotationAngle = 270
        Me.Rotating_Label2.Size = New System.Drawing.Size(24, 56)
        Me.Rotating_Label2.TabIndex = 11
        Me.Rotating_Label2.Text = "Period 2"
        Me.Rotating_Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(176, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Zone 3"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(104, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Zone 2"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel3.Location = New System.Drawing.Point(96, 16)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(8, 184)
        Me.Panel3.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel5.Location = New System.Drawing.Point(32, 80)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(208, 8)
        Me.Panel5.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel6.Location = New System.Drawing.Point(32, 136)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(208, 8)
        Me.Panel6.TabIndex = 3
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel24.Location = New System.Drawing.Point(0, 0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(8, 192)
        Me.Panel24.TabIndex = 22
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 13)
        Me.Label32.TabIndex = 31
        Me.Label32.Text = "Decay Rate"
        '
        'TextBox14
        '
        Me.TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "Name", True))
        Me.TextBox14.Location = New System.Drawing.Point(104, 7)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox14.Size = New System.Drawing.Size(173, 20)
        Me.TextBox14.TabIndex = 26
        Me.TextBox14.Text = "Component 1"
        '
        'CompoundBindingSource1
        '
        Me.CompoundBindingSource1.DataMember = "Compound"
        Me.CompoundBindingSource1.DataSource = Me.XmlSchemaRemFuelINIT2
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(9, 10)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(114, 16)
        Me.Label85.TabIndex = 6
        Me.Label85.Text = "Component Name"
        '
        'Panel23
        '
        Me.Panel23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Button5)
        Me.Panel23.Controls.Add(Me.Button4)
        Me.Panel23.Controls.Add(Me.Panel8)
        Me.Panel23.Controls.Add(Me.TextBox14)
        Me.Panel23.Controls.Add(Me.Label85)
        Me.Panel23.Controls.Add(Me.Panel7)
        Me.Panel23.Controls.Add(Me.Label116)
        Me.Panel23.Controls.Add(Me.Rotating_Label15)
        Me.Panel23.Controls.Add(Me.Label61)
        Me.Panel23.Controls.Add(Me.Label115)
        Me.Panel23.Controls.Add(Me.TextBox53)
        Me.Panel23.Controls.Add(Me.TextBox52)
        Me.Panel23.Controls.Add(Me.Label60)
        Me.Panel23.Controls.Add(Me.TextBox51)
        Me.Panel23.Controls.Add(Me.Label59)
        Me.Panel23.Controls.Add(Me.TextBox50)
        Me.Panel23.Controls.Add(Me.Label58)
        Me.Panel23.Controls.Add(Me.Rotating_Label13)
        Me.Panel23.Controls.Add(Me.Rotating_Label14)
        Me.Panel23.Controls.Add(Me.Label62)
        Me.Panel23.Controls.Add(Me.Button2)
        Me.Panel23.Controls.Add(Me.TextBox16)
        Me.Panel23.Controls.Add(Me.Panel9)
        Me.Panel23.Location = New System.Drawing.Point(198, 16)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(731, 530)
        Me.Panel23.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(21, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(43, 18)
        Me.Button5.TabIndex = 68
        Me.Button5.Text = "Read"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(15, 41)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 22)
        Me.Button4.TabIndex = 67
        Me.Button4.Text = "Write"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Label108)
        Me.Panel8.Controls.Add(Me.TextBox58)
        Me.Panel8.Controls.Add(Me.LinkLabel3)
        Me.Panel8.Controls.Add(Me.LinkLabel2)
        Me.Panel8.Controls.Add(Me.LinkLabel1)
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.Button3)
        Me.Panel8.Controls.Add(Me.RB2)
        Me.Panel8.Controls.Add(Me.RB1)
        Me.Panel8.Controls.Add(Me.RB0)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.ListBox1)
        Me.Panel8.Controls.Add(Me.Label24)
        Me.Panel8.Controls.Add(Me.Label23)
        Me.Panel8.Controls.Add(Me.TextBox65)
        Me.Panel8.Controls.Add(Me.TextBox54)
        Me.Panel8.Controls.Add(Me.Label63)
        Me.Panel8.Controls.Add(Me.TextBox55)
        Me.Panel8.Controls.Add(Me.Label64)
        Me.Panel8.Controls.Add(Me.Label96)
        Me.Panel8.Controls.Add(Me.Label74)
        Me.Panel8.Controls.Add(Me.Label67)
        Me.Panel8.Controls.Add(Me.TextBox80)
        Me.Panel8.Controls.Add(Me.Label89)
        Me.Panel8.Controls.Add(Me.Button1)
        Me.Panel8.Controls.Add(Me.TextBox17)
        Me.Panel8.Location = New System.Drawing.Point(342, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(222, 522)
        Me.Panel8.TabIndex = 55
        '
        'TextBox58
        '
        Me.TextBox58.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "rates", True))
        Me.TextBox58.Location = New System.Drawing.Point(105, 476)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(64, 20)
        Me.TextBox58.TabIndex = 11
        Me.TextBox58.Text = "TextBox58"
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox58, "Source zone decay rate const. due to processes other than flushing, 1/yr")
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(169, 434)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel3.TabIndex = 64
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Calculate"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(169, 406)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel2.TabIndex = 63
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Calculate"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(169, 458)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(51, 13)
        Me.LinkLabel1.TabIndex = 62
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Calculate"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(23, 500)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(26, 13)
        Me.Label33.TabIndex = 60
        Me.Label33.Text = "Koc"
        Me.Label33.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(108, 221)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(109, 24)
        Me.Button3.TabIndex = 59
        Me.Button3.Text = "Delete Component"
        '
        'RB2
        '
        Me.RB2.AutoSize = True
        Me.RB2.Location = New System.Drawing.Point(26, 320)
        Me.RB2.Name = "RB2"
        Me.RB2.Size = New System.Drawing.Size(104, 17)
        Me.RB2.TabIndex = 58
        Me.RB2.TabStop = True
        Me.RB2.Text = "Monod Reaction"
        Me.RB2.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(26, 300)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(119, 17)
        Me.RB1.TabIndex = 57
        Me.RB1.TabStop = True
        Me.RB1.Text = "First Order Reaction"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB0
        '
        Me.RB0.AutoSize = True
        Me.RB0.Location = New System.Drawing.Point(26, 280)
        Me.RB0.Name = "RB0"
        Me.RB0.Size = New System.Drawing.Size(122, 17)
        Me.RB0.TabIndex = 56
        Me.RB0.TabStop = True
        Me.RB0.Text = "Zero Order Reaction"
        Me.RB0.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(0, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(220, 16)
        Me.Label25.TabIndex = 55
        Me.Label25.Text = "Reaction Type"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label25, "Initial Source Zone Parameters")
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.DisplayMember = "ID"
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(0, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(220, 197)
        Me.ListBox1.TabIndex = 52
        Me.ListBox1.ValueMember = "ID"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(220, 16)
        Me.Label24.TabIndex = 54
        Me.Label24.Text = "Select Component"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label24, "Initial Source Zone Parameters")
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(0, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(220, 16)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Component Specific Parameters"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox65
        '
        Me.TextBox65.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "retard", True))
        Me.TextBox65.Location = New System.Drawing.Point(105, 453)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(64, 20)
        Me.TextBox65.TabIndex = 12
        Me.TextBox65.Text = "?TextBox65"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox65, "Retardation factor")
        '
        'TextBox54
        '
        Me.TextBox54.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "czero", True))
        Me.TextBox54.Location = New System.Drawing.Point(105, 403)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(64, 20)
        Me.TextBox54.TabIndex = 1
        Me.TextBox54.Text = "TextBox54"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox54, "Initial source zone concentration, kg/m^3 or g/l")
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(-2, 400)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(104, 24)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "Concentration (g/L)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label63, "Initial source zone concentration, kg/m^3 or g/l")
        '
        'TextBox55
        '
        Me.TextBox55.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "tzeromass", True))
        Me.TextBox55.Location = New System.Drawing.Point(105, 427)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(64, 20)
        Me.TextBox55.TabIndex = 2
        Me.TextBox55.Text = "TextBox55"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox55, "Initial source zone mass, kg")
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.Location = New System.Drawing.Point(35, 424)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(64, 24)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "Mass (Kg)"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label64, "Initial source zone mass, kg")
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(169, 477)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(24, 16)
        Me.Label96.TabIndex = 42
        Me.Label96.Text = "/yr"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label96.Visible = False
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.Location = New System.Drawing.Point(0, 378)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(220, 20)
        Me.Label108.TabIndex = 51
        Me.Label108.Text = "Initial Source"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label108, "Initial Source Zone Parameters")
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(11, 454)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(104, 16)
        Me.Label74.TabIndex = 24
        Me.Label74.Text = "Retardation Factor"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label74, "Retardation factor")
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(3, 477)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(112, 16)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "Source Decay (1/yr)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label67, "Source zone decay rate const. due to processes other than flushing, 1/yr")
        '
        'TextBox80
        '
        Me.TextBox80.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "Yield21", True))
        Me.TextBox80.Location = New System.Drawing.Point(105, 347)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(64, 20)
        Me.TextBox80.TabIndex = 23
        Me.TextBox80.Text = "TextBox80"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox80, "Yield of daughter 2 from parent 1, 1 is ultimate parent")
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(3, 332)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(112, 48)
        Me.Label89.TabIndex = 39
        Me.Label89.Text = "Daughter Yield From Parent (Mass Basis)"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label89, "Yield of daughter from parent 1, 1 is ultimate parent")
        '
        'TextBox17
        '
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "Koc", True))
        Me.TextBox17.Location = New System.Drawing.Point(105, 155)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(63, 20)
        Me.TextBox17.TabIndex = 61
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(24, 118)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(48, 16)
        Me.Label116.TabIndex = 46
        Me.Label116.Text = "Period 2"
        '
        'Rotating_Label15
        '
        Me.Rotating_Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label15.Location = New System.Drawing.Point(0, 24)
        Me.Rotating_Label15.Name = "Rotating_Label15"
        Me.Rotating_Label15.quadrantMode = False
        Me.Rotating_Label15.rotationAngle = 270
        Me.Rotating_Label15.Size = New System.Drawing.Size(24, 208)
        Me.Rotating_Label15.TabIndex = 17
        Me.Rotating_Label15.Text = "Time, Years"
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(16, 100)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(64, 24)
        Me.Label61.TabIndex = 18
        Me.Label61.Text = "Time --->"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label61, "Length of period 2 for plume decay, y")
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(24, 180)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(48, 16)
        Me.Label115.TabIndex = 45
        Me.Label115.Text = "Period 1"
        '
        'TextBox53
        '
        Me.TextBox53.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "tPlume1", True))
        Me.TextBox53.Location = New System.Drawing.Point(24, 144)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(40, 20)
        Me.TextBox53.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.TextBox53, "Length of period 1 for plume decay, y")
        '
        'REMFuelBindingSource
        '
        Me.REMFuelBindingSource.DataMember = "REMFuel"
        Me.REMFuelBindingSource.DataSource = Me.XmlSchemaRemFuelINIT2
        '
        'TextBox52
        '
        Me.TextBox52.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "tPlume2", True))
        Me.TextBox52.Location = New System.Drawing.Point(24, 80)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(40, 20)
        Me.TextBox52.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TextBox52, "Length of period 2 for plume decay, y")
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(203, 484)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(24, 16)
        Me.Label60.TabIndex = 16
        Me.Label60.Text = "X2"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label60, "Length of zone 2 for plume decay rate (m)")
        '
        'TextBox51
        '
        Me.TextBox51.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "DistZoneX2", True))
        Me.TextBox51.Location = New System.Drawing.Point(227, 484)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(40, 20)
        Me.TextBox51.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.TextBox51, "Length of zone 2 for plume decay rate (m)")
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(115, 484)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(24, 16)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "X1"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label59, "Length of zone 1 for plume decay rate (m)")
        '
        'TextBox50
        '
        Me.TextBox50.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "distZoneX1", True))
        Me.TextBox50.Location = New System.Drawing.Point(147, 484)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(48, 20)
        Me.TextBox50.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TextBox50, "Length of zone 1 for plume decay rate (m)")
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(0, 507)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(352, 16)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "Distance From Source, Meters"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Rotating_Label13
        '
        Me.Rotating_Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label13.Location = New System.Drawing.Point(163, 460)
        Me.Rotating_Label13.Name = "Rotating_Label13"
        Me.Rotating_Label13.quadrantMode = False
        Me.Rotating_Label13.rotationAngle = 270
        Me.Rotating_Label13.Size = New System.Drawing.Size(16, 32)
        Me.Rotating_Label13.TabIndex = 11
        Me.Rotating_Label13.Text = "--->"
        '
        'Rotating_Label14
        '
        Me.Rotating_Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label14.Location = New System.Drawing.Point(235, 460)
        Me.Rotating_Label14.Name = "Rotating_Label14"
        Me.Rotating_Label14.quadrantMode = False
        Me.Rotating_Label14.rotationAngle = 270
        Me.Rotating_Label14.Size = New System.Drawing.Size(16, 32)
        Me.Rotating_Label14.TabIndex = 14
        Me.Rotating_Label14.Text = "--->"
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(16, 157)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(64, 24)
        Me.Label62.TabIndex = 21
        Me.Label62.Text = "Time --->"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label62, "Length of period 1 for plume decay, y")
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "ID", True))
        Me.TextBox16.Location = New System.Drawing.Point(515, 99)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(48, 20)
        Me.TextBox16.TabIndex = 63
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Rotating_Label4)
        Me.Panel9.Controls.Add(Me.Panel27)
        Me.Panel9.Controls.Add(Me.Label31)
        Me.Panel9.Controls.Add(Me.Label30)
        Me.Panel9.Controls.Add(Me.Label29)
        Me.Panel9.Controls.Add(Me.TextBox15)
        Me.Panel9.Controls.Add(Me.Label22)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Location = New System.Drawing.Point(0, 235)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(320, 228)
        Me.Panel9.TabIndex = 64
        '
        'Rotating_Label4
        '
        Me.Rotating_Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Rotating_Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label4.Location = New System.Drawing.Point(0, 0)
        Me.Rotating_Label4.Name = "Rotating_Label4"
        Me.Rotating_Label4.quadrantMode = False
        Me.Rotating_Label4.rotationAngle = 270
        Me.Rotating_Label4.Size = New System.Drawing.Size(21, 228)
        Me.Rotating_Label4.TabIndex = 56
        Me.Rotating_Label4.Text = "Time, Years"
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.Label26)
        Me.Panel27.Controls.Add(Me.Panel28)
        Me.Panel27.Controls.Add(Me.Panel29)
        Me.Panel27.Controls.Add(Me.Label1)
        Me.Panel27.Controls.Add(Me.TB233)
        Me.Panel27.Controls.Add(Me.Label81)
        Me.Panel27.Controls.Add(Me.TB232)
        Me.Panel27.Controls.Add(Me.Label82)
        Me.Panel27.Controls.Add(Me.TB231)
        Me.Panel27.Controls.Add(Me.Label83)
        Me.Panel27.Controls.Add(Me.TB223)
        Me.Panel27.Controls.Add(Me.Label84)
        Me.Panel27.Controls.Add(Me.TB222)
        Me.Panel27.Controls.Add(Me.Label92)
        Me.Panel27.Controls.Add(Me.TB221)
        Me.Panel27.Controls.Add(Me.Label93)
        Me.Panel27.Controls.Add(Me.TB213)
        Me.Panel27.Controls.Add(Me.Label97)
        Me.Panel27.Controls.Add(Me.TB212)
        Me.Panel27.Controls.Add(Me.Label98)
        Me.Panel27.Controls.Add(Me.TB211)
        Me.Panel27.Controls.Add(Me.Rotating_Label16)
        Me.Panel27.Controls.Add(Me.Rotating_Label17)
        Me.Panel27.Controls.Add(Me.Label103)
        Me.Panel27.Controls.Add(Me.Label104)
        Me.Panel27.Controls.Add(Me.Label105)
        Me.Panel27.Controls.Add(Me.Panel30)
        Me.Panel27.Controls.Add(Me.Panel31)
        Me.Panel27.Controls.Add(Me.Panel32)
        Me.Panel27.Controls.Add(Me.Rotating_Label18)
        Me.Panel27.Controls.Add(Me.Panel33)
        Me.Panel27.Location = New System.Drawing.Point(65, 23)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(248, 200)
        Me.Panel27.TabIndex = 47
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, -1)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(64, 13)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Decay Rate"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel28.Location = New System.Drawing.Point(0, 192)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(248, 8)
        Me.Panel28.TabIndex = 23
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel29.Location = New System.Drawing.Point(168, 16)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(8, 184)
        Me.Panel29.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(176, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 24)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = " (3,3)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label1, "Plume decay rate constant 1/yr")
        '
        'TB233
        '
        Me.TB233.Location = New System.Drawing.Point(176, 56)
        Me.TB233.Name = "TB233"
        Me.TB233.Size = New System.Drawing.Size(64, 20)
        Me.TB233.TabIndex = 29
        Me.TB233.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB233, "Plume decay rate constant 1/yr")
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(176, 88)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(64, 24)
        Me.Label81.TabIndex = 28
        Me.Label81.Text = " (3,2)"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label81, "Plume decay rate constant 1/yr")
        '
        'TB232
        '
        Me.TB232.Location = New System.Drawing.Point(176, 112)
        Me.TB232.Name = "TB232"
        Me.TB232.Size = New System.Drawing.Size(63, 20)
        Me.TB232.TabIndex = 27
        Me.TB232.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB232, "Plume decay rate constant 1/yr")
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(176, 144)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(64, 24)
        Me.Label82.TabIndex = 26
        Me.Label82.Text = " (3,1)"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label82, "Plume decay rate constant 1/yr")
        '
        'TB231
        '
        Me.TB231.Location = New System.Drawing.Point(176, 168)
        Me.TB231.Name = "TB231"
        Me.TB231.Size = New System.Drawing.Size(63, 20)
        Me.TB231.TabIndex = 25
        Me.TB231.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB231, "Plume decay rate constant 1/yr")
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(104, 32)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 24)
        Me.Label83.TabIndex = 24
        Me.Label83.Text = " (2,3)"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label83, "Plume decay rate constant 1/yr")
        '
        'TB223
        '
        Me.TB223.Location = New System.Drawing.Point(104, 56)
        Me.TB223.Name = "TB223"
        Me.TB223.Size = New System.Drawing.Size(64, 20)
        Me.TB223.TabIndex = 23
        Me.TB223.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB223, "Plume decay rate constant 1/yr")
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(104, 88)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(64, 24)
        Me.Label84.TabIndex = 22
        Me.Label84.Text = " (2,2)"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label84, "Plume decay rate constant 1/yr")
        '
        'TB222
        '
        Me.TB222.Location = New System.Drawing.Point(104, 112)
        Me.TB222.Name = "TB222"
        Me.TB222.Size = New System.Drawing.Size(64, 20)
        Me.TB222.TabIndex = 21
        Me.TB222.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB222, "Plume decay rate constant 1/yr")
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(104, 144)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(64, 24)
        Me.Label92.TabIndex = 20
        Me.Label92.Text = " (2,1)"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label92, "Plume decay rate constant 1/yr")
        '
        'TB221
        '
        Me.TB221.Location = New System.Drawing.Point(104, 168)
        Me.TB221.Name = "TB221"
        Me.TB221.Size = New System.Drawing.Size(64, 20)
        Me.TB221.TabIndex = 19
        Me.TB221.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB221, "Plume decay rate constant 1/yr")
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(32, 32)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(64, 24)
        Me.Label93.TabIndex = 18
        Me.Label93.Text = " (1,3)"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label93, "Plume decay rate constant 1/yr")
        '
        'TB213
        '
        Me.TB213.Location = New System.Drawing.Point(32, 56)
        Me.TB213.Name = "TB213"
        Me.TB213.Size = New System.Drawing.Size(64, 20)
        Me.TB213.TabIndex = 17
        Me.TB213.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB213, "Plume decay rate constant 1/yr")
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(32, 88)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(64, 24)
        Me.Label97.TabIndex = 16
        Me.Label97.Text = " (1,2)"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label97, "Plume decay rate constant 1/yr")
        '
        'TB212
        '
        Me.TB212.Location = New System.Drawing.Point(32, 112)
        Me.TB212.Name = "TB212"
        Me.TB212.Size = New System.Drawing.Size(64, 20)
        Me.TB212.TabIndex = 15
        Me.TB212.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB212, "Plume decay rate constant 1/yr")
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(32, 144)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(64, 24)
        Me.Label98.TabIndex = 14
        Me.Label98.Text = " (1,1)"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label98, "Plume decay rate constant 1/yr")
        '
        'TB211
        '
        Me.TB211.Location = New System.Drawing.Point(32, 168)
        Me.TB211.Name = "TB211"
        Me.TB211.Size = New System.Drawing.Size(64, 20)
        Me.TB211.TabIndex = 13
        Me.TB211.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TB211, "Plume decay rate constant 1/yr")
        '
        'Rotating_Label16
        '
        Me.Rotating_Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Rotating_Label16.Location = New System.Drawing.Point(8, 136)
        Me.Rotating_Label16.Name = "Rotating_Label16"
        Me.Rotating_Label16.quadrantMode = False
        Me.Rotating_Label16.rotationAngle = 270
        Me.Rotating_Label16.Size = New System.Drawing.Size(24, 56)
        Me.Rotating_Label16.TabIndex = 12
        Me.Rotating_Label16.Text = "Period 1"
        Me.Rotating_Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rotating_Label17
        '
        Me.Rotating_Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label17.Location = New System.Drawing.Point(8, 80)
        Me.Rotating_Label17.Name = "Rotating_Label17"
        Me.Rotating_Label17.quadrantMode = False
        Me.Rotating_Label17.rotationAngle = 270
        Me.Rotating_Label17.Size = New System.Drawing.Size(24, 56)
        Me.Rotating_Label17.TabIndex = 11
        Me.Rotating_Label17.Text = "Period 2"
        Me.Rotating_Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(176, 16)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(64, 16)
        Me.Label103.TabIndex = 6
        Me.Label103.Text = "Zone 3"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(104, 16)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(64, 16)
        Me.Label104.TabIndex = 5
        Me.Label104.Text = "Zone 2"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(32, 16)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(64, 16)
        Me.Label105.TabIndex = 4
        Me.Label105.Text = "Zone 1"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel30.Location = New System.Drawing.Point(96, 16)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(8, 184)
        Me.Panel30.TabIndex = 0
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel31.Location = New System.Drawing.Point(32, 80)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(208, 8)
        Me.Panel31.TabIndex = 2
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel32.Location = New System.Drawing.Point(32, 136)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(208, 8)
        Me.Panel32.TabIndex = 3
        '
        'Rotating_Label18
        '
        Me.Rotating_Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rotating_Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rotating_Label18.Location = New System.Drawing.Point(8, 16)
        Me.Rotating_Label18.Name = "Rotating_Label18"
        Me.Rotating_Label18.quadrantMode = False
        Me.Rotating_Label18.rotationAngle = 270
        Me.Rotating_Label18.Size = New System.Drawing.Size(24, 64)
        Me.Rotating_Label18.TabIndex = 10
        Me.Rotating_Label18.Text = "Period 3"
        Me.Rotating_Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(8, 192)
        Me.Panel33.TabIndex = 22
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(18, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 24)
        Me.Label31.TabIndex = 62
        Me.Label31.Text = "-"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label31, "Length of period 2 for plume decay, y")
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(19, 94)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 24)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "-"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label30, "Length of period 2 for plume decay, y")
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(9, 147)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 24)
        Me.Label29.TabIndex = 58
        Me.Label29.Text = "-->"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label29, "Length of period 1 for plume decay, y")
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CompoundBindingSource1, "DName", True))
        Me.TextBox15.Location = New System.Drawing.Point(104, 0)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(173, 20)
        Me.TextBox15.TabIndex = 53
        Me.TextBox15.Text = "Component 2"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(21, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 16)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "Daughter Name"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(9, 90)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 28)
        Me.Label27.TabIndex = 57
        Me.Label27.Text = "-->"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label27, "Length of period 2 for plume decay, y")
        '
        'TextBox82
        '
        Me.TextBox82.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "zsource", True))
        Me.TextBox82.Location = New System.Drawing.Point(105, 90)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(64, 20)
        Me.TextBox82.TabIndex = 5
        Me.TextBox82.Text = "TextBox82"
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox82, "Source Height, m")
        '
        'TextBox57
        '
        Me.TextBox57.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "xremove", True))
        Me.TextBox57.Location = New System.Drawing.Point(104, 222)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(64, 20)
        Me.TextBox57.TabIndex = 8
        Me.TextBox57.Text = "TextBox57"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox57, "Fraction of source mass removed (remediated) between times t1 and t2")
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(-1, 227)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(104, 16)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "Fraction Removed"
        Me.ToolTip1.SetToolTip(Me.Label66, "Fraction of source mass removed (remediated) between times t1 and t2")
        '
        'Label101
        '
        Me.Label101.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label101.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(-2, 203)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(198, 16)
        Me.Label101.TabIndex = 48
        Me.Label101.Text = "Source Remediation"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel26
        '
        Me.Panel26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Controls.Add(Me.Panel1)
        Me.Panel26.Controls.Add(Me.DataGrid6)
        Me.Panel26.Controls.Add(Me.Panel23)
        Me.Panel26.Location = New System.Drawing.Point(0, 0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(787, 547)
        Me.Panel26.TabIndex = 12
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox82)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label99)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.Label95)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label100)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.TextBox71)
        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.Label94)
        Me.Panel1.Controls.Add(Me.TextBox57)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(198, 523)
        Me.Panel1.TabIndex = 50
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(0, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(198, 16)
        Me.Label28.TabIndex = 56
        Me.Label28.Text = "Flow Parameters"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox68
        '
        Me.TextBox68.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "vmax", True))
        Me.TextBox68.Location = New System.Drawing.Point(133, 340)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(56, 20)
        Me.TextBox68.TabIndex = 15
        Me.TextBox68.Text = "TextBox68"
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox68, "Maximum normalized velocity, dimensionless")
        '
        'TextBox69
        '
        Me.TextBox69.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "ntubes", True))
        Me.TextBox69.Location = New System.Drawing.Point(135, 383)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(56, 20)
        Me.TextBox69.TabIndex = 16
        Me.TextBox69.Text = "TextBox69"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox69, "Number of stream tubes considered")
        '
        'Label99
        '
        Me.Label99.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label99.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(-2, 310)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(198, 16)
        Me.Label99.TabIndex = 46
        Me.Label99.Text = "Transport Parameters"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(-2, 91)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(112, 21)
        Me.Label106.TabIndex = 55
        Me.Label106.Text = "Source Height, Z (m)"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label106, "Source Thickness, m")
        '
        'TextBox61
        '
        Me.TextBox61.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "vd", True))
        Me.TextBox61.Location = New System.Drawing.Point(104, 158)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(64, 20)
        Me.TextBox61.TabIndex = 6
        Me.TextBox61.Text = "TextBox61"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox61, "Darcy Velocity, m/yr")
        '
        'TextBox67
        '
        Me.TextBox67.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "vmin", True))
        Me.TextBox67.Location = New System.Drawing.Point(71, 340)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(56, 20)
        Me.TextBox67.TabIndex = 14
        Me.TextBox67.Text = "TextBox67"
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox67, "Minimum normalized velocity (>+=0), dimensionless")
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(68, 266)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(48, 16)
        Me.Label95.TabIndex = 41
        Me.Label95.Text = "(Years)"
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(92, 290)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 16)
        Me.Label72.TabIndex = 20
        Me.Label72.Text = "End Time (T2)"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label72, "Time when remediation ends, yr")
        '
        'TextBox56
        '
        Me.TextBox56.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "gamma", True))
        Me.TextBox56.Location = New System.Drawing.Point(104, 24)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(64, 20)
        Me.TextBox56.TabIndex = 3
        Me.TextBox56.Text = "TextBox56"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox56, "Exponent on mass vs conc. relationship:  C/Co=(M/Mo)^gamma")
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(40, 24)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 16)
        Me.Label65.TabIndex = 13
        Me.Label65.Text = "Gamma"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.Label65, "Exponent on mass vs conc. relationship:  C/Co=(M/Mo)^gamma")
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label100.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label100.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(0, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(196, 16)
        Me.Label100.TabIndex = 47
        Me.Label100.Text = "Source Parameters"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(4, 290)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(80, 16)
        Me.Label71.TabIndex = 18
        Me.Label71.Text = "Start Time (T1)"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label71, "Time when remediation starts, yr")
        '
        'TextBox63
        '
        Me.TextBox63.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "t2", True))
        Me.TextBox63.Location = New System.Drawing.Point(116, 266)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(48, 20)
        Me.TextBox63.TabIndex = 10
        Me.TextBox63.Text = "TextBox63"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox63, "Time when remediation ends, yr")
        '
        'TextBox62
        '
        Me.TextBox62.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "t1", True))
        Me.TextBox62.Location = New System.Drawing.Point(12, 266)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(48, 20)
        Me.TextBox62.TabIndex = 9
        Me.TextBox62.Text = "TextBox62"
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox62, "Time when remediation starts, yr")
        '
        'TextBox59
        '
        Me.TextBox59.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "ysource", True))
        Me.TextBox59.Location = New System.Drawing.Point(104, 67)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(64, 20)
        Me.TextBox59.TabIndex = 4
        Me.TextBox59.Text = "TextBox59"
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox59, "Source Width, m")
        '
        'TextBox60
        '
        Me.TextBox60.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "xsource", True))
        Me.TextBox60.Location = New System.Drawing.Point(104, 115)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(64, 20)
        Me.TextBox60.TabIndex = 5
        Me.TextBox60.Text = "TextBox60"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox60, "Source Thickness, m")
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(0, 160)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(112, 16)
        Me.Label70.TabIndex = 16
        Me.Label70.Text = "Darcy Velocity (m/yr)"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label70, "Darcy Velocity, m/yr")
        '
        'TextBox64
        '
        Me.TextBox64.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "porosity", True))
        Me.TextBox64.Location = New System.Drawing.Point(104, 182)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(64, 20)
        Me.TextBox64.TabIndex = 7
        Me.TextBox64.Text = "TextBox64"
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox64, "Porosity (effective)")
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(-2, 115)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(129, 20)
        Me.Label69.TabIndex = 14
        Me.Label69.Text = "Source Length, X (m)"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label69, "Source Thickness, m")
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(-2, 67)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(107, 15)
        Me.Label68.TabIndex = 12
        Me.Label68.Text = "Source Width, Y (m)"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label68, "Source Width, m")
        '
        'Label102
        '
        Me.Label102.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label102.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(0, 48)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(196, 16)
        Me.Label102.TabIndex = 49
        Me.Label102.Text = "Source Dimensions"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(40, 184)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(48, 16)
        Me.Label73.TabIndex = 22
        Me.Label73.Text = "Porosity"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label73, "Porosity (effective)")
        '
        'TextBox66
        '
        Me.TextBox66.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "sigmav", True))
        Me.TextBox66.Location = New System.Drawing.Point(7, 340)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(56, 20)
        Me.TextBox66.TabIndex = 13
        Me.TextBox66.Text = "TextBox66"
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox66, "Standard deviation of normalized pore velocity (vbar=1), dimensionless")
        '
        'TextBox71
        '
        Me.TextBox71.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "alphaz", True))
        Me.TextBox71.Location = New System.Drawing.Point(105, 407)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(64, 20)
        Me.TextBox71.TabIndex = 18
        Me.TextBox71.Text = "TextBox71"
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox71, "Vertical Dispersivity, m (one-direction only)")
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(105, 431)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(64, 16)
        Me.Label80.TabIndex = 36
        Me.Label80.Text = "alphaz (m)"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label80, "Vertical Dispersivity, m (one-direction only)")
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(71, 359)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(56, 15)
        Me.Label76.TabIndex = 28
        Me.Label76.Text = "vMin"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label76, "Minimum normalized velocity (>+=0), dimensionless")
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(133, 359)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(48, 15)
        Me.Label77.TabIndex = 30
        Me.Label77.Text = "vMax"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label77, "Maximum normalized velocity, dimensionless")
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(33, 431)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(64, 16)
        Me.Label79.TabIndex = 34
        Me.Label79.Text = "alphay (m)"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label79, "Transverse Dispersivity, m")
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(1, 387)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(138, 19)
        Me.Label78.TabIndex = 32
        Me.Label78.Text = "Number of Stream Tubes"
        Me.ToolTip1.SetToolTip(Me.Label78, "Number of stream tubes considered")
        '
        'TextBox70
        '
        Me.TextBox70.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.REMFuelBindingSource, "alphay", True))
        Me.TextBox70.Location = New System.Drawing.Point(33, 407)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(64, 20)
        Me.TextBox70.TabIndex = 17
        Me.TextBox70.Text = "TextBox70"
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox70, "Transverse Dispersivity, m")
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(7, 359)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(56, 15)
        Me.Label75.TabIndex = 26
        Me.Label75.Text = "Sigmav"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label75, "Standard deviation of normalized pore velocity (vbar=1), dimensionless")
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label110.Location = New System.Drawing.Point(0, 245)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(205, 64)
        Me.Label110.TabIndex = 53
        Me.Label110.Text = "Source Remediation Time"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label94
        '
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label94.Location = New System.Drawing.Point(0, 326)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(208, 50)
        Me.Label94.TabIndex = 54
        Me.Label94.Text = "Velocity"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DataGrid6
        '
        Me.DataGrid6.CaptionText = "Source Zone Parameters"
        Me.DataGrid6.DataMember = ""
        Me.DataGrid6.Dock = System.Windows.Forms.DockStyle.Top
        Me.DataGrid6.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid6.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid6.Name = "DataGrid6"
        Me.DataGrid6.Size = New System.Drawing.Size(785, 22)
        Me.DataGrid6.TabIndex = 0
        Me.DataGrid6.TabStop = False
        '
        'RateConstBindingSource
        '
        Me.RateConstBindingSource.DataMember = "RateConst"
        Me.RateConstBindingSource.DataSource = Me.XmlSchemaRemFuelINIT2BindingSource
        '
        'XmlSchemaRemFuelINIT2BindingSource
        '
        Me.XmlSchemaRemFuelINIT2BindingSource.DataSource = Me.XmlSchemaRemFuelINIT2
        Me.XmlSchemaRemFuelINIT2BindingSource.Position = 0
        '
        'RefTableBindingSource
        '
        Me.RefTableBindingSource.DataMember = "RefTable"
        Me.RefTableBindingSource.DataSource = Me.XmlSchemaRemFuelINIT2BindingSource
        '
        'XmlSchemaRamChlorINIT3
        '
        Me.XmlSchemaRamChlorINIT3.DataSetName = "XMLSchemaRamChlorINIT"
        Me.XmlSchemaRamChlorINIT3.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorINIT3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XmlSchemaRamChlorOutput11
        '
        Me.XmlSchemaRamChlorOutput11.DataSetName = "XMLSchemaRamChlorOutput1"
        Me.XmlSchemaRamChlorOutput11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorOutput11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TYPEBindingSource
        '
        Me.TYPEBindingSource.DataMember = "TYPE"
        Me.TYPEBindingSource.DataSource = Me.XsdSchemaREMFuelRef1
        '
        'XsdSchemaREMFuelRef1
        '
        Me.XsdSchemaREMFuelRef1.DataSetName = "XSDSchemaREMFuelRef"
        Me.XsdSchemaREMFuelRef1.Locale = New System.Globalization.CultureInfo("")
        Me.XsdSchemaREMFuelRef1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LNAPLBindingSource
        '
        Me.LNAPLBindingSource.DataMember = "LNAPL"
        Me.LNAPLBindingSource.DataSource = Me.XsdSchemaREMFuelRef1
        '
        'RefTableBindingSource1
        '
        Me.RefTableBindingSource1.DataMember = "RefTable"
        Me.RefTableBindingSource1.DataSource = Me.XsdSchemaREMFuelRef1
        '
        'LNAPLBindingSource1
        '
        Me.LNAPLBindingSource1.DataMember = "LNAPL"
        Me.LNAPLBindingSource1.DataSource = Me.XsdSchemaREMFuelRef1
        '
        'RamChlorInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(787, 691)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel26)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RamChlorInput"
        Me.Text = "REMFuel Model Parameters"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutXYZBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRemFuelINIT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorINIT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.CompoundBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.REMFuelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DataGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RateConstBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRemFuelINIT2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorINIT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TYPEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XsdSchemaREMFuelRef1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LNAPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RefTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LNAPLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
