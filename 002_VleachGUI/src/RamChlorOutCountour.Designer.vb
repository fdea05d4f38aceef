<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class RamChlorOutCountour
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGrid4 As System.Windows.Forms.DataGrid
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents XmlSchemaRamChlorOutput11 As VleachGUI.XMLSchemaRamChlorOutput1
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Chart1 As SoftwareFX.ChartFX.Chart
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog3 As System.Windows.Forms.ColorDialog
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label9 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ImageBorder1 As SoftwareFX.ChartFX.Borders.ImageBorder = New SoftwareFX.ChartFX.Borders.ImageBorder(SoftwareFX.ChartFX.Borders.ImageBorderType.Wood1)
        Dim resources As System.ComponentModel.ComponentResourceManager
        Dim SeriesAttributes1 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes10 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes11 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes12 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes13 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes14 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes15 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes16 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes17 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes18 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes19 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes2 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes20 As SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes3 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes4 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes5 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes6 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes7 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes8 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        Dim SeriesAttributes9 As SoftwareFX.ChartFX.SeriesAttributes = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes10 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes11 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes12 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes13 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes14 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes15 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes16 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes17 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes18 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes19 = New SoftwareFX.ChartFX.SeriesAttributes
        SeriesAttributes20 = New SoftwareFX.ChartFX.SeriesAttributes
        Dim TitleDockable1 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        Dim TitleDockable2 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        Dim TitleDockable3 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        resources = New System.ComponentModel.ComponentResourceManager(GetType(RamChlorOutCountour))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Chart1 = New SoftwareFX.ChartFX.Chart
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGrid4 = New System.Windows.Forms.DataGrid
        Me.XmlSchemaRamChlorOutput11 = New VleachGUI.XMLSchemaRamChlorOutput1
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(148, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(628, 582)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Chart1)
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(620, 556)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Graph"
        '
        'Chart1
        '
        Me.Chart1.AxesStyle = SoftwareFX.ChartFX.AxesStyle._2D
        Me.Chart1.AxisX.ForceZero = False
        Me.Chart1.AxisX.Gridlines = True
        Me.Chart1.AxisX.LabelAngle = CType(90, Short)
        Me.Chart1.AxisX.Title.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Chart1.AxisX.Title.LineGap = 4
        Me.Chart1.AxisX.Title.Text = "X Direction (Meters)"
        Me.Chart1.AxisY.ForceZero = False
        Me.Chart1.AxisY.Gridlines = True
        Me.Chart1.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart1.AxisY.MinorTickMark = SoftwareFX.ChartFX.TickMark.Cross
        Me.Chart1.AxisY.Position = SoftwareFX.ChartFX.AxisPosition.Far
        Me.Chart1.AxisY.Step = 2
        Me.Chart1.Border = False
        ImageBorder1.Type = SoftwareFX.ChartFX.Borders.ImageBorderType.Wood1
        Me.Chart1.BorderObject = ImageBorder1
        Me.Chart1.Chart3D = True
        Me.Chart1.DataEditorObj.BackColor = System.Drawing.Color.Transparent
        Me.Chart1.DataEditorObj.BackColorDataAlternate = System.Drawing.SystemColors.ControlLight
        Me.Chart1.DataEditorObj.ShowMarkers = False
        Me.Chart1.DesignTimeData = "C:\Program Files\ChartFX for .NET 6.2\Wizard\Surface.txt"
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Gallery = SoftwareFX.ChartFX.Gallery.Contour
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.MenuBar = True
        Me.Chart1.Name = "Chart1"
        Me.Chart1.NSeries = 0
        Me.Chart1.NValues = 0
        Me.Chart1.PersonalizedFlags = SoftwareFX.ChartFX.PersonalizedFlags.None
        Me.Chart1.PointLabelAlign = SoftwareFX.ChartFX.LabelAlign.Bottom
        Me.Chart1.PointLabelAngle = CType(90, Short)
        SeriesAttributes1.Border = True
        SeriesAttributes1.InternalBorder = True
        Me.Chart1.Series.AddRange(New SoftwareFX.ChartFX.SeriesAttributes() {SeriesAttributes1, SeriesAttributes2, SeriesAttributes3, SeriesAttributes4, SeriesAttributes5, SeriesAttributes6, SeriesAttributes7, SeriesAttributes8, SeriesAttributes9, SeriesAttributes10, SeriesAttributes11, SeriesAttributes12, SeriesAttributes13, SeriesAttributes14, SeriesAttributes15, SeriesAttributes16, SeriesAttributes17, SeriesAttributes18, SeriesAttributes19, SeriesAttributes20})
        Me.Chart1.Size = New System.Drawing.Size(620, 532)
        Me.Chart1.SmoothFlags = SoftwareFX.ChartFX.SmoothFlags.Lucent
        Me.Chart1.TabIndex = 8
        TitleDockable1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        TitleDockable1.Text = "Title0"
        TitleDockable2.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        TitleDockable2.Text = "Title1"
        TitleDockable3.DockArea = SoftwareFX.ChartFX.DockArea.Right
        TitleDockable3.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold)
        TitleDockable3.Gap = 2
        TitleDockable3.Text = "Y Direction (Meters)"
        Me.Chart1.Titles.AddRange(New SoftwareFX.ChartFX.TitleDockable() {TitleDockable1, TitleDockable2, TitleDockable3})
        Me.Chart1.ToolBar = True
        Me.Chart1.UserLegendBoxObj.AutoContourLabels = True
        Me.Chart1.View3D = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 532)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(620, 24)
        Me.Panel1.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Select Data Set:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(216, 0)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(120, 24)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Cancer Risk Factor"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(104, 0)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Concentrations"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGrid4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(620, 556)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Output Data"
        Me.TabPage1.Visible = False
        '
        'DataGrid4
        '
        Me.DataGrid4.AllowSorting = False
        Me.DataGrid4.CaptionText = "Output Data"
        Me.DataGrid4.DataMember = ""
        Me.DataGrid4.DataSource = Me.XmlSchemaRamChlorOutput11.Output
        Me.DataGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid4.Location = New System.Drawing.Point(0, 0)
        Me.DataGrid4.Name = "DataGrid4"
        Me.DataGrid4.Size = New System.Drawing.Size(620, 556)
        Me.DataGrid4.TabIndex = 2
        '
        'XmlSchemaRamChlorOutput11
        '
        Me.XmlSchemaRamChlorOutput11.DataSetName = "XMLSchemaRamChlorOutput1"
        Me.XmlSchemaRamChlorOutput11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorOutput11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(144, 350)
        Me.TabControl2.TabIndex = 14
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.ListBox4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(136, 324)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Time (Years)"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Location = New System.Drawing.Point(0, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(136, 299)
        Me.ListBox1.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Select Time Intervals"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(16, 32)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(136, 108)
        Me.ListBox4.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.ListBox3)
        Me.TabPage5.Controls.Add(Me.Label5)
        Me.TabPage5.Controls.Add(Me.ListBox2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(136, 324)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Z (Meters)"
        Me.TabPage5.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.Location = New System.Drawing.Point(0, 16)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(136, 299)
        Me.ListBox3.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Select z Direction"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Location = New System.Drawing.Point(32, 88)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(64, 91)
        Me.ListBox2.TabIndex = 3
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Splitter1.Location = New System.Drawing.Point(144, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(4, 582)
        Me.Splitter1.TabIndex = 15
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.TabControl2)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 582)
        Me.Panel2.TabIndex = 16
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(24, 224)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 24)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Button5"
        Me.Button5.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 350)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(144, 232)
        Me.Panel4.TabIndex = 19
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.CheckBox2)
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.CheckBox1)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(0, 44)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(140, 48)
        Me.Panel5.TabIndex = 21
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(8, 24)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(140, 20)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Freeze Scale"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.Green
        Me.Button2.Location = New System.Drawing.Point(116, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(16, 16)
        Me.Button2.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Button2, "Click to Change Color.")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.CheckBox1.Location = New System.Drawing.Point(8, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(130, 24)
        Me.CheckBox1.TabIndex = 18
        Me.CheckBox1.Text = "Chart Grid Lines"
        '
        'Label8
        '
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(8, 46)
        Me.Label8.TabIndex = 21
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.Button4)
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(140, 48)
        Me.Panel6.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(48, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "To"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Select Contour Colors"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(86, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 16)
        Me.Button4.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Button4, "Click to Change Color.")
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(14, 20)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(34, 16)
        Me.Button3.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Button3, "Click to Change Color.")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton8)
        Me.Panel3.Controls.Add(Me.RadioButton7)
        Me.Panel3.Controls.Add(Me.RadioButton6)
        Me.Panel3.Controls.Add(Me.RadioButton5)
        Me.Panel3.Controls.Add(Me.RadioButton4)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 92)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(140, 136)
        Me.Panel3.TabIndex = 17
        '
        'RadioButton8
        '
        Me.RadioButton8.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioButton8.Location = New System.Drawing.Point(8, 112)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton8.TabIndex = 5
        Me.RadioButton8.Text = "Total"
        '
        'RadioButton7
        '
        Me.RadioButton7.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioButton7.Location = New System.Drawing.Point(8, 88)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.Text = "Component 4"
        '
        'RadioButton6
        '
        Me.RadioButton6.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioButton6.Location = New System.Drawing.Point(8, 64)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.Text = "Component 3"
        '
        'RadioButton5
        '
        Me.RadioButton5.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioButton5.Location = New System.Drawing.Point(8, 40)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.Text = "Component 2"
        '
        'RadioButton4
        '
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Dock = System.Windows.Forms.DockStyle.Top
        Me.RadioButton4.Location = New System.Drawing.Point(8, 16)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(132, 24)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Component 1"
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label7.Location = New System.Drawing.Point(0, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 120)
        Me.Label7.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Chart Data Options"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorDialog1
        '
        Me.ColorDialog1.Color = System.Drawing.Color.Green
        '
        'ColorDialog2
        '
        Me.ColorDialog2.Color = System.Drawing.Color.White
        '
        'ColorDialog3
        '
        Me.ColorDialog3.Color = System.Drawing.Color.Red
        '
        'Label9
        '
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(776, 582)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Current Model is One Dimensional, 2D Contour is Unavailable."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RamChlorOutCountour
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(776, 582)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label9)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RamChlorOutCountour"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "2D Contour"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
