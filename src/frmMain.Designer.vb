Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Tab_Shock = New System.Windows.Forms.TabPage
        Me.Lbl_Shock_Unit_V = New System.Windows.Forms.Label
        Me.Lbl_Shock_Unit_Time = New System.Windows.Forms.Label
        Me.Lbl_Shock_Unit_A = New System.Windows.Forms.Label
        Me.Option_Shock_V = New System.Windows.Forms.RadioButton
        Me.Option_Shock_D = New System.Windows.Forms.RadioButton
        Me.Option_Shock_A = New System.Windows.Forms.RadioButton
        Me.LBL_Shock_V = New System.Windows.Forms.Label
        Me.LBL_Shock_D = New System.Windows.Forms.Label
        Me.LBL_Shock_A = New System.Windows.Forms.Label
        Me.TB_Shock_V = New System.Windows.Forms.TextBox
        Me.TB_Shock_D = New System.Windows.Forms.TextBox
        Me.TB_Shock_A = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Waveform_HalfSine = New System.Windows.Forms.RadioButton
        Me.Waveform_Square = New System.Windows.Forms.RadioButton
        Me.Waveform_Sawtooth = New System.Windows.Forms.RadioButton
        Me.Tab_EFFDR = New System.Windows.Forms.TabPage
        Me.Lbl_EFFDR_Unit_D = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_Unit_V = New System.Windows.Forms.Label
        Me.NUD_EFFDR_EHi = New System.Windows.Forms.NumericUpDown
        Me.NUD_EFFDR_ELo = New System.Windows.Forms.NumericUpDown
        Me.Lbl_EFFDR_Reasonable = New System.Windows.Forms.Label
        Me.TB_EFFDR_HtMax = New System.Windows.Forms.TextBox
        Me.TB_EFFDR_HtHi = New System.Windows.Forms.TextBox
        Me.Lbl_EFFDR_E3 = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_E0 = New System.Windows.Forms.Label
        Me.TB_EFFDR_HtLo = New System.Windows.Forms.TextBox
        Me.TB_EFFDR_HtMin = New System.Windows.Forms.TextBox
        Me.Lbl_EFFDR_Main = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_EHi = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_ELo = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_COR = New System.Windows.Forms.Label
        Me.Lbl_EFFDR_V = New System.Windows.Forms.Label
        Me.TB_EFFDR_V = New System.Windows.Forms.TextBox
        Me.Tab_Drop = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl_Drop_Unit_V = New System.Windows.Forms.Label
        Me.Lbl_Drop_Unit_Time = New System.Windows.Forms.Label
        Me.Lbl_Drop_Unit_D = New System.Windows.Forms.Label
        Me.Lbl_Drop_Unit_A = New System.Windows.Forms.Label
        Me.Lbl_Drop_Unit_DH = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TB_Drop_Time = New System.Windows.Forms.TextBox
        Me.TB_Drop_Vmax = New System.Windows.Forms.TextBox
        Me.TB_Drop_Vmin = New System.Windows.Forms.TextBox
        Me.Option_Drop_D = New System.Windows.Forms.RadioButton
        Me.Lbl_Drop_D = New System.Windows.Forms.Label
        Me.TB_Drop_D = New System.Windows.Forms.TextBox
        Me.Option_Drop_A = New System.Windows.Forms.RadioButton
        Me.Lbl_Drop_A = New System.Windows.Forms.Label
        Me.TB_Drop_A = New System.Windows.Forms.TextBox
        Me.Option_Drop_DH = New System.Windows.Forms.RadioButton
        Me.Lbl_Drop_DH = New System.Windows.Forms.Label
        Me.TB_Drop_DH = New System.Windows.Forms.TextBox
        Me.Tab_Vibration = New System.Windows.Forms.TabPage
        Me.DDL_Vib_D = New System.Windows.Forms.ComboBox
        Me.DDL_Vib_V = New System.Windows.Forms.ComboBox
        Me.DDL_Vib_A = New System.Windows.Forms.ComboBox
        Me.Lbl_Vib_Known = New System.Windows.Forms.Label
        Me.DDL_Vib_Known = New System.Windows.Forms.ComboBox
        Me.Lbl_Vib_Unit_D = New System.Windows.Forms.Label
        Me.Lbl_Vib_D = New System.Windows.Forms.Label
        Me.TB_Vib_D = New System.Windows.Forms.TextBox
        Me.Lbl_Vib_Unit_V = New System.Windows.Forms.Label
        Me.Lbl_Vib_V = New System.Windows.Forms.Label
        Me.TB_Vib_V = New System.Windows.Forms.TextBox
        Me.Lbl_Vib_Unit_A = New System.Windows.Forms.Label
        Me.Lbl_Vib_A = New System.Windows.Forms.Label
        Me.TB_Vib_A = New System.Windows.Forms.TextBox
        Me.Lbl_Vib_Unit_Freq = New System.Windows.Forms.Label
        Me.Lbl_Vib_Freq = New System.Windows.Forms.Label
        Me.TB_Vib_Freq = New System.Windows.Forms.TextBox
        Me.Tab_Compression = New System.Windows.Forms.TabPage
        Me.Lbl_Comp_Formula = New System.Windows.Forms.Label
        Me.DDL_Comp_Formula = New System.Windows.Forms.ComboBox
        Me.Lbl_Comp_Unit_CStrength = New System.Windows.Forms.Label
        Me.Lbl_Comp_CStrength = New System.Windows.Forms.Label
        Me.TB_Comp_CStrength = New System.Windows.Forms.TextBox
        Me.Lbl_Comp_Unit_ECT = New System.Windows.Forms.Label
        Me.Lbl_Comp_ECT = New System.Windows.Forms.Label
        Me.TB_Comp_ECT = New System.Windows.Forms.TextBox
        Me.Lbl_Comp_Unit_BT = New System.Windows.Forms.Label
        Me.LBL_Comp_BT = New System.Windows.Forms.Label
        Me.TB_Comp_BT = New System.Windows.Forms.TextBox
        Me.Lbl_Comp_Unit_BP = New System.Windows.Forms.Label
        Me.Lbl_Comp_BP = New System.Windows.Forms.Label
        Me.TB_Comp_BP = New System.Windows.Forms.TextBox
        Me.Tab_Temperature = New System.Windows.Forms.TabPage
        Me.DDL_Temp_Unit_In = New System.Windows.Forms.ComboBox
        Me.DDL_Temp_Unit_Out = New System.Windows.Forms.ComboBox
        Me.Lbl_Temp_Out = New System.Windows.Forms.Label
        Me.TB_Temp_Out = New System.Windows.Forms.TextBox
        Me.Lbl_Temp_In = New System.Windows.Forms.Label
        Me.TB_Temp_In = New System.Windows.Forms.TextBox
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Acceleration = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Acceleration_G = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Acceleration_Ms2 = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_Insec = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_Ftsec = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_MiH = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_Cms = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_Ms = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Velocity_Kmh = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement_In = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement_Ft = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement_mm = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement_Cm = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Displacement_M = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Force = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Force_Lbs = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Force_Kg = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Force_N = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Time = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Time_Msec = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Time_Sec = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Frequency = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Frequency_Hz = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Frequency_CPS = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Frequency_RPM = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Mnu_Help_About = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Tab_ID = New LabelAngle.LabelAngle
        Me.TabControl1.SuspendLayout()
        Me.Tab_Shock.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Tab_EFFDR.SuspendLayout()
        CType(Me.NUD_EFFDR_EHi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUD_EFFDR_ELo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Drop.SuspendLayout()
        Me.Tab_Vibration.SuspendLayout()
        Me.Tab_Compression.SuspendLayout()
        Me.Tab_Temperature.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Shock)
        Me.TabControl1.Controls.Add(Me.Tab_EFFDR)
        Me.TabControl1.Controls.Add(Me.Tab_Drop)
        Me.TabControl1.Controls.Add(Me.Tab_Vibration)
        Me.TabControl1.Controls.Add(Me.Tab_Compression)
        Me.TabControl1.Controls.Add(Me.Tab_Temperature)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(78, 139)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(592, 422)
        Me.TabControl1.TabIndex = 1
        '
        'Tab_Shock
        '
        Me.Tab_Shock.Controls.Add(Me.Lbl_Shock_Unit_V)
        Me.Tab_Shock.Controls.Add(Me.Lbl_Shock_Unit_Time)
        Me.Tab_Shock.Controls.Add(Me.Lbl_Shock_Unit_A)
        Me.Tab_Shock.Controls.Add(Me.Option_Shock_V)
        Me.Tab_Shock.Controls.Add(Me.Option_Shock_D)
        Me.Tab_Shock.Controls.Add(Me.Option_Shock_A)
        Me.Tab_Shock.Controls.Add(Me.LBL_Shock_V)
        Me.Tab_Shock.Controls.Add(Me.LBL_Shock_D)
        Me.Tab_Shock.Controls.Add(Me.LBL_Shock_A)
        Me.Tab_Shock.Controls.Add(Me.TB_Shock_V)
        Me.Tab_Shock.Controls.Add(Me.TB_Shock_D)
        Me.Tab_Shock.Controls.Add(Me.TB_Shock_A)
        Me.Tab_Shock.Controls.Add(Me.GroupBox1)
        Me.Tab_Shock.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Shock.Name = "Tab_Shock"
        Me.Tab_Shock.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Shock.Size = New System.Drawing.Size(584, 395)
        Me.Tab_Shock.TabIndex = 0
        Me.Tab_Shock.Text = "Shock"
        Me.Tab_Shock.UseVisualStyleBackColor = True
        '
        'Lbl_Shock_Unit_V
        '
        Me.Lbl_Shock_Unit_V.AutoSize = True
        Me.Lbl_Shock_Unit_V.Location = New System.Drawing.Point(235, 301)
        Me.Lbl_Shock_Unit_V.Name = "Lbl_Shock_Unit_V"
        Me.Lbl_Shock_Unit_V.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Shock_Unit_V.TabIndex = 12
        Me.Lbl_Shock_Unit_V.Text = "in/sec"
        '
        'Lbl_Shock_Unit_Time
        '
        Me.Lbl_Shock_Unit_Time.AutoSize = True
        Me.Lbl_Shock_Unit_Time.Location = New System.Drawing.Point(235, 233)
        Me.Lbl_Shock_Unit_Time.Name = "Lbl_Shock_Unit_Time"
        Me.Lbl_Shock_Unit_Time.Size = New System.Drawing.Size(33, 14)
        Me.Lbl_Shock_Unit_Time.TabIndex = 11
        Me.Lbl_Shock_Unit_Time.Text = "msec"
        '
        'Lbl_Shock_Unit_A
        '
        Me.Lbl_Shock_Unit_A.AutoSize = True
        Me.Lbl_Shock_Unit_A.Location = New System.Drawing.Point(235, 169)
        Me.Lbl_Shock_Unit_A.Name = "Lbl_Shock_Unit_A"
        Me.Lbl_Shock_Unit_A.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Shock_Unit_A.TabIndex = 10
        Me.Lbl_Shock_Unit_A.Text = "G"
        '
        'Option_Shock_V
        '
        Me.Option_Shock_V.AutoSize = True
        Me.Option_Shock_V.Checked = True
        Me.Option_Shock_V.Location = New System.Drawing.Point(8, 302)
        Me.Option_Shock_V.Name = "Option_Shock_V"
        Me.Option_Shock_V.Size = New System.Drawing.Size(14, 13)
        Me.Option_Shock_V.TabIndex = 9
        Me.Option_Shock_V.TabStop = True
        Me.Option_Shock_V.UseVisualStyleBackColor = True
        '
        'Option_Shock_D
        '
        Me.Option_Shock_D.AutoSize = True
        Me.Option_Shock_D.Location = New System.Drawing.Point(8, 232)
        Me.Option_Shock_D.Name = "Option_Shock_D"
        Me.Option_Shock_D.Size = New System.Drawing.Size(14, 13)
        Me.Option_Shock_D.TabIndex = 8
        Me.Option_Shock_D.TabStop = True
        Me.Option_Shock_D.UseVisualStyleBackColor = True
        '
        'Option_Shock_A
        '
        Me.Option_Shock_A.AutoSize = True
        Me.Option_Shock_A.Location = New System.Drawing.Point(8, 167)
        Me.Option_Shock_A.Name = "Option_Shock_A"
        Me.Option_Shock_A.Size = New System.Drawing.Size(14, 13)
        Me.Option_Shock_A.TabIndex = 7
        Me.Option_Shock_A.UseVisualStyleBackColor = True
        '
        'LBL_Shock_V
        '
        Me.LBL_Shock_V.AutoSize = True
        Me.LBL_Shock_V.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Shock_V.Location = New System.Drawing.Point(25, 265)
        Me.LBL_Shock_V.Name = "LBL_Shock_V"
        Me.LBL_Shock_V.Size = New System.Drawing.Size(95, 14)
        Me.LBL_Shock_V.TabIndex = 6
        Me.LBL_Shock_V.Text = "Velocity Change"
        '
        'LBL_Shock_D
        '
        Me.LBL_Shock_D.AutoSize = True
        Me.LBL_Shock_D.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Shock_D.Location = New System.Drawing.Point(25, 198)
        Me.LBL_Shock_D.Name = "LBL_Shock_D"
        Me.LBL_Shock_D.Size = New System.Drawing.Size(53, 14)
        Me.LBL_Shock_D.TabIndex = 5
        Me.LBL_Shock_D.Text = "Duration"
        '
        'LBL_Shock_A
        '
        Me.LBL_Shock_A.AutoSize = True
        Me.LBL_Shock_A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Shock_A.Location = New System.Drawing.Point(25, 130)
        Me.LBL_Shock_A.Name = "LBL_Shock_A"
        Me.LBL_Shock_A.Size = New System.Drawing.Size(76, 14)
        Me.LBL_Shock_A.TabIndex = 4
        Me.LBL_Shock_A.Text = "Acceleration"
        '
        'TB_Shock_V
        '
        Me.TB_Shock_V.Enabled = False
        Me.TB_Shock_V.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Shock_V.Location = New System.Drawing.Point(28, 282)
        Me.TB_Shock_V.Name = "TB_Shock_V"
        Me.TB_Shock_V.Size = New System.Drawing.Size(201, 44)
        Me.TB_Shock_V.TabIndex = 6
        Me.TB_Shock_V.Text = "."
        '
        'TB_Shock_D
        '
        Me.TB_Shock_D.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Shock_D.Location = New System.Drawing.Point(28, 212)
        Me.TB_Shock_D.Name = "TB_Shock_D"
        Me.TB_Shock_D.Size = New System.Drawing.Size(201, 44)
        Me.TB_Shock_D.TabIndex = 5
        Me.TB_Shock_D.Text = "."
        '
        'TB_Shock_A
        '
        Me.TB_Shock_A.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Shock_A.Location = New System.Drawing.Point(28, 148)
        Me.TB_Shock_A.Name = "TB_Shock_A"
        Me.TB_Shock_A.Size = New System.Drawing.Size(201, 44)
        Me.TB_Shock_A.TabIndex = 4
        Me.TB_Shock_A.Text = "."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Waveform_HalfSine)
        Me.GroupBox1.Controls.Add(Me.Waveform_Square)
        Me.GroupBox1.Controls.Add(Me.Waveform_Sawtooth)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(17, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 87)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Waveform"
        '
        'Waveform_HalfSine
        '
        Me.Waveform_HalfSine.Appearance = System.Windows.Forms.Appearance.Button
        Me.Waveform_HalfSine.AutoSize = True
        Me.Waveform_HalfSine.Checked = True
        Me.Waveform_HalfSine.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waveform_HalfSine.Image = CType(resources.GetObject("Waveform_HalfSine.Image"), System.Drawing.Image)
        Me.Waveform_HalfSine.Location = New System.Drawing.Point(145, 20)
        Me.Waveform_HalfSine.Name = "Waveform_HalfSine"
        Me.Waveform_HalfSine.Size = New System.Drawing.Size(60, 55)
        Me.Waveform_HalfSine.TabIndex = 3
        Me.Waveform_HalfSine.TabStop = True
        Me.Waveform_HalfSine.Text = "Half-Sine"
        Me.Waveform_HalfSine.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Waveform_HalfSine.UseVisualStyleBackColor = True
        '
        'Waveform_Square
        '
        Me.Waveform_Square.Appearance = System.Windows.Forms.Appearance.Button
        Me.Waveform_Square.AutoSize = True
        Me.Waveform_Square.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waveform_Square.Image = CType(resources.GetObject("Waveform_Square.Image"), System.Drawing.Image)
        Me.Waveform_Square.Location = New System.Drawing.Point(6, 20)
        Me.Waveform_Square.Name = "Waveform_Square"
        Me.Waveform_Square.Size = New System.Drawing.Size(77, 55)
        Me.Waveform_Square.TabIndex = 1
        Me.Waveform_Square.Text = "Squarewave"
        Me.Waveform_Square.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Waveform_Square.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Waveform_Square.UseVisualStyleBackColor = True
        '
        'Waveform_Sawtooth
        '
        Me.Waveform_Sawtooth.Appearance = System.Windows.Forms.Appearance.Button
        Me.Waveform_Sawtooth.AutoSize = True
        Me.Waveform_Sawtooth.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Waveform_Sawtooth.Image = CType(resources.GetObject("Waveform_Sawtooth.Image"), System.Drawing.Image)
        Me.Waveform_Sawtooth.Location = New System.Drawing.Point(83, 20)
        Me.Waveform_Sawtooth.Name = "Waveform_Sawtooth"
        Me.Waveform_Sawtooth.Size = New System.Drawing.Size(62, 55)
        Me.Waveform_Sawtooth.TabIndex = 2
        Me.Waveform_Sawtooth.Text = "Sawtooth"
        Me.Waveform_Sawtooth.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Waveform_Sawtooth.UseVisualStyleBackColor = True
        '
        'Tab_EFFDR
        '
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_Unit_D)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_Unit_V)
        Me.Tab_EFFDR.Controls.Add(Me.NUD_EFFDR_EHi)
        Me.Tab_EFFDR.Controls.Add(Me.NUD_EFFDR_ELo)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_Reasonable)
        Me.Tab_EFFDR.Controls.Add(Me.TB_EFFDR_HtMax)
        Me.Tab_EFFDR.Controls.Add(Me.TB_EFFDR_HtHi)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_E3)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_E0)
        Me.Tab_EFFDR.Controls.Add(Me.TB_EFFDR_HtLo)
        Me.Tab_EFFDR.Controls.Add(Me.TB_EFFDR_HtMin)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_Main)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_EHi)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_ELo)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_COR)
        Me.Tab_EFFDR.Controls.Add(Me.Lbl_EFFDR_V)
        Me.Tab_EFFDR.Controls.Add(Me.TB_EFFDR_V)
        Me.Tab_EFFDR.Location = New System.Drawing.Point(4, 23)
        Me.Tab_EFFDR.Name = "Tab_EFFDR"
        Me.Tab_EFFDR.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_EFFDR.Size = New System.Drawing.Size(584, 395)
        Me.Tab_EFFDR.TabIndex = 1
        Me.Tab_EFFDR.Text = "EFFDR"
        Me.Tab_EFFDR.UseVisualStyleBackColor = True
        '
        'Lbl_EFFDR_Unit_D
        '
        Me.Lbl_EFFDR_Unit_D.Location = New System.Drawing.Point(96, 283)
        Me.Lbl_EFFDR_Unit_D.Name = "Lbl_EFFDR_Unit_D"
        Me.Lbl_EFFDR_Unit_D.Size = New System.Drawing.Size(266, 14)
        Me.Lbl_EFFDR_Unit_D.TabIndex = 29
        Me.Lbl_EFFDR_Unit_D.Text = "in"
        Me.Lbl_EFFDR_Unit_D.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_Unit_V
        '
        Me.Lbl_EFFDR_Unit_V.AutoSize = True
        Me.Lbl_EFFDR_Unit_V.Location = New System.Drawing.Point(233, 74)
        Me.Lbl_EFFDR_Unit_V.Name = "Lbl_EFFDR_Unit_V"
        Me.Lbl_EFFDR_Unit_V.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_EFFDR_Unit_V.TabIndex = 28
        Me.Lbl_EFFDR_Unit_V.Text = "in/sec"
        '
        'NUD_EFFDR_EHi
        '
        Me.NUD_EFFDR_EHi.DecimalPlaces = 2
        Me.NUD_EFFDR_EHi.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_EFFDR_EHi.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NUD_EFFDR_EHi.Location = New System.Drawing.Point(233, 208)
        Me.NUD_EFFDR_EHi.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUD_EFFDR_EHi.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.NUD_EFFDR_EHi.Name = "NUD_EFFDR_EHi"
        Me.NUD_EFFDR_EHi.Size = New System.Drawing.Size(129, 23)
        Me.NUD_EFFDR_EHi.TabIndex = 27
        Me.NUD_EFFDR_EHi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_EFFDR_EHi.Value = New Decimal(New Integer() {75, 0, 0, 131072})
        '
        'NUD_EFFDR_ELo
        '
        Me.NUD_EFFDR_ELo.DecimalPlaces = 2
        Me.NUD_EFFDR_ELo.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUD_EFFDR_ELo.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.NUD_EFFDR_ELo.Location = New System.Drawing.Point(96, 208)
        Me.NUD_EFFDR_ELo.Maximum = New Decimal(New Integer() {75, 0, 0, 131072})
        Me.NUD_EFFDR_ELo.Name = "NUD_EFFDR_ELo"
        Me.NUD_EFFDR_ELo.Size = New System.Drawing.Size(129, 23)
        Me.NUD_EFFDR_ELo.TabIndex = 26
        Me.NUD_EFFDR_ELo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NUD_EFFDR_ELo.Value = New Decimal(New Integer() {25, 0, 0, 131072})
        '
        'Lbl_EFFDR_Reasonable
        '
        Me.Lbl_EFFDR_Reasonable.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EFFDR_Reasonable.Location = New System.Drawing.Point(93, 175)
        Me.Lbl_EFFDR_Reasonable.Name = "Lbl_EFFDR_Reasonable"
        Me.Lbl_EFFDR_Reasonable.Size = New System.Drawing.Size(271, 14)
        Me.Lbl_EFFDR_Reasonable.TabIndex = 25
        Me.Lbl_EFFDR_Reasonable.Text = "Reasonable Range"
        Me.Lbl_EFFDR_Reasonable.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_EFFDR_HtMax
        '
        Me.TB_EFFDR_HtMax.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EFFDR_HtMax.Location = New System.Drawing.Point(282, 317)
        Me.TB_EFFDR_HtMax.Name = "TB_EFFDR_HtMax"
        Me.TB_EFFDR_HtMax.ReadOnly = True
        Me.TB_EFFDR_HtMax.Size = New System.Drawing.Size(131, 29)
        Me.TB_EFFDR_HtMax.TabIndex = 23
        Me.TB_EFFDR_HtMax.Text = "."
        '
        'TB_EFFDR_HtHi
        '
        Me.TB_EFFDR_HtHi.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EFFDR_HtHi.Location = New System.Drawing.Point(233, 236)
        Me.TB_EFFDR_HtHi.Name = "TB_EFFDR_HtHi"
        Me.TB_EFFDR_HtHi.ReadOnly = True
        Me.TB_EFFDR_HtHi.Size = New System.Drawing.Size(131, 44)
        Me.TB_EFFDR_HtHi.TabIndex = 22
        Me.TB_EFFDR_HtHi.Text = "."
        '
        'Lbl_EFFDR_E3
        '
        Me.Lbl_EFFDR_E3.Location = New System.Drawing.Point(282, 300)
        Me.Lbl_EFFDR_E3.Name = "Lbl_EFFDR_E3"
        Me.Lbl_EFFDR_E3.Size = New System.Drawing.Size(131, 14)
        Me.Lbl_EFFDR_E3.TabIndex = 21
        Me.Lbl_EFFDR_E3.Text = "Min Height (e=1)"
        Me.Lbl_EFFDR_E3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_E0
        '
        Me.Lbl_EFFDR_E0.Location = New System.Drawing.Point(55, 300)
        Me.Lbl_EFFDR_E0.Name = "Lbl_EFFDR_E0"
        Me.Lbl_EFFDR_E0.Size = New System.Drawing.Size(131, 14)
        Me.Lbl_EFFDR_E0.TabIndex = 20
        Me.Lbl_EFFDR_E0.Text = "Max Height (e=0)"
        Me.Lbl_EFFDR_E0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_EFFDR_HtLo
        '
        Me.TB_EFFDR_HtLo.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EFFDR_HtLo.Location = New System.Drawing.Point(96, 236)
        Me.TB_EFFDR_HtLo.Name = "TB_EFFDR_HtLo"
        Me.TB_EFFDR_HtLo.ReadOnly = True
        Me.TB_EFFDR_HtLo.Size = New System.Drawing.Size(131, 44)
        Me.TB_EFFDR_HtLo.TabIndex = 19
        Me.TB_EFFDR_HtLo.Text = "."
        '
        'TB_EFFDR_HtMin
        '
        Me.TB_EFFDR_HtMin.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EFFDR_HtMin.Location = New System.Drawing.Point(55, 317)
        Me.TB_EFFDR_HtMin.Name = "TB_EFFDR_HtMin"
        Me.TB_EFFDR_HtMin.ReadOnly = True
        Me.TB_EFFDR_HtMin.Size = New System.Drawing.Size(131, 29)
        Me.TB_EFFDR_HtMin.TabIndex = 18
        Me.TB_EFFDR_HtMin.Text = "."
        '
        'Lbl_EFFDR_Main
        '
        Me.Lbl_EFFDR_Main.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EFFDR_Main.Location = New System.Drawing.Point(93, 130)
        Me.Lbl_EFFDR_Main.Name = "Lbl_EFFDR_Main"
        Me.Lbl_EFFDR_Main.Size = New System.Drawing.Size(271, 20)
        Me.Lbl_EFFDR_Main.TabIndex = 17
        Me.Lbl_EFFDR_Main.Text = "Equivalent Free Fall Drop Range"
        Me.Lbl_EFFDR_Main.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_EHi
        '
        Me.Lbl_EFFDR_EHi.Location = New System.Drawing.Point(230, 191)
        Me.Lbl_EFFDR_EHi.Name = "Lbl_EFFDR_EHi"
        Me.Lbl_EFFDR_EHi.Size = New System.Drawing.Size(134, 14)
        Me.Lbl_EFFDR_EHi.TabIndex = 16
        Me.Lbl_EFFDR_EHi.Text = "Larger - e"
        Me.Lbl_EFFDR_EHi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_ELo
        '
        Me.Lbl_EFFDR_ELo.Location = New System.Drawing.Point(99, 189)
        Me.Lbl_EFFDR_ELo.Name = "Lbl_EFFDR_ELo"
        Me.Lbl_EFFDR_ELo.Size = New System.Drawing.Size(128, 14)
        Me.Lbl_EFFDR_ELo.TabIndex = 15
        Me.Lbl_EFFDR_ELo.Text = "Smaller - e"
        Me.Lbl_EFFDR_ELo.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_COR
        '
        Me.Lbl_EFFDR_COR.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EFFDR_COR.Location = New System.Drawing.Point(93, 161)
        Me.Lbl_EFFDR_COR.Name = "Lbl_EFFDR_COR"
        Me.Lbl_EFFDR_COR.Size = New System.Drawing.Size(271, 14)
        Me.Lbl_EFFDR_COR.TabIndex = 14
        Me.Lbl_EFFDR_COR.Text = "Coefficent of Restitution"
        Me.Lbl_EFFDR_COR.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_EFFDR_V
        '
        Me.Lbl_EFFDR_V.AutoSize = True
        Me.Lbl_EFFDR_V.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_EFFDR_V.Location = New System.Drawing.Point(23, 36)
        Me.Lbl_EFFDR_V.Name = "Lbl_EFFDR_V"
        Me.Lbl_EFFDR_V.Size = New System.Drawing.Size(95, 14)
        Me.Lbl_EFFDR_V.TabIndex = 8
        Me.Lbl_EFFDR_V.Text = "Velocity Change"
        '
        'TB_EFFDR_V
        '
        Me.TB_EFFDR_V.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_EFFDR_V.Location = New System.Drawing.Point(26, 53)
        Me.TB_EFFDR_V.Name = "TB_EFFDR_V"
        Me.TB_EFFDR_V.Size = New System.Drawing.Size(201, 44)
        Me.TB_EFFDR_V.TabIndex = 9
        Me.TB_EFFDR_V.Text = "."
        '
        'Tab_Drop
        '
        Me.Tab_Drop.Controls.Add(Me.Label7)
        Me.Tab_Drop.Controls.Add(Me.Label3)
        Me.Tab_Drop.Controls.Add(Me.Label2)
        Me.Tab_Drop.Controls.Add(Me.Label1)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_Unit_V)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_Unit_Time)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_Unit_D)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_Unit_A)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_Unit_DH)
        Me.Tab_Drop.Controls.Add(Me.Label9)
        Me.Tab_Drop.Controls.Add(Me.Label8)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_Time)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_Vmax)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_Vmin)
        Me.Tab_Drop.Controls.Add(Me.Option_Drop_D)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_D)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_D)
        Me.Tab_Drop.Controls.Add(Me.Option_Drop_A)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_A)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_A)
        Me.Tab_Drop.Controls.Add(Me.Option_Drop_DH)
        Me.Tab_Drop.Controls.Add(Me.Lbl_Drop_DH)
        Me.Tab_Drop.Controls.Add(Me.TB_Drop_DH)
        Me.Tab_Drop.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Drop.Name = "Tab_Drop"
        Me.Tab_Drop.Size = New System.Drawing.Size(584, 395)
        Me.Tab_Drop.TabIndex = 2
        Me.Tab_Drop.Text = "Drop"
        Me.Tab_Drop.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(299, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 14)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Duration"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(344, 159)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 14)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "min possible"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(138, 158)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 14)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "min possible"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(138, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 14)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "min possible"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Lbl_Drop_Unit_V
        '
        Me.Lbl_Drop_Unit_V.AutoSize = True
        Me.Lbl_Drop_Unit_V.Location = New System.Drawing.Point(413, 38)
        Me.Lbl_Drop_Unit_V.Name = "Lbl_Drop_Unit_V"
        Me.Lbl_Drop_Unit_V.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Drop_Unit_V.TabIndex = 33
        Me.Lbl_Drop_Unit_V.Text = "in/sec"
        '
        'Lbl_Drop_Unit_Time
        '
        Me.Lbl_Drop_Unit_Time.AutoSize = True
        Me.Lbl_Drop_Unit_Time.Location = New System.Drawing.Point(439, 197)
        Me.Lbl_Drop_Unit_Time.Name = "Lbl_Drop_Unit_Time"
        Me.Lbl_Drop_Unit_Time.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Drop_Unit_Time.TabIndex = 32
        Me.Lbl_Drop_Unit_Time.Text = "in/sec"
        '
        'Lbl_Drop_Unit_D
        '
        Me.Lbl_Drop_Unit_D.AutoSize = True
        Me.Lbl_Drop_Unit_D.Location = New System.Drawing.Point(233, 321)
        Me.Lbl_Drop_Unit_D.Name = "Lbl_Drop_Unit_D"
        Me.Lbl_Drop_Unit_D.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Drop_Unit_D.TabIndex = 31
        Me.Lbl_Drop_Unit_D.Text = "in/sec"
        '
        'Lbl_Drop_Unit_A
        '
        Me.Lbl_Drop_Unit_A.AutoSize = True
        Me.Lbl_Drop_Unit_A.Location = New System.Drawing.Point(233, 197)
        Me.Lbl_Drop_Unit_A.Name = "Lbl_Drop_Unit_A"
        Me.Lbl_Drop_Unit_A.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Drop_Unit_A.TabIndex = 30
        Me.Lbl_Drop_Unit_A.Text = "in/sec"
        '
        'Lbl_Drop_Unit_DH
        '
        Me.Lbl_Drop_Unit_DH.AutoSize = True
        Me.Lbl_Drop_Unit_DH.Location = New System.Drawing.Point(233, 75)
        Me.Lbl_Drop_Unit_DH.Name = "Lbl_Drop_Unit_DH"
        Me.Lbl_Drop_Unit_DH.Size = New System.Drawing.Size(36, 14)
        Me.Lbl_Drop_Unit_DH.TabIndex = 29
        Me.Lbl_Drop_Unit_DH.Text = "in/sec"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(299, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(131, 14)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Min Delta V (e=0)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(436, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 14)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Max Delta V (e=1)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TB_Drop_Time
        '
        Me.TB_Drop_Time.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_Time.Location = New System.Drawing.Point(302, 176)
        Me.TB_Drop_Time.Name = "TB_Drop_Time"
        Me.TB_Drop_Time.ReadOnly = True
        Me.TB_Drop_Time.Size = New System.Drawing.Size(131, 44)
        Me.TB_Drop_Time.TabIndex = 22
        Me.TB_Drop_Time.Text = "."
        '
        'TB_Drop_Vmax
        '
        Me.TB_Drop_Vmax.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_Vmax.Location = New System.Drawing.Point(439, 69)
        Me.TB_Drop_Vmax.Name = "TB_Drop_Vmax"
        Me.TB_Drop_Vmax.ReadOnly = True
        Me.TB_Drop_Vmax.Size = New System.Drawing.Size(131, 29)
        Me.TB_Drop_Vmax.TabIndex = 21
        Me.TB_Drop_Vmax.Text = "."
        '
        'TB_Drop_Vmin
        '
        Me.TB_Drop_Vmin.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_Vmin.Location = New System.Drawing.Point(302, 69)
        Me.TB_Drop_Vmin.Name = "TB_Drop_Vmin"
        Me.TB_Drop_Vmin.ReadOnly = True
        Me.TB_Drop_Vmin.Size = New System.Drawing.Size(131, 29)
        Me.TB_Drop_Vmin.TabIndex = 20
        Me.TB_Drop_Vmin.Text = "."
        '
        'Option_Drop_D
        '
        Me.Option_Drop_D.AutoSize = True
        Me.Option_Drop_D.Checked = True
        Me.Option_Drop_D.Location = New System.Drawing.Point(6, 319)
        Me.Option_Drop_D.Name = "Option_Drop_D"
        Me.Option_Drop_D.Size = New System.Drawing.Size(14, 13)
        Me.Option_Drop_D.TabIndex = 18
        Me.Option_Drop_D.TabStop = True
        Me.Option_Drop_D.UseVisualStyleBackColor = True
        '
        'Lbl_Drop_D
        '
        Me.Lbl_Drop_D.AutoSize = True
        Me.Lbl_Drop_D.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Drop_D.Location = New System.Drawing.Point(23, 282)
        Me.Lbl_Drop_D.Name = "Lbl_Drop_D"
        Me.Lbl_Drop_D.Size = New System.Drawing.Size(62, 14)
        Me.Lbl_Drop_D.TabIndex = 16
        Me.Lbl_Drop_D.Text = "Deflection"
        '
        'TB_Drop_D
        '
        Me.TB_Drop_D.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_D.Location = New System.Drawing.Point(26, 300)
        Me.TB_Drop_D.Name = "TB_Drop_D"
        Me.TB_Drop_D.Size = New System.Drawing.Size(201, 44)
        Me.TB_Drop_D.TabIndex = 17
        Me.TB_Drop_D.Text = "."
        '
        'Option_Drop_A
        '
        Me.Option_Drop_A.AutoSize = True
        Me.Option_Drop_A.Location = New System.Drawing.Point(6, 195)
        Me.Option_Drop_A.Name = "Option_Drop_A"
        Me.Option_Drop_A.Size = New System.Drawing.Size(14, 13)
        Me.Option_Drop_A.TabIndex = 14
        Me.Option_Drop_A.UseVisualStyleBackColor = True
        '
        'Lbl_Drop_A
        '
        Me.Lbl_Drop_A.AutoSize = True
        Me.Lbl_Drop_A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Drop_A.Location = New System.Drawing.Point(23, 158)
        Me.Lbl_Drop_A.Name = "Lbl_Drop_A"
        Me.Lbl_Drop_A.Size = New System.Drawing.Size(76, 14)
        Me.Lbl_Drop_A.TabIndex = 12
        Me.Lbl_Drop_A.Text = "Acceleration"
        '
        'TB_Drop_A
        '
        Me.TB_Drop_A.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_A.Location = New System.Drawing.Point(26, 176)
        Me.TB_Drop_A.Name = "TB_Drop_A"
        Me.TB_Drop_A.Size = New System.Drawing.Size(201, 44)
        Me.TB_Drop_A.TabIndex = 13
        Me.TB_Drop_A.Text = "."
        '
        'Option_Drop_DH
        '
        Me.Option_Drop_DH.AutoSize = True
        Me.Option_Drop_DH.Location = New System.Drawing.Point(6, 73)
        Me.Option_Drop_DH.Name = "Option_Drop_DH"
        Me.Option_Drop_DH.Size = New System.Drawing.Size(14, 13)
        Me.Option_Drop_DH.TabIndex = 10
        Me.Option_Drop_DH.UseVisualStyleBackColor = True
        '
        'Lbl_Drop_DH
        '
        Me.Lbl_Drop_DH.AutoSize = True
        Me.Lbl_Drop_DH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Drop_DH.Location = New System.Drawing.Point(23, 36)
        Me.Lbl_Drop_DH.Name = "Lbl_Drop_DH"
        Me.Lbl_Drop_DH.Size = New System.Drawing.Size(127, 14)
        Me.Lbl_Drop_DH.TabIndex = 8
        Me.Lbl_Drop_DH.Text = "Drop Height - Free Fall"
        '
        'TB_Drop_DH
        '
        Me.TB_Drop_DH.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Drop_DH.Location = New System.Drawing.Point(26, 54)
        Me.TB_Drop_DH.Name = "TB_Drop_DH"
        Me.TB_Drop_DH.Size = New System.Drawing.Size(201, 44)
        Me.TB_Drop_DH.TabIndex = 9
        Me.TB_Drop_DH.Text = "."
        '
        'Tab_Vibration
        '
        Me.Tab_Vibration.Controls.Add(Me.DDL_Vib_D)
        Me.Tab_Vibration.Controls.Add(Me.DDL_Vib_V)
        Me.Tab_Vibration.Controls.Add(Me.DDL_Vib_A)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Known)
        Me.Tab_Vibration.Controls.Add(Me.DDL_Vib_Known)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Unit_D)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_D)
        Me.Tab_Vibration.Controls.Add(Me.TB_Vib_D)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Unit_V)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_V)
        Me.Tab_Vibration.Controls.Add(Me.TB_Vib_V)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Unit_A)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_A)
        Me.Tab_Vibration.Controls.Add(Me.TB_Vib_A)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Unit_Freq)
        Me.Tab_Vibration.Controls.Add(Me.Lbl_Vib_Freq)
        Me.Tab_Vibration.Controls.Add(Me.TB_Vib_Freq)
        Me.Tab_Vibration.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Vibration.Name = "Tab_Vibration"
        Me.Tab_Vibration.Size = New System.Drawing.Size(584, 395)
        Me.Tab_Vibration.TabIndex = 3
        Me.Tab_Vibration.Text = "Vibration"
        Me.Tab_Vibration.UseVisualStyleBackColor = True
        '
        'DDL_Vib_D
        '
        Me.DDL_Vib_D.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Vib_D.FormattingEnabled = True
        Me.DDL_Vib_D.Location = New System.Drawing.Point(228, 273)
        Me.DDL_Vib_D.Name = "DDL_Vib_D"
        Me.DDL_Vib_D.Size = New System.Drawing.Size(113, 22)
        Me.DDL_Vib_D.TabIndex = 27
        '
        'DDL_Vib_V
        '
        Me.DDL_Vib_V.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Vib_V.FormattingEnabled = True
        Me.DDL_Vib_V.Location = New System.Drawing.Point(228, 195)
        Me.DDL_Vib_V.Name = "DDL_Vib_V"
        Me.DDL_Vib_V.Size = New System.Drawing.Size(113, 22)
        Me.DDL_Vib_V.TabIndex = 26
        '
        'DDL_Vib_A
        '
        Me.DDL_Vib_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Vib_A.FormattingEnabled = True
        Me.DDL_Vib_A.Location = New System.Drawing.Point(231, 125)
        Me.DDL_Vib_A.Name = "DDL_Vib_A"
        Me.DDL_Vib_A.Size = New System.Drawing.Size(110, 22)
        Me.DDL_Vib_A.TabIndex = 25
        '
        'Lbl_Vib_Known
        '
        Me.Lbl_Vib_Known.AutoSize = True
        Me.Lbl_Vib_Known.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vib_Known.Location = New System.Drawing.Point(312, 14)
        Me.Lbl_Vib_Known.Name = "Lbl_Vib_Known"
        Me.Lbl_Vib_Known.Size = New System.Drawing.Size(85, 14)
        Me.Lbl_Vib_Known.TabIndex = 24
        Me.Lbl_Vib_Known.Text = "Known Values"
        '
        'DDL_Vib_Known
        '
        Me.DDL_Vib_Known.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Vib_Known.FormattingEnabled = True
        Me.DDL_Vib_Known.Location = New System.Drawing.Point(315, 32)
        Me.DDL_Vib_Known.Name = "DDL_Vib_Known"
        Me.DDL_Vib_Known.Size = New System.Drawing.Size(181, 22)
        Me.DDL_Vib_Known.TabIndex = 23
        '
        'Lbl_Vib_Unit_D
        '
        Me.Lbl_Vib_Unit_D.AutoSize = True
        Me.Lbl_Vib_Unit_D.Location = New System.Drawing.Point(228, 294)
        Me.Lbl_Vib_Unit_D.Name = "Lbl_Vib_Unit_D"
        Me.Lbl_Vib_Unit_D.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Vib_Unit_D.TabIndex = 22
        Me.Lbl_Vib_Unit_D.Text = "G"
        '
        'Lbl_Vib_D
        '
        Me.Lbl_Vib_D.AutoSize = True
        Me.Lbl_Vib_D.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vib_D.Location = New System.Drawing.Point(18, 255)
        Me.Lbl_Vib_D.Name = "Lbl_Vib_D"
        Me.Lbl_Vib_D.Size = New System.Drawing.Size(82, 14)
        Me.Lbl_Vib_D.TabIndex = 21
        Me.Lbl_Vib_D.Text = "Displacement"
        '
        'TB_Vib_D
        '
        Me.TB_Vib_D.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Vib_D.Location = New System.Drawing.Point(21, 273)
        Me.TB_Vib_D.Name = "TB_Vib_D"
        Me.TB_Vib_D.Size = New System.Drawing.Size(201, 44)
        Me.TB_Vib_D.TabIndex = 20
        Me.TB_Vib_D.Text = "."
        '
        'Lbl_Vib_Unit_V
        '
        Me.Lbl_Vib_Unit_V.AutoSize = True
        Me.Lbl_Vib_Unit_V.Location = New System.Drawing.Point(228, 220)
        Me.Lbl_Vib_Unit_V.Name = "Lbl_Vib_Unit_V"
        Me.Lbl_Vib_Unit_V.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Vib_Unit_V.TabIndex = 19
        Me.Lbl_Vib_Unit_V.Text = "G"
        '
        'Lbl_Vib_V
        '
        Me.Lbl_Vib_V.AutoSize = True
        Me.Lbl_Vib_V.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vib_V.Location = New System.Drawing.Point(18, 181)
        Me.Lbl_Vib_V.Name = "Lbl_Vib_V"
        Me.Lbl_Vib_V.Size = New System.Drawing.Size(50, 14)
        Me.Lbl_Vib_V.TabIndex = 18
        Me.Lbl_Vib_V.Text = "Velocity"
        '
        'TB_Vib_V
        '
        Me.TB_Vib_V.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Vib_V.Location = New System.Drawing.Point(21, 199)
        Me.TB_Vib_V.Name = "TB_Vib_V"
        Me.TB_Vib_V.Size = New System.Drawing.Size(201, 44)
        Me.TB_Vib_V.TabIndex = 17
        Me.TB_Vib_V.Text = "."
        '
        'Lbl_Vib_Unit_A
        '
        Me.Lbl_Vib_Unit_A.AutoSize = True
        Me.Lbl_Vib_Unit_A.Location = New System.Drawing.Point(228, 146)
        Me.Lbl_Vib_Unit_A.Name = "Lbl_Vib_Unit_A"
        Me.Lbl_Vib_Unit_A.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Vib_Unit_A.TabIndex = 16
        Me.Lbl_Vib_Unit_A.Text = "G"
        '
        'Lbl_Vib_A
        '
        Me.Lbl_Vib_A.AutoSize = True
        Me.Lbl_Vib_A.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vib_A.Location = New System.Drawing.Point(18, 107)
        Me.Lbl_Vib_A.Name = "Lbl_Vib_A"
        Me.Lbl_Vib_A.Size = New System.Drawing.Size(76, 14)
        Me.Lbl_Vib_A.TabIndex = 15
        Me.Lbl_Vib_A.Text = "Acceleration"
        '
        'TB_Vib_A
        '
        Me.TB_Vib_A.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Vib_A.Location = New System.Drawing.Point(21, 125)
        Me.TB_Vib_A.Name = "TB_Vib_A"
        Me.TB_Vib_A.Size = New System.Drawing.Size(201, 44)
        Me.TB_Vib_A.TabIndex = 14
        Me.TB_Vib_A.Text = "."
        '
        'Lbl_Vib_Unit_Freq
        '
        Me.Lbl_Vib_Unit_Freq.AutoSize = True
        Me.Lbl_Vib_Unit_Freq.Location = New System.Drawing.Point(228, 53)
        Me.Lbl_Vib_Unit_Freq.Name = "Lbl_Vib_Unit_Freq"
        Me.Lbl_Vib_Unit_Freq.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Vib_Unit_Freq.TabIndex = 13
        Me.Lbl_Vib_Unit_Freq.Text = "G"
        '
        'Lbl_Vib_Freq
        '
        Me.Lbl_Vib_Freq.AutoSize = True
        Me.Lbl_Vib_Freq.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Vib_Freq.Location = New System.Drawing.Point(18, 14)
        Me.Lbl_Vib_Freq.Name = "Lbl_Vib_Freq"
        Me.Lbl_Vib_Freq.Size = New System.Drawing.Size(65, 14)
        Me.Lbl_Vib_Freq.TabIndex = 12
        Me.Lbl_Vib_Freq.Text = "Frequency"
        '
        'TB_Vib_Freq
        '
        Me.TB_Vib_Freq.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Vib_Freq.Location = New System.Drawing.Point(21, 32)
        Me.TB_Vib_Freq.Name = "TB_Vib_Freq"
        Me.TB_Vib_Freq.Size = New System.Drawing.Size(201, 44)
        Me.TB_Vib_Freq.TabIndex = 11
        Me.TB_Vib_Freq.Text = "."
        '
        'Tab_Compression
        '
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_Formula)
        Me.Tab_Compression.Controls.Add(Me.DDL_Comp_Formula)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_Unit_CStrength)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_CStrength)
        Me.Tab_Compression.Controls.Add(Me.TB_Comp_CStrength)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_Unit_ECT)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_ECT)
        Me.Tab_Compression.Controls.Add(Me.TB_Comp_ECT)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_Unit_BT)
        Me.Tab_Compression.Controls.Add(Me.LBL_Comp_BT)
        Me.Tab_Compression.Controls.Add(Me.TB_Comp_BT)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_Unit_BP)
        Me.Tab_Compression.Controls.Add(Me.Lbl_Comp_BP)
        Me.Tab_Compression.Controls.Add(Me.TB_Comp_BP)
        Me.Tab_Compression.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Compression.Name = "Tab_Compression"
        Me.Tab_Compression.Size = New System.Drawing.Size(584, 395)
        Me.Tab_Compression.TabIndex = 4
        Me.Tab_Compression.Text = "Compression"
        Me.Tab_Compression.UseVisualStyleBackColor = True
        '
        'Lbl_Comp_Formula
        '
        Me.Lbl_Comp_Formula.AutoSize = True
        Me.Lbl_Comp_Formula.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Comp_Formula.Location = New System.Drawing.Point(18, 254)
        Me.Lbl_Comp_Formula.Name = "Lbl_Comp_Formula"
        Me.Lbl_Comp_Formula.Size = New System.Drawing.Size(113, 14)
        Me.Lbl_Comp_Formula.TabIndex = 36
        Me.Lbl_Comp_Formula.Text = "Estimation Formula"
        '
        'DDL_Comp_Formula
        '
        Me.DDL_Comp_Formula.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Comp_Formula.FormattingEnabled = True
        Me.DDL_Comp_Formula.Location = New System.Drawing.Point(21, 272)
        Me.DDL_Comp_Formula.Name = "DDL_Comp_Formula"
        Me.DDL_Comp_Formula.Size = New System.Drawing.Size(359, 22)
        Me.DDL_Comp_Formula.TabIndex = 35
        '
        'Lbl_Comp_Unit_CStrength
        '
        Me.Lbl_Comp_Unit_CStrength.AutoSize = True
        Me.Lbl_Comp_Unit_CStrength.Location = New System.Drawing.Point(299, 346)
        Me.Lbl_Comp_Unit_CStrength.Name = "Lbl_Comp_Unit_CStrength"
        Me.Lbl_Comp_Unit_CStrength.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Comp_Unit_CStrength.TabIndex = 34
        Me.Lbl_Comp_Unit_CStrength.Text = "G"
        '
        'Lbl_Comp_CStrength
        '
        Me.Lbl_Comp_CStrength.AutoSize = True
        Me.Lbl_Comp_CStrength.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Comp_CStrength.Location = New System.Drawing.Point(89, 307)
        Me.Lbl_Comp_CStrength.Name = "Lbl_Comp_CStrength"
        Me.Lbl_Comp_CStrength.Size = New System.Drawing.Size(192, 14)
        Me.Lbl_Comp_CStrength.TabIndex = 33
        Me.Lbl_Comp_CStrength.Text = "Estimated Compression Strength"
        '
        'TB_Comp_CStrength
        '
        Me.TB_Comp_CStrength.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Comp_CStrength.Location = New System.Drawing.Point(92, 325)
        Me.TB_Comp_CStrength.Name = "TB_Comp_CStrength"
        Me.TB_Comp_CStrength.ReadOnly = True
        Me.TB_Comp_CStrength.Size = New System.Drawing.Size(201, 44)
        Me.TB_Comp_CStrength.TabIndex = 32
        Me.TB_Comp_CStrength.Text = "."
        '
        'Lbl_Comp_Unit_ECT
        '
        Me.Lbl_Comp_Unit_ECT.AutoSize = True
        Me.Lbl_Comp_Unit_ECT.Location = New System.Drawing.Point(228, 220)
        Me.Lbl_Comp_Unit_ECT.Name = "Lbl_Comp_Unit_ECT"
        Me.Lbl_Comp_Unit_ECT.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Comp_Unit_ECT.TabIndex = 31
        Me.Lbl_Comp_Unit_ECT.Text = "G"
        '
        'Lbl_Comp_ECT
        '
        Me.Lbl_Comp_ECT.AutoSize = True
        Me.Lbl_Comp_ECT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Comp_ECT.Location = New System.Drawing.Point(18, 181)
        Me.Lbl_Comp_ECT.Name = "Lbl_Comp_ECT"
        Me.Lbl_Comp_ECT.Size = New System.Drawing.Size(130, 14)
        Me.Lbl_Comp_ECT.TabIndex = 30
        Me.Lbl_Comp_ECT.Text = "Edge Crush Test (ECT)"
        '
        'TB_Comp_ECT
        '
        Me.TB_Comp_ECT.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Comp_ECT.Location = New System.Drawing.Point(21, 199)
        Me.TB_Comp_ECT.Name = "TB_Comp_ECT"
        Me.TB_Comp_ECT.Size = New System.Drawing.Size(201, 44)
        Me.TB_Comp_ECT.TabIndex = 29
        Me.TB_Comp_ECT.Text = "."
        '
        'Lbl_Comp_Unit_BT
        '
        Me.Lbl_Comp_Unit_BT.AutoSize = True
        Me.Lbl_Comp_Unit_BT.Location = New System.Drawing.Point(228, 146)
        Me.Lbl_Comp_Unit_BT.Name = "Lbl_Comp_Unit_BT"
        Me.Lbl_Comp_Unit_BT.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Comp_Unit_BT.TabIndex = 28
        Me.Lbl_Comp_Unit_BT.Text = "G"
        '
        'LBL_Comp_BT
        '
        Me.LBL_Comp_BT.AutoSize = True
        Me.LBL_Comp_BT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_Comp_BT.Location = New System.Drawing.Point(18, 107)
        Me.LBL_Comp_BT.Name = "LBL_Comp_BT"
        Me.LBL_Comp_BT.Size = New System.Drawing.Size(100, 14)
        Me.LBL_Comp_BT.TabIndex = 27
        Me.LBL_Comp_BT.Text = "Board Thickness"
        '
        'TB_Comp_BT
        '
        Me.TB_Comp_BT.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Comp_BT.Location = New System.Drawing.Point(21, 125)
        Me.TB_Comp_BT.Name = "TB_Comp_BT"
        Me.TB_Comp_BT.Size = New System.Drawing.Size(201, 44)
        Me.TB_Comp_BT.TabIndex = 26
        Me.TB_Comp_BT.Text = "."
        '
        'Lbl_Comp_Unit_BP
        '
        Me.Lbl_Comp_Unit_BP.AutoSize = True
        Me.Lbl_Comp_Unit_BP.Location = New System.Drawing.Point(228, 53)
        Me.Lbl_Comp_Unit_BP.Name = "Lbl_Comp_Unit_BP"
        Me.Lbl_Comp_Unit_BP.Size = New System.Drawing.Size(15, 14)
        Me.Lbl_Comp_Unit_BP.TabIndex = 25
        Me.Lbl_Comp_Unit_BP.Text = "G"
        '
        'Lbl_Comp_BP
        '
        Me.Lbl_Comp_BP.AutoSize = True
        Me.Lbl_Comp_BP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Comp_BP.Location = New System.Drawing.Point(18, 14)
        Me.Lbl_Comp_BP.Name = "Lbl_Comp_BP"
        Me.Lbl_Comp_BP.Size = New System.Drawing.Size(86, 14)
        Me.Lbl_Comp_BP.TabIndex = 24
        Me.Lbl_Comp_BP.Text = "Box Perimeter"
        '
        'TB_Comp_BP
        '
        Me.TB_Comp_BP.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Comp_BP.Location = New System.Drawing.Point(21, 32)
        Me.TB_Comp_BP.Name = "TB_Comp_BP"
        Me.TB_Comp_BP.Size = New System.Drawing.Size(201, 44)
        Me.TB_Comp_BP.TabIndex = 23
        Me.TB_Comp_BP.Text = "."
        '
        'Tab_Temperature
        '
        Me.Tab_Temperature.Controls.Add(Me.DDL_Temp_Unit_In)
        Me.Tab_Temperature.Controls.Add(Me.DDL_Temp_Unit_Out)
        Me.Tab_Temperature.Controls.Add(Me.Lbl_Temp_Out)
        Me.Tab_Temperature.Controls.Add(Me.TB_Temp_Out)
        Me.Tab_Temperature.Controls.Add(Me.Lbl_Temp_In)
        Me.Tab_Temperature.Controls.Add(Me.TB_Temp_In)
        Me.Tab_Temperature.Location = New System.Drawing.Point(4, 23)
        Me.Tab_Temperature.Name = "Tab_Temperature"
        Me.Tab_Temperature.Size = New System.Drawing.Size(584, 395)
        Me.Tab_Temperature.TabIndex = 5
        Me.Tab_Temperature.Text = "Temperature"
        Me.Tab_Temperature.UseVisualStyleBackColor = True
        '
        'DDL_Temp_Unit_In
        '
        Me.DDL_Temp_Unit_In.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Temp_Unit_In.FormattingEnabled = True
        Me.DDL_Temp_Unit_In.Location = New System.Drawing.Point(231, 50)
        Me.DDL_Temp_Unit_In.Name = "DDL_Temp_Unit_In"
        Me.DDL_Temp_Unit_In.Size = New System.Drawing.Size(110, 22)
        Me.DDL_Temp_Unit_In.TabIndex = 32
        '
        'DDL_Temp_Unit_Out
        '
        Me.DDL_Temp_Unit_Out.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DDL_Temp_Unit_Out.FormattingEnabled = True
        Me.DDL_Temp_Unit_Out.Location = New System.Drawing.Point(231, 125)
        Me.DDL_Temp_Unit_Out.Name = "DDL_Temp_Unit_Out"
        Me.DDL_Temp_Unit_Out.Size = New System.Drawing.Size(110, 22)
        Me.DDL_Temp_Unit_Out.TabIndex = 31
        '
        'Lbl_Temp_Out
        '
        Me.Lbl_Temp_Out.AutoSize = True
        Me.Lbl_Temp_Out.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Temp_Out.Location = New System.Drawing.Point(18, 107)
        Me.Lbl_Temp_Out.Name = "Lbl_Temp_Out"
        Me.Lbl_Temp_Out.Size = New System.Drawing.Size(119, 14)
        Me.Lbl_Temp_Out.TabIndex = 30
        Me.Lbl_Temp_Out.Text = "Temperature Output"
        '
        'TB_Temp_Out
        '
        Me.TB_Temp_Out.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Temp_Out.Location = New System.Drawing.Point(21, 125)
        Me.TB_Temp_Out.Name = "TB_Temp_Out"
        Me.TB_Temp_Out.ReadOnly = True
        Me.TB_Temp_Out.Size = New System.Drawing.Size(201, 44)
        Me.TB_Temp_Out.TabIndex = 29
        Me.TB_Temp_Out.Text = "."
        '
        'Lbl_Temp_In
        '
        Me.Lbl_Temp_In.AutoSize = True
        Me.Lbl_Temp_In.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Temp_In.Location = New System.Drawing.Point(18, 14)
        Me.Lbl_Temp_In.Name = "Lbl_Temp_In"
        Me.Lbl_Temp_In.Size = New System.Drawing.Size(110, 14)
        Me.Lbl_Temp_In.TabIndex = 27
        Me.Lbl_Temp_In.Text = "Temperature Input"
        '
        'TB_Temp_In
        '
        Me.TB_Temp_In.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TB_Temp_In.Location = New System.Drawing.Point(21, 32)
        Me.TB_Temp_In.Name = "TB_Temp_In"
        Me.TB_Temp_In.Size = New System.Drawing.Size(201, 44)
        Me.TB_Temp_In.TabIndex = 26
        Me.TB_Temp_In.Text = "."
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(60, 158)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton5.TabIndex = 10
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(287, 280)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox4.TabIndex = 9
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(287, 215)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox5.TabIndex = 8
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(287, 155)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(82, 21)
        Me.ComboBox6.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(77, 246)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Velocity Change"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Duration"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(77, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Acceleration"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(80, 262)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(201, 44)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(80, 197)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(201, 44)
        Me.TextBox5.TabIndex = 2
        '
        'TextBox6
        '
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(80, 137)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(201, 44)
        Me.TextBox6.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton6)
        Me.GroupBox2.Controls.Add(Me.RadioButton7)
        Me.GroupBox2.Controls.Add(Me.RadioButton8)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 81)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Waveform"
        '
        'RadioButton6
        '
        Me.RadioButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Image = CType(resources.GetObject("RadioButton6.Image"), System.Drawing.Image)
        Me.RadioButton6.Location = New System.Drawing.Point(145, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(60, 55)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.Text = "Half-Sine"
        Me.RadioButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Image = CType(resources.GetObject("RadioButton7.Image"), System.Drawing.Image)
        Me.RadioButton7.Location = New System.Drawing.Point(6, 19)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(77, 55)
        Me.RadioButton7.TabIndex = 2
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "Squarewave"
        Me.RadioButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Image = CType(resources.GetObject("RadioButton8.Image"), System.Drawing.Image)
        Me.RadioButton8.Location = New System.Drawing.Point(83, 19)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(62, 55)
        Me.RadioButton8.TabIndex = 3
        Me.RadioButton8.Text = "Sawtooth"
        Me.RadioButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(691, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_File_Exit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'Mnu_File_Exit
        '
        Me.Mnu_File_Exit.Name = "Mnu_File_Exit"
        Me.Mnu_File_Exit.Size = New System.Drawing.Size(92, 22)
        Me.Mnu_File_Exit.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Acceleration, Me.Mnu_Velocity, Me.Mnu_Displacement, Me.Mnu_Force, Me.Mnu_Time, Me.Mnu_Frequency})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'Mnu_Acceleration
        '
        Me.Mnu_Acceleration.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Acceleration_G, Me.Mnu_Acceleration_Ms2})
        Me.Mnu_Acceleration.Name = "Mnu_Acceleration"
        Me.Mnu_Acceleration.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Acceleration.Text = "Acceleration"
        '
        'Mnu_Acceleration_G
        '
        Me.Mnu_Acceleration_G.Checked = True
        Me.Mnu_Acceleration_G.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Acceleration_G.Name = "Mnu_Acceleration_G"
        Me.Mnu_Acceleration_G.Size = New System.Drawing.Size(99, 22)
        Me.Mnu_Acceleration_G.Tag = "0"
        Me.Mnu_Acceleration_G.Text = "G"
        '
        'Mnu_Acceleration_Ms2
        '
        Me.Mnu_Acceleration_Ms2.Name = "Mnu_Acceleration_Ms2"
        Me.Mnu_Acceleration_Ms2.Size = New System.Drawing.Size(99, 22)
        Me.Mnu_Acceleration_Ms2.Tag = "1"
        Me.Mnu_Acceleration_Ms2.Text = "m/s²"
        '
        'Mnu_Velocity
        '
        Me.Mnu_Velocity.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Velocity_Insec, Me.Mnu_Velocity_Ftsec, Me.Mnu_Velocity_MiH, Me.Mnu_Velocity_Cms, Me.Mnu_Velocity_Ms, Me.Mnu_Velocity_Kmh})
        Me.Mnu_Velocity.Name = "Mnu_Velocity"
        Me.Mnu_Velocity.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Velocity.Text = "Velocity"
        '
        'Mnu_Velocity_Insec
        '
        Me.Mnu_Velocity_Insec.Checked = True
        Me.Mnu_Velocity_Insec.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Velocity_Insec.Name = "Mnu_Velocity_Insec"
        Me.Mnu_Velocity_Insec.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_Insec.Tag = "0"
        Me.Mnu_Velocity_Insec.Text = "in/sec"
        '
        'Mnu_Velocity_Ftsec
        '
        Me.Mnu_Velocity_Ftsec.Name = "Mnu_Velocity_Ftsec"
        Me.Mnu_Velocity_Ftsec.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_Ftsec.Tag = "1"
        Me.Mnu_Velocity_Ftsec.Text = "ft/sec"
        '
        'Mnu_Velocity_MiH
        '
        Me.Mnu_Velocity_MiH.Name = "Mnu_Velocity_MiH"
        Me.Mnu_Velocity_MiH.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_MiH.Tag = "2"
        Me.Mnu_Velocity_MiH.Text = "Mi/H"
        '
        'Mnu_Velocity_Cms
        '
        Me.Mnu_Velocity_Cms.Name = "Mnu_Velocity_Cms"
        Me.Mnu_Velocity_Cms.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_Cms.Tag = "3"
        Me.Mnu_Velocity_Cms.Text = "cm/s"
        '
        'Mnu_Velocity_Ms
        '
        Me.Mnu_Velocity_Ms.Name = "Mnu_Velocity_Ms"
        Me.Mnu_Velocity_Ms.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_Ms.Tag = "4"
        Me.Mnu_Velocity_Ms.Text = "m/s"
        '
        'Mnu_Velocity_Kmh
        '
        Me.Mnu_Velocity_Kmh.Name = "Mnu_Velocity_Kmh"
        Me.Mnu_Velocity_Kmh.Size = New System.Drawing.Size(106, 22)
        Me.Mnu_Velocity_Kmh.Tag = "5"
        Me.Mnu_Velocity_Kmh.Text = "km/h"
        '
        'Mnu_Displacement
        '
        Me.Mnu_Displacement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Displacement_In, Me.Mnu_Displacement_Ft, Me.Mnu_Displacement_mm, Me.Mnu_Displacement_Cm, Me.Mnu_Displacement_M})
        Me.Mnu_Displacement.Name = "Mnu_Displacement"
        Me.Mnu_Displacement.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Displacement.Text = "Displacement"
        '
        'Mnu_Displacement_In
        '
        Me.Mnu_Displacement_In.Checked = True
        Me.Mnu_Displacement_In.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Displacement_In.Name = "Mnu_Displacement_In"
        Me.Mnu_Displacement_In.Size = New System.Drawing.Size(96, 22)
        Me.Mnu_Displacement_In.Tag = "0"
        Me.Mnu_Displacement_In.Text = "in"
        '
        'Mnu_Displacement_Ft
        '
        Me.Mnu_Displacement_Ft.Name = "Mnu_Displacement_Ft"
        Me.Mnu_Displacement_Ft.Size = New System.Drawing.Size(96, 22)
        Me.Mnu_Displacement_Ft.Tag = "1"
        Me.Mnu_Displacement_Ft.Text = "ft"
        '
        'Mnu_Displacement_mm
        '
        Me.Mnu_Displacement_mm.Name = "Mnu_Displacement_mm"
        Me.Mnu_Displacement_mm.Size = New System.Drawing.Size(96, 22)
        Me.Mnu_Displacement_mm.Tag = "2"
        Me.Mnu_Displacement_mm.Text = "mm"
        '
        'Mnu_Displacement_Cm
        '
        Me.Mnu_Displacement_Cm.Name = "Mnu_Displacement_Cm"
        Me.Mnu_Displacement_Cm.Size = New System.Drawing.Size(96, 22)
        Me.Mnu_Displacement_Cm.Tag = "3"
        Me.Mnu_Displacement_Cm.Text = "cm"
        '
        'Mnu_Displacement_M
        '
        Me.Mnu_Displacement_M.Name = "Mnu_Displacement_M"
        Me.Mnu_Displacement_M.Size = New System.Drawing.Size(96, 22)
        Me.Mnu_Displacement_M.Tag = "4"
        Me.Mnu_Displacement_M.Text = "m"
        '
        'Mnu_Force
        '
        Me.Mnu_Force.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Force_Lbs, Me.Mnu_Force_Kg, Me.Mnu_Force_N})
        Me.Mnu_Force.Name = "Mnu_Force"
        Me.Mnu_Force.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Force.Text = "Force"
        '
        'Mnu_Force_Lbs
        '
        Me.Mnu_Force_Lbs.Checked = True
        Me.Mnu_Force_Lbs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Force_Lbs.Name = "Mnu_Force_Lbs"
        Me.Mnu_Force_Lbs.Size = New System.Drawing.Size(92, 22)
        Me.Mnu_Force_Lbs.Tag = "0"
        Me.Mnu_Force_Lbs.Text = "Lbs"
        '
        'Mnu_Force_Kg
        '
        Me.Mnu_Force_Kg.Name = "Mnu_Force_Kg"
        Me.Mnu_Force_Kg.Size = New System.Drawing.Size(92, 22)
        Me.Mnu_Force_Kg.Tag = "1"
        Me.Mnu_Force_Kg.Text = "kg"
        '
        'Mnu_Force_N
        '
        Me.Mnu_Force_N.Name = "Mnu_Force_N"
        Me.Mnu_Force_N.Size = New System.Drawing.Size(92, 22)
        Me.Mnu_Force_N.Tag = "2"
        Me.Mnu_Force_N.Text = "N"
        '
        'Mnu_Time
        '
        Me.Mnu_Time.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Time_Msec, Me.Mnu_Time_Sec})
        Me.Mnu_Time.Name = "Mnu_Time"
        Me.Mnu_Time.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Time.Text = "Time"
        '
        'Mnu_Time_Msec
        '
        Me.Mnu_Time_Msec.Checked = True
        Me.Mnu_Time_Msec.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Time_Msec.Name = "Mnu_Time_Msec"
        Me.Mnu_Time_Msec.Size = New System.Drawing.Size(102, 22)
        Me.Mnu_Time_Msec.Tag = "0"
        Me.Mnu_Time_Msec.Text = "msec"
        '
        'Mnu_Time_Sec
        '
        Me.Mnu_Time_Sec.Name = "Mnu_Time_Sec"
        Me.Mnu_Time_Sec.Size = New System.Drawing.Size(102, 22)
        Me.Mnu_Time_Sec.Tag = "1"
        Me.Mnu_Time_Sec.Text = "sec"
        '
        'Mnu_Frequency
        '
        Me.Mnu_Frequency.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Frequency_Hz, Me.Mnu_Frequency_CPS, Me.Mnu_Frequency_RPM})
        Me.Mnu_Frequency.Name = "Mnu_Frequency"
        Me.Mnu_Frequency.Size = New System.Drawing.Size(146, 22)
        Me.Mnu_Frequency.Text = "Frequency"
        '
        'Mnu_Frequency_Hz
        '
        Me.Mnu_Frequency_Hz.Checked = True
        Me.Mnu_Frequency_Hz.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_Frequency_Hz.Name = "Mnu_Frequency_Hz"
        Me.Mnu_Frequency_Hz.Size = New System.Drawing.Size(131, 22)
        Me.Mnu_Frequency_Hz.Tag = "0"
        Me.Mnu_Frequency_Hz.Text = "Hz"
        '
        'Mnu_Frequency_CPS
        '
        Me.Mnu_Frequency_CPS.Name = "Mnu_Frequency_CPS"
        Me.Mnu_Frequency_CPS.Size = New System.Drawing.Size(131, 22)
        Me.Mnu_Frequency_CPS.Tag = "1"
        Me.Mnu_Frequency_CPS.Text = "Cycles/Sec"
        '
        'Mnu_Frequency_RPM
        '
        Me.Mnu_Frequency_RPM.Name = "Mnu_Frequency_RPM"
        Me.Mnu_Frequency_RPM.Size = New System.Drawing.Size(131, 22)
        Me.Mnu_Frequency_RPM.Tag = "2"
        Me.Mnu_Frequency_RPM.Text = "RPM"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_Help_About})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'Mnu_Help_About
        '
        Me.Mnu_Help_About.Name = "Mnu_Help_About"
        Me.Mnu_Help_About.Size = New System.Drawing.Size(107, 22)
        Me.Mnu_Help_About.Text = "About"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Location = New System.Drawing.Point(12, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(349, 106)
        Me.Panel1.TabIndex = 3
        '
        'Tab_ID
        '
        Me.Tab_ID.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_ID.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Tab_ID.Location = New System.Drawing.Point(12, 162)
        Me.Tab_ID.Name = "Tab_ID"
        Me.Tab_ID.Orientation = LabelAngle.LabelAngle.Orientations.TopEdge_90
        Me.Tab_ID.Size = New System.Drawing.Size(59, 395)
        Me.Tab_ID.TabIndex = 14
        Me.Tab_ID.Text = "Shock"
        Me.Tab_ID.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(691, 579)
        Me.Controls.Add(Me.Tab_ID)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Package Calc"
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Shock.ResumeLayout(False)
        Me.Tab_Shock.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Tab_EFFDR.ResumeLayout(False)
        Me.Tab_EFFDR.PerformLayout()
        CType(Me.NUD_EFFDR_EHi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUD_EFFDR_ELo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Drop.ResumeLayout(False)
        Me.Tab_Drop.PerformLayout()
        Me.Tab_Vibration.ResumeLayout(False)
        Me.Tab_Vibration.PerformLayout()
        Me.Tab_Compression.ResumeLayout(False)
        Me.Tab_Compression.PerformLayout()
        Me.Tab_Temperature.ResumeLayout(False)
        Me.Tab_Temperature.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
