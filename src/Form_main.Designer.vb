<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_main))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonkWm3 = New System.Windows.Forms.Button()
        Me.ButtonCspeed = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.kwperm3box = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.CylinderSpeedBox = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.NOCBox = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Costperm3box = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Workingdaysperyearbox = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Hoursperdaybox = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Strokesperminutebox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Tubelengthbox = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tubediameterbox = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Roddiameterbox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Systempressurebox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Cylinderborebox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Cylinderlengthbox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Loadpanel = New System.Windows.Forms.Panel()
        Me.X = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LoadBox = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Procent = New System.Windows.Forms.TextBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.EL_mon_cost_box = New System.Windows.Forms.TextBox()
        Me.kW_mon_box = New System.Windows.Forms.TextBox()
        Me.EL_year_cost_box = New System.Windows.Forms.TextBox()
        Me.kW_year_box = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ClearBox = New System.Windows.Forms.Button()
        Me.CalculateBox = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TotCostbox_Mon = New System.Windows.Forms.TextBox()
        Me.M3_YearBox_Mon = New System.Windows.Forms.TextBox()
        Me.TotCostbox = New System.Windows.Forms.TextBox()
        Me.M3_YearBox = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwedisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CostM3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FormulasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeldelioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Loadpanel.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(616, 486)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Loadpanel)
        Me.Panel3.Controls.Add(Me.ButtonkWm3)
        Me.Panel3.Controls.Add(Me.ButtonCspeed)
        Me.Panel3.Controls.Add(Me.Label39)
        Me.Panel3.Controls.Add(Me.kwperm3box)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.CylinderSpeedBox)
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.NOCBox)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Costperm3box)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Workingdaysperyearbox)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.Hoursperdaybox)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Strokesperminutebox)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Tubelengthbox)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Tubediameterbox)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Roddiameterbox)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Systempressurebox)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Cylinderborebox)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Cylinderlengthbox)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(291, 484)
        Me.Panel3.TabIndex = 1
        '
        'ButtonkWm3
        '
        Me.ButtonkWm3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonkWm3.Location = New System.Drawing.Point(110, 438)
        Me.ButtonkWm3.Name = "ButtonkWm3"
        Me.ButtonkWm3.Size = New System.Drawing.Size(21, 23)
        Me.ButtonkWm3.TabIndex = 40
        Me.ButtonkWm3.Text = "?"
        Me.ButtonkWm3.UseVisualStyleBackColor = True
        '
        'ButtonCspeed
        '
        Me.ButtonCspeed.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCspeed.Location = New System.Drawing.Point(110, 227)
        Me.ButtonCspeed.Name = "ButtonCspeed"
        Me.ButtonCspeed.Size = New System.Drawing.Size(21, 23)
        Me.ButtonCspeed.TabIndex = 39
        Me.ButtonCspeed.Text = "?"
        Me.ButtonCspeed.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(245, 446)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(26, 15)
        Me.Label39.TabIndex = 38
        Me.Label39.Text = "kW"
        '
        'kwperm3box
        '
        Me.kwperm3box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kwperm3box.Location = New System.Drawing.Point(158, 443)
        Me.kwperm3box.MaxLength = 9
        Me.kwperm3box.Name = "kwperm3box"
        Me.kwperm3box.Size = New System.Drawing.Size(62, 22)
        Me.kwperm3box.TabIndex = 36
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(16, 446)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 15)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "kW per m3"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(245, 235)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(26, 15)
        Me.Label37.TabIndex = 35
        Me.Label37.Text = "m/s"
        '
        'CylinderSpeedBox
        '
        Me.CylinderSpeedBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CylinderSpeedBox.Location = New System.Drawing.Point(158, 228)
        Me.CylinderSpeedBox.MaxLength = 9
        Me.CylinderSpeedBox.Name = "CylinderSpeedBox"
        Me.CylinderSpeedBox.Size = New System.Drawing.Size(62, 22)
        Me.CylinderSpeedBox.TabIndex = 33
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(16, 231)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(87, 15)
        Me.Label38.TabIndex = 34
        Me.Label38.Text = "Cylinder speed"
        '
        'NOCBox
        '
        Me.NOCBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NOCBox.Location = New System.Drawing.Point(158, 29)
        Me.NOCBox.MaxLength = 9
        Me.NOCBox.Name = "NOCBox"
        Me.NOCBox.Size = New System.Drawing.Size(62, 22)
        Me.NOCBox.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(245, 416)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 15)
        Me.Label21.TabIndex = 31
        Me.Label21.Text = "€"
        '
        'Costperm3box
        '
        Me.Costperm3box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Costperm3box.Location = New System.Drawing.Point(158, 413)
        Me.Costperm3box.MaxLength = 9
        Me.Costperm3box.Name = "Costperm3box"
        Me.Costperm3box.Size = New System.Drawing.Size(62, 22)
        Me.Costperm3box.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 416)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(74, 15)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "Cost per kW"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 391)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 15)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "Air cost"
        '
        'Workingdaysperyearbox
        '
        Me.Workingdaysperyearbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Workingdaysperyearbox.Location = New System.Drawing.Point(158, 351)
        Me.Workingdaysperyearbox.MaxLength = 9
        Me.Workingdaysperyearbox.Name = "Workingdaysperyearbox"
        Me.Workingdaysperyearbox.Size = New System.Drawing.Size(62, 22)
        Me.Workingdaysperyearbox.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 354)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 15)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Working days per year"
        '
        'Hoursperdaybox
        '
        Me.Hoursperdaybox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hoursperdaybox.Location = New System.Drawing.Point(158, 323)
        Me.Hoursperdaybox.MaxLength = 9
        Me.Hoursperdaybox.Name = "Hoursperdaybox"
        Me.Hoursperdaybox.Size = New System.Drawing.Size(62, 22)
        Me.Hoursperdaybox.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 326)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 15)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Hours per day"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(245, 205)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 15)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(245, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "mm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(245, 145)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 15)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "bar"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(245, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 15)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "mm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(245, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 15)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "mm"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 15)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Cylinder system"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 266)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "Cylinder cycle"
        '
        'Strokesperminutebox
        '
        Me.Strokesperminutebox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Strokesperminutebox.Location = New System.Drawing.Point(158, 295)
        Me.Strokesperminutebox.MaxLength = 9
        Me.Strokesperminutebox.Name = "Strokesperminutebox"
        Me.Strokesperminutebox.Size = New System.Drawing.Size(62, 22)
        Me.Strokesperminutebox.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 298)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 15)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Strokes per minute"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(245, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 15)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "mm"
        '
        'Tubelengthbox
        '
        Me.Tubelengthbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubelengthbox.Location = New System.Drawing.Point(158, 198)
        Me.Tubelengthbox.MaxLength = 9
        Me.Tubelengthbox.Name = "Tubelengthbox"
        Me.Tubelengthbox.Size = New System.Drawing.Size(62, 22)
        Me.Tubelengthbox.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Tube length"
        '
        'Tubediameterbox
        '
        Me.Tubediameterbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tubediameterbox.Location = New System.Drawing.Point(158, 170)
        Me.Tubediameterbox.MaxLength = 9
        Me.Tubediameterbox.Name = "Tubediameterbox"
        Me.Tubediameterbox.Size = New System.Drawing.Size(62, 22)
        Me.Tubediameterbox.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 15)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Tube diameter"
        '
        'Roddiameterbox
        '
        Me.Roddiameterbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Roddiameterbox.Location = New System.Drawing.Point(158, 114)
        Me.Roddiameterbox.MaxLength = 9
        Me.Roddiameterbox.Name = "Roddiameterbox"
        Me.Roddiameterbox.Size = New System.Drawing.Size(81, 22)
        Me.Roddiameterbox.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 15)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Rod diameter"
        '
        'Systempressurebox
        '
        Me.Systempressurebox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Systempressurebox.Location = New System.Drawing.Point(158, 142)
        Me.Systempressurebox.MaxLength = 9
        Me.Systempressurebox.Name = "Systempressurebox"
        Me.Systempressurebox.Size = New System.Drawing.Size(62, 22)
        Me.Systempressurebox.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "System pressure"
        '
        'Cylinderborebox
        '
        Me.Cylinderborebox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cylinderborebox.Location = New System.Drawing.Point(158, 86)
        Me.Cylinderborebox.MaxLength = 9
        Me.Cylinderborebox.Name = "Cylinderborebox"
        Me.Cylinderborebox.Size = New System.Drawing.Size(81, 22)
        Me.Cylinderborebox.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Cylinder bore"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Cylinder length"
        '
        'Cylinderlengthbox
        '
        Me.Cylinderlengthbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cylinderlengthbox.Location = New System.Drawing.Point(158, 57)
        Me.Cylinderlengthbox.MaxLength = 9
        Me.Cylinderlengthbox.Name = "Cylinderlengthbox"
        Me.Cylinderlengthbox.Size = New System.Drawing.Size(81, 22)
        Me.Cylinderlengthbox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Number of cylinders"
        '
        'Loadpanel
        '
        Me.Loadpanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Loadpanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Loadpanel.Controls.Add(Me.X)
        Me.Loadpanel.Controls.Add(Me.PictureBox4)
        Me.Loadpanel.Controls.Add(Me.Button1)
        Me.Loadpanel.Controls.Add(Me.Label28)
        Me.Loadpanel.Controls.Add(Me.LoadBox)
        Me.Loadpanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Loadpanel.Location = New System.Drawing.Point(0, 0)
        Me.Loadpanel.Name = "Loadpanel"
        Me.Loadpanel.Size = New System.Drawing.Size(289, 482)
        Me.Loadpanel.TabIndex = 32
        '
        'X
        '
        Me.X.BackColor = System.Drawing.SystemColors.Control
        Me.X.Location = New System.Drawing.Point(260, 8)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(24, 21)
        Me.X.TabIndex = 37
        Me.X.Text = "X"
        Me.X.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(-2, 307)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(291, 174)
        Me.PictureBox4.TabIndex = 36
        Me.PictureBox4.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(20, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(201, 23)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Load File"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(2, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 15)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "Load"
        '
        'LoadBox
        '
        Me.LoadBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.LoadBox.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadBox.FormattingEnabled = True
        Me.LoadBox.Location = New System.Drawing.Point(20, 32)
        Me.LoadBox.MaxDropDownItems = 25
        Me.LoadBox.Name = "LoadBox"
        Me.LoadBox.Size = New System.Drawing.Size(201, 23)
        Me.LoadBox.TabIndex = 33
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.ClearBox)
        Me.Panel2.Controls.Add(Me.CalculateBox)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.TotCostbox_Mon)
        Me.Panel2.Controls.Add(Me.M3_YearBox_Mon)
        Me.Panel2.Controls.Add(Me.TotCostbox)
        Me.Panel2.Controls.Add(Me.M3_YearBox)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(291, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(323, 484)
        Me.Panel2.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(4, 109)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(80, 19)
        Me.Label29.TabIndex = 44
        Me.Label29.Text = "Pneumatik"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.Procent)
        Me.Panel5.Controls.Add(Me.TrackBar1)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.EL_mon_cost_box)
        Me.Panel5.Controls.Add(Me.kW_mon_box)
        Me.Panel5.Controls.Add(Me.EL_year_cost_box)
        Me.Panel5.Controls.Add(Me.kW_year_box)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.PictureBox3)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(162, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(159, 482)
        Me.Panel5.TabIndex = 43
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(76, 180)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(18, 15)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "%"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(41, 133)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(61, 15)
        Me.Label41.TabIndex = 58
        Me.Label41.Text = "Efficiency"
        '
        'Procent
        '
        Me.Procent.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Procent.Location = New System.Drawing.Point(44, 177)
        Me.Procent.Name = "Procent"
        Me.Procent.ReadOnly = True
        Me.Procent.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Procent.Size = New System.Drawing.Size(26, 22)
        Me.Procent.TabIndex = 57
        Me.Procent.TabStop = False
        '
        'TrackBar1
        '
        Me.TrackBar1.AccessibleName = "Test"
        Me.TrackBar1.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.TrackBar1.Location = New System.Drawing.Point(4, 151)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 80
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(129, 45)
        Me.TrackBar1.TabIndex = 56
        Me.TrackBar1.TabStop = False
        Me.TrackBar1.Value = 90
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(108, 231)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(33, 15)
        Me.Label31.TabIndex = 55
        Me.Label31.Text = "kWh"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(108, 345)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 15)
        Me.Label32.TabIndex = 54
        Me.Label32.Text = "€"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(108, 317)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(33, 15)
        Me.Label33.TabIndex = 53
        Me.Label33.Text = "kWh"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(108, 259)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 15)
        Me.Label34.TabIndex = 52
        Me.Label34.Text = "€"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(6, 286)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(117, 15)
        Me.Label35.TabIndex = 51
        Me.Label35.Text = "Yearly Consumption"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(6, 203)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(127, 15)
        Me.Label36.TabIndex = 48
        Me.Label36.Text = "Monthly Consumption"
        '
        'EL_mon_cost_box
        '
        Me.EL_mon_cost_box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL_mon_cost_box.Location = New System.Drawing.Point(9, 257)
        Me.EL_mon_cost_box.Name = "EL_mon_cost_box"
        Me.EL_mon_cost_box.ReadOnly = True
        Me.EL_mon_cost_box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EL_mon_cost_box.Size = New System.Drawing.Size(91, 22)
        Me.EL_mon_cost_box.TabIndex = 50
        Me.EL_mon_cost_box.TabStop = False
        '
        'kW_mon_box
        '
        Me.kW_mon_box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kW_mon_box.Location = New System.Drawing.Point(9, 229)
        Me.kW_mon_box.Name = "kW_mon_box"
        Me.kW_mon_box.ReadOnly = True
        Me.kW_mon_box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.kW_mon_box.Size = New System.Drawing.Size(91, 22)
        Me.kW_mon_box.TabIndex = 49
        Me.kW_mon_box.TabStop = False
        '
        'EL_year_cost_box
        '
        Me.EL_year_cost_box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EL_year_cost_box.Location = New System.Drawing.Point(9, 342)
        Me.EL_year_cost_box.Name = "EL_year_cost_box"
        Me.EL_year_cost_box.ReadOnly = True
        Me.EL_year_cost_box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.EL_year_cost_box.Size = New System.Drawing.Size(91, 22)
        Me.EL_year_cost_box.TabIndex = 47
        Me.EL_year_cost_box.TabStop = False
        '
        'kW_year_box
        '
        Me.kW_year_box.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kW_year_box.Location = New System.Drawing.Point(9, 314)
        Me.kW_year_box.Name = "kW_year_box"
        Me.kW_year_box.ReadOnly = True
        Me.kW_year_box.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.kW_year_box.Size = New System.Drawing.Size(91, 22)
        Me.kW_year_box.TabIndex = 46
        Me.kW_year_box.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 108)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(135, 19)
        Me.Label30.TabIndex = 45
        Me.Label30.Text = "Electromechanical "
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(-4, 374)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(163, 107)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 43
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(-3, -3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(163, 109)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 42
        Me.PictureBox3.TabStop = False
        '
        'ClearBox
        '
        Me.ClearBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearBox.Location = New System.Drawing.Point(86, 145)
        Me.ClearBox.Name = "ClearBox"
        Me.ClearBox.Size = New System.Drawing.Size(67, 30)
        Me.ClearBox.TabIndex = 41
        Me.ClearBox.Text = "Clear"
        Me.ClearBox.UseVisualStyleBackColor = True
        '
        'CalculateBox
        '
        Me.CalculateBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CalculateBox.Location = New System.Drawing.Point(8, 145)
        Me.CalculateBox.Name = "CalculateBox"
        Me.CalculateBox.Size = New System.Drawing.Size(67, 30)
        Me.CalculateBox.TabIndex = 40
        Me.CalculateBox.Text = "Calculate"
        Me.CalculateBox.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(107, 227)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 15)
        Me.Label27.TabIndex = 39
        Me.Label27.Text = "m3"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(107, 344)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 15)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "€"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(107, 316)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 15)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "m3"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(107, 255)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 15)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "€"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(5, 285)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(117, 15)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Yearly Consumption"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 199)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(127, 15)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "Monthly Consumption"
        '
        'TotCostbox_Mon
        '
        Me.TotCostbox_Mon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCostbox_Mon.Location = New System.Drawing.Point(8, 253)
        Me.TotCostbox_Mon.Name = "TotCostbox_Mon"
        Me.TotCostbox_Mon.ReadOnly = True
        Me.TotCostbox_Mon.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotCostbox_Mon.Size = New System.Drawing.Size(91, 22)
        Me.TotCostbox_Mon.TabIndex = 34
        Me.TotCostbox_Mon.TabStop = False
        '
        'M3_YearBox_Mon
        '
        Me.M3_YearBox_Mon.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3_YearBox_Mon.Location = New System.Drawing.Point(8, 225)
        Me.M3_YearBox_Mon.Name = "M3_YearBox_Mon"
        Me.M3_YearBox_Mon.ReadOnly = True
        Me.M3_YearBox_Mon.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.M3_YearBox_Mon.Size = New System.Drawing.Size(91, 22)
        Me.M3_YearBox_Mon.TabIndex = 33
        Me.M3_YearBox_Mon.TabStop = False
        '
        'TotCostbox
        '
        Me.TotCostbox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotCostbox.Location = New System.Drawing.Point(8, 341)
        Me.TotCostbox.Name = "TotCostbox"
        Me.TotCostbox.ReadOnly = True
        Me.TotCostbox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TotCostbox.Size = New System.Drawing.Size(91, 22)
        Me.TotCostbox.TabIndex = 32
        Me.TotCostbox.TabStop = False
        '
        'M3_YearBox
        '
        Me.M3_YearBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M3_YearBox.Location = New System.Drawing.Point(8, 313)
        Me.M3_YearBox.Name = "M3_YearBox"
        Me.M3_YearBox.ReadOnly = True
        Me.M3_YearBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.M3_YearBox.Size = New System.Drawing.Size(91, 22)
        Me.M3_YearBox.TabIndex = 31
        Me.M3_YearBox.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.seldelio_ISO_bore_pneumatic_cylinder
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = My.Resources.Resources.double_acting_pneumatic_cylinders_522_5311287
        Me.PictureBox2.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(164, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Seldelio
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.Seldelio
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 420)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(162, 62)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.LanguageToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(2, 1)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuStrip1.Size = New System.Drawing.Size(640, 24)
        Me.MenuStrip1.Stretch = False
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.LoadToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShowShortcutKeys = False
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(101, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'LanguageToolStripMenuItem
        '
        Me.LanguageToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwedisToolStripMenuItem, Me.EToolStripMenuItem})
        Me.LanguageToolStripMenuItem.Name = "LanguageToolStripMenuItem"
        Me.LanguageToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.LanguageToolStripMenuItem.Text = "Language"
        '
        'SwedisToolStripMenuItem
        '
        Me.SwedisToolStripMenuItem.Name = "SwedisToolStripMenuItem"
        Me.SwedisToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.SwedisToolStripMenuItem.Text = "Swedish"
        '
        'EToolStripMenuItem
        '
        Me.EToolStripMenuItem.Name = "EToolStripMenuItem"
        Me.EToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.EToolStripMenuItem.Text = "English"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CostM3ToolStripMenuItem, Me.FormulasToolStripMenuItem, Me.SeldelioToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'CostM3ToolStripMenuItem
        '
        Me.CostM3ToolStripMenuItem.Name = "CostM3ToolStripMenuItem"
        Me.CostM3ToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.CostM3ToolStripMenuItem.Text = "Cost m3"
        '
        'FormulasToolStripMenuItem
        '
        Me.FormulasToolStripMenuItem.Name = "FormulasToolStripMenuItem"
        Me.FormulasToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.FormulasToolStripMenuItem.Text = "Formulas"
        '
        'SeldelioToolStripMenuItem
        '
        Me.SeldelioToolStripMenuItem.Name = "SeldelioToolStripMenuItem"
        Me.SeldelioToolStripMenuItem.Size = New System.Drawing.Size(123, 22)
        Me.SeldelioToolStripMenuItem.Text = "Seldelio"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(616, 24)
        Me.Panel4.TabIndex = 2
        '
        'Form_main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(616, 510)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form_main"
        Me.Text = "Seldelio Air Calculation"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Loadpanel.ResumeLayout(False)
        Me.Loadpanel.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Cylinderlengthbox As System.Windows.Forms.TextBox
    Friend WithEvents Roddiameterbox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Systempressurebox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Cylinderborebox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tubelengthbox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tubediameterbox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Strokesperminutebox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Workingdaysperyearbox As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Hoursperdaybox As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Costperm3box As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NOCBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents M3_YearBox As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TotCostbox_Mon As System.Windows.Forms.TextBox
    Friend WithEvents M3_YearBox_Mon As System.Windows.Forms.TextBox
    Friend WithEvents TotCostbox As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ClearBox As System.Windows.Forms.Button
    Friend WithEvents CalculateBox As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Loadpanel As System.Windows.Forms.Panel
    Friend WithEvents LoadBox As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents SwedisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CostM3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FormulasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeldelioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents EL_mon_cost_box As System.Windows.Forms.TextBox
    Friend WithEvents kW_mon_box As System.Windows.Forms.TextBox
    Friend WithEvents EL_year_cost_box As System.Windows.Forms.TextBox
    Friend WithEvents kW_year_box As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents CylinderSpeedBox As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents kwperm3box As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Procent As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ButtonkWm3 As System.Windows.Forms.Button
    Friend WithEvents ButtonCspeed As System.Windows.Forms.Button

End Class
