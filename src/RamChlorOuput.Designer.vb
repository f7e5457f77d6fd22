<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RamChlorOuput
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Chart2 As SoftwareFX.ChartFX.Chart
    Friend WithEvents Chart3 As SoftwareFX.ChartFX.Chart
    Friend WithEvents Chart1 As SoftwareFX.ChartFX.Chart
    Friend WithEvents XmlSchemaRamChlorOutput11 As XMLSchemaRamChlorOutput1
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGrid4 As System.Windows.Forms.DataGrid
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ImageBorder1 As SoftwareFX.ChartFX.Borders.ImageBorder = New SoftwareFX.ChartFX.Borders.ImageBorder(SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss)
        Dim TitleDockable1 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        Dim ImageBorder2 As SoftwareFX.ChartFX.Borders.ImageBorder = New SoftwareFX.ChartFX.Borders.ImageBorder(SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss)
        Dim TitleDockable2 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        Dim ImageBorder3 As SoftwareFX.ChartFX.Borders.ImageBorder = New SoftwareFX.ChartFX.Borders.ImageBorder(SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss)
        Dim TitleDockable3 As SoftwareFX.ChartFX.TitleDockable = New SoftwareFX.ChartFX.TitleDockable
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RamChlorOuput))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Chart1 = New SoftwareFX.ChartFX.Chart
        Me.Chart2 = New SoftwareFX.ChartFX.Chart
        Me.Label2 = New System.Windows.Forms.Label
        Me.Chart3 = New SoftwareFX.ChartFX.Chart
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button3 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGrid4 = New System.Windows.Forms.DataGrid
        Me.XmlSchemaRamChlorOutput11 = New XMLSchemaRamChlorOutput1
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage2, Me.TabPage1})
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(149, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(715, 574)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage2
        '
        Me.TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Chart1, Me.Chart2, Me.Label2, Me.Chart3, Me.Panel1})
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(707, 548)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Graph"
        Me.TabPage2.Visible = False
        '
        'Chart1
        '
        Me.Chart1.AngleX = 10
        Me.Chart1.AngleY = 10
        Me.Chart1.AxisX.LabelAngle = CType(90, Short)
        Me.Chart1.AxisX.LabelsFormat.Decimals = 3
        Me.Chart1.AxisX.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart1.AxisX.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Chart1.AxisY.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Chart1.AxisY.Gridlines = True
        Me.Chart1.AxisY.LabelsFormat.Decimals = 0
        Me.Chart1.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Scientific
        Me.Chart1.AxisY.LogBase = 10
        Me.Chart1.AxisY.MinorGridlines = True
        Me.Chart1.AxisY.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        ImageBorder1.Color = System.Drawing.SystemColors.ControlDark
        ImageBorder1.Type = SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss
        Me.Chart1.BorderObject = ImageBorder1
        Me.Chart1.BottomGap = 15
        Me.Chart1.Cluster = True
        Me.Chart1.DesignTimeData = "C:\Program Files\ChartFX for .NET 6.2\Wizard\StripesCurves.txt"
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Gallery = SoftwareFX.ChartFX.Gallery.Curve
        Me.Chart1.LeftGap = 15
        Me.Chart1.LineWidth = 3
        Me.Chart1.Location = New System.Drawing.Point(0, 24)
        Me.Chart1.MarkerShape = SoftwareFX.ChartFX.MarkerShape.None
        Me.Chart1.MenuBar = True
        Me.Chart1.Name = "Chart1"
        Me.Chart1.NSeries = 4
        Me.Chart1.NValues = 12
        Me.Chart1.RightGap = 15
        Me.Chart1.SerLegBox = True
        Me.Chart1.Size = New System.Drawing.Size(707, 500)
        Me.Chart1.TabIndex = 7
        TitleDockable1.DrawingArea = False
        TitleDockable1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chart1.Titles.AddRange(New SoftwareFX.ChartFX.TitleDockable() {TitleDockable1})
        Me.Chart1.ToolBar = True
        Me.Chart1.TopGap = 15
        Me.Chart1.View3DDepth = 100
        '
        'Chart2
        '
        Me.Chart2.AngleX = 10
        Me.Chart2.AngleY = 20
        Me.Chart2.AxisX.LabelAngle = CType(90, Short)
        Me.Chart2.AxisX.LabelsFormat.Decimals = 3
        Me.Chart2.AxisX.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart2.AxisX.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Chart2.AxisY.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Chart2.AxisY.LabelsFormat.Decimals = 6
        Me.Chart2.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart2.AxisY.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        ImageBorder2.Color = System.Drawing.SystemColors.ControlDark
        ImageBorder2.Type = SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss
        Me.Chart2.BorderObject = ImageBorder2
        Me.Chart2.BottomGap = 15
        Me.Chart2.DesignTimeData = "C:\Program Files\ChartFX for .NET 6.2\Wizard\StripesCurves.txt"
        Me.Chart2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart2.Gallery = SoftwareFX.ChartFX.Gallery.Curve
        Me.Chart2.LeftGap = 15
        Me.Chart2.LineWidth = 3
        Me.Chart2.Location = New System.Drawing.Point(0, 24)
        Me.Chart2.MarkerShape = SoftwareFX.ChartFX.MarkerShape.None
        Me.Chart2.MenuBar = True
        Me.Chart2.Name = "Chart2"
        Me.Chart2.NSeries = 4
        Me.Chart2.NValues = 12
        Me.Chart2.RightGap = 15
        Me.Chart2.SerLegBox = True
        Me.Chart2.Size = New System.Drawing.Size(707, 500)
        Me.Chart2.TabIndex = 8
        TitleDockable2.DrawingArea = False
        TitleDockable2.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Chart2.Titles.AddRange(New SoftwareFX.ChartFX.TitleDockable() {TitleDockable2})
        Me.Chart2.ToolBar = True
        Me.Chart2.TopGap = 15
        Me.Chart2.View3DDepth = 100
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(707, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Title"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Visible = False
        '
        'Chart3
        '
        Me.Chart3.AngleX = 10
        Me.Chart3.AngleY = 20
        Me.Chart3.AxisX.LabelAngle = CType(90, Short)
        Me.Chart3.AxisX.LabelsFormat.Decimals = 3
        Me.Chart3.AxisX.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart3.AxisX.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Chart3.AxisY.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Chart3.AxisY.LabelsFormat.Decimals = 4
        Me.Chart3.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
        Me.Chart3.AxisY.Title.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        ImageBorder3.Color = System.Drawing.SystemColors.ControlDark
        ImageBorder3.Type = SoftwareFX.ChartFX.Borders.ImageBorderType.Emboss
        Me.Chart3.BorderObject = ImageBorder3
        Me.Chart3.BottomGap = 15
        Me.Chart3.DesignTimeData = "C:\Program Files\ChartFX for .NET 6.2\Wizard\StripesCurves.txt"
        Me.Chart3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart3.Gallery = SoftwareFX.ChartFX.Gallery.Curve
        Me.Chart3.LeftGap = 15
        Me.Chart3.LineWidth = 3
        Me.Chart3.MarkerShape = SoftwareFX.ChartFX.MarkerShape.None
        Me.Chart3.MenuBar = True
        Me.Chart3.Name = "Chart3"
        Me.Chart3.NSeries = 4
        Me.Chart3.NValues = 12
        Me.Chart3.RightGap = 15
        Me.Chart3.SerLegBox = True
        Me.Chart3.Size = New System.Drawing.Size(707, 524)
        Me.Chart3.TabIndex = 9
        TitleDockable3.DrawingArea = False
        TitleDockable3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Chart3.Titles.AddRange(New SoftwareFX.ChartFX.TitleDockable() {TitleDockable3})
        Me.Chart3.ToolBar = True
        Me.Chart3.TopGap = 15
        Me.Chart3.View3DDepth = 100
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton3, Me.Label3, Me.RadioButton2, Me.RadioButton1, Me.Button3})
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 524)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(707, 24)
        Me.Panel1.TabIndex = 5
        '
        'RadioButton3
        '
        Me.RadioButton3.Location = New System.Drawing.Point(360, 0)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(120, 24)
        Me.RadioButton3.TabIndex = 6
        Me.RadioButton3.Text = "Mass Discharge"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Select Data Set:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(225, 0)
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
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Concentrations"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(520, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(184, 24)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "2D Contour Plot"
        Me.Button3.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGrid4})
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(707, 548)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Output Data"
        '
        'DataGrid4
        '
        Me.DataGrid4.CaptionText = "Output Data"
        Me.DataGrid4.DataMember = ""
        Me.DataGrid4.DataSource = Me.XmlSchemaRamChlorOutput11.Output
        Me.DataGrid4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid4.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid4.Name = "DataGrid4"
        Me.DataGrid4.Size = New System.Drawing.Size(707, 548)
        Me.DataGrid4.TabIndex = 2
        '
        'XmlSchemaRamChlorOutput11
        '
        Me.XmlSchemaRamChlorOutput11.DataSetName = "XMLSchemaRamChlorOutput1"
        Me.XmlSchemaRamChlorOutput11.Locale = New System.Globalization.CultureInfo("en-US")
        Me.XmlSchemaRamChlorOutput11.Namespace = "http://tempuri.org/XMLSchemaRamChlorOutput1.xsd"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Location = New System.Drawing.Point(0, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(136, 403)
        Me.ListBox1.TabIndex = 1
        '
        'TabControl2
        '
        Me.TabControl2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage3, Me.TabPage4, Me.TabPage5})
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(144, 449)
        Me.TabControl2.TabIndex = 13
        '
        'TabPage3
        '
        Me.TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox1, Me.Label4, Me.ListBox4})
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(136, 423)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.Text = "Time"
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Top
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
        'TabPage4
        '
        Me.TabPage4.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox2, Me.Label1})
        Me.TabPage4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(136, 423)
        Me.TabPage4.TabIndex = 1
        Me.TabPage4.Text = "Y"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox2.Location = New System.Drawing.Point(0, 16)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(136, 407)
        Me.ListBox2.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Y Direction"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage5
        '
        Me.TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {Me.ListBox3, Me.Label5})
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(136, 423)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Z"
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox3.Location = New System.Drawing.Point(0, 16)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(136, 407)
        Me.ListBox3.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Select z Direction"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Splitter1.Location = New System.Drawing.Point(144, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(5, 574)
        Me.Splitter1.TabIndex = 14
        Me.Splitter1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl2, Me.Splitter2, Me.Panel3})
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(144, 574)
        Me.Panel2.TabIndex = 15
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter2.Location = New System.Drawing.Point(0, 449)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(144, 5)
        Me.Splitter2.TabIndex = 16
        Me.Splitter2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBox1, Me.CheckedListBox1, Me.Label6})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 454)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(144, 120)
        Me.Panel3.TabIndex = 15
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CheckBox1.Location = New System.Drawing.Point(0, 100)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(140, 16)
        Me.CheckBox1.TabIndex = 8
        Me.CheckBox1.Text = "Force Color"
        Me.CheckBox1.Visible = False
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckedListBox1.Location = New System.Drawing.Point(0, 16)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(140, 94)
        Me.CheckedListBox1.TabIndex = 16
        Me.CheckedListBox1.ThreeDCheckBoxes = True
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Chart Data Option"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'RamChlorOuput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(864, 574)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.Splitter1, Me.Panel2})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RamChlorOuput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REMChlor Graphical Output"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmlSchemaRamChlorOutput11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
