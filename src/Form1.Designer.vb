<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Altitude = New System.Windows.Forms.TextBox()
        Me.Temperature_offset = New System.Windows.Forms.TextBox()
        Me.Speed = New System.Windows.Forms.TextBox()
        Me.Temperature = New System.Windows.Forms.TextBox()
        Me.Pressure = New System.Windows.Forms.TextBox()
        Me.Density = New System.Windows.Forms.TextBox()
        Me.Speed_of_Sound = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Altitude_unit = New System.Windows.Forms.TextBox()
        Me.Temperature_offset_unit = New System.Windows.Forms.TextBox()
        Me.Speed_unit = New System.Windows.Forms.TextBox()
        Me.Temperature_unit = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Pressure_unit = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Density_unit = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Speed_of_Sound_unit = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Mach_number_unit = New System.Windows.Forms.TextBox()
        Me.Mach_number = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Dynamic_pressure_unit = New System.Windows.Forms.TextBox()
        Me.Dynamic_pressure = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Reynolds_number_unit = New System.Windows.Forms.TextBox()
        Me.Reynolds_number = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Kinematic_viscosity_unit = New System.Windows.Forms.TextBox()
        Me.Kinematic_viscosity = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Density_ratio_unit = New System.Windows.Forms.TextBox()
        Me.Density_ratio = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Dynamic_viscosity_unit = New System.Windows.Forms.TextBox()
        Me.Dynamic_viscosity = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Equivalent_speed_unit = New System.Windows.Forms.TextBox()
        Me.Equivalent_speed = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Flow = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Altitude
        '
        Me.Altitude.Location = New System.Drawing.Point(104, 29)
        Me.Altitude.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Altitude.Name = "Altitude"
        Me.Altitude.Size = New System.Drawing.Size(69, 20)
        Me.Altitude.TabIndex = 5
        Me.Altitude.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Temperature_offset
        '
        Me.Temperature_offset.Location = New System.Drawing.Point(104, 55)
        Me.Temperature_offset.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Temperature_offset.Name = "Temperature_offset"
        Me.Temperature_offset.Size = New System.Drawing.Size(69, 20)
        Me.Temperature_offset.TabIndex = 6
        Me.Temperature_offset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed
        '
        Me.Speed.Location = New System.Drawing.Point(104, 81)
        Me.Speed.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Speed.Name = "Speed"
        Me.Speed.Size = New System.Drawing.Size(69, 20)
        Me.Speed.TabIndex = 7
        Me.Speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Temperature
        '
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Temperature.Location = New System.Drawing.Point(104, 219)
        Me.Temperature.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.ReadOnly = True
        Me.Temperature.Size = New System.Drawing.Size(68, 13)
        Me.Temperature.TabIndex = 8
        Me.Temperature.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Pressure
        '
        Me.Pressure.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pressure.Location = New System.Drawing.Point(104, 238)
        Me.Pressure.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Pressure.Name = "Pressure"
        Me.Pressure.ReadOnly = True
        Me.Pressure.Size = New System.Drawing.Size(68, 13)
        Me.Pressure.TabIndex = 9
        Me.Pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Density
        '
        Me.Density.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Density.Location = New System.Drawing.Point(104, 200)
        Me.Density.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Density.Name = "Density"
        Me.Density.ReadOnly = True
        Me.Density.Size = New System.Drawing.Size(68, 13)
        Me.Density.TabIndex = 10
        Me.Density.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Speed_of_Sound
        '
        Me.Speed_of_Sound.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Speed_of_Sound.Location = New System.Drawing.Point(104, 144)
        Me.Speed_of_Sound.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Speed_of_Sound.Name = "Speed_of_Sound"
        Me.Speed_of_Sound.ReadOnly = True
        Me.Speed_of_Sound.Size = New System.Drawing.Size(68, 13)
        Me.Speed_of_Sound.TabIndex = 11
        Me.Speed_of_Sound.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 32)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Altitude"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(114, 6)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "English"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(74, 6)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(35, 17)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "SI"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Altitude_unit
        '
        Me.Altitude_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Altitude_unit.Location = New System.Drawing.Point(179, 31)
        Me.Altitude_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Altitude_unit.Name = "Altitude_unit"
        Me.Altitude_unit.ReadOnly = True
        Me.Altitude_unit.Size = New System.Drawing.Size(56, 13)
        Me.Altitude_unit.TabIndex = 16
        '
        'Temperature_offset_unit
        '
        Me.Temperature_offset_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Temperature_offset_unit.Location = New System.Drawing.Point(179, 57)
        Me.Temperature_offset_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Temperature_offset_unit.Name = "Temperature_offset_unit"
        Me.Temperature_offset_unit.ReadOnly = True
        Me.Temperature_offset_unit.Size = New System.Drawing.Size(56, 13)
        Me.Temperature_offset_unit.TabIndex = 17
        '
        'Speed_unit
        '
        Me.Speed_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Speed_unit.Location = New System.Drawing.Point(179, 83)
        Me.Speed_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Speed_unit.Name = "Speed_unit"
        Me.Speed_unit.ReadOnly = True
        Me.Speed_unit.Size = New System.Drawing.Size(56, 13)
        Me.Speed_unit.TabIndex = 18
        '
        'Temperature_unit
        '
        Me.Temperature_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Temperature_unit.Location = New System.Drawing.Point(179, 219)
        Me.Temperature_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Temperature_unit.Name = "Temperature_unit"
        Me.Temperature_unit.ReadOnly = True
        Me.Temperature_unit.Size = New System.Drawing.Size(56, 13)
        Me.Temperature_unit.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 57)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Temperature offset"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(62, 83)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Speed"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 219)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Temperature"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(52, 238)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Pressure"
        '
        'Pressure_unit
        '
        Me.Pressure_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Pressure_unit.Location = New System.Drawing.Point(179, 238)
        Me.Pressure_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Pressure_unit.Name = "Pressure_unit"
        Me.Pressure_unit.ReadOnly = True
        Me.Pressure_unit.Size = New System.Drawing.Size(56, 13)
        Me.Pressure_unit.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(58, 200)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 13)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "Density"
        '
        'Density_unit
        '
        Me.Density_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Density_unit.Location = New System.Drawing.Point(179, 200)
        Me.Density_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Density_unit.Name = "Density_unit"
        Me.Density_unit.ReadOnly = True
        Me.Density_unit.Size = New System.Drawing.Size(56, 13)
        Me.Density_unit.TabIndex = 28
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 144)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Speed of sound"
        '
        'Speed_of_Sound_unit
        '
        Me.Speed_of_Sound_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Speed_of_Sound_unit.Location = New System.Drawing.Point(179, 144)
        Me.Speed_of_Sound_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Speed_of_Sound_unit.Name = "Speed_of_Sound_unit"
        Me.Speed_of_Sound_unit.ReadOnly = True
        Me.Speed_of_Sound_unit.Size = New System.Drawing.Size(56, 13)
        Me.Speed_of_Sound_unit.TabIndex = 30
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(28, 163)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 13)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Mach number"
        '
        'Mach_number_unit
        '
        Me.Mach_number_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mach_number_unit.Location = New System.Drawing.Point(179, 163)
        Me.Mach_number_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Mach_number_unit.Name = "Mach_number_unit"
        Me.Mach_number_unit.ReadOnly = True
        Me.Mach_number_unit.Size = New System.Drawing.Size(56, 13)
        Me.Mach_number_unit.TabIndex = 33
        '
        'Mach_number
        '
        Me.Mach_number.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Mach_number.Location = New System.Drawing.Point(104, 163)
        Me.Mach_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Mach_number.Name = "Mach_number"
        Me.Mach_number.ReadOnly = True
        Me.Mach_number.Size = New System.Drawing.Size(68, 13)
        Me.Mach_number.TabIndex = 32
        Me.Mach_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(126, 387)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 46)
        Me.Button1.TabIndex = 35
        Me.Button1.Text = "Compute"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(98, 350)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 12)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "*1976 Standard Atmosphere"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 256)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Dynamic pressure"
        '
        'Dynamic_pressure_unit
        '
        Me.Dynamic_pressure_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dynamic_pressure_unit.Location = New System.Drawing.Point(179, 256)
        Me.Dynamic_pressure_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dynamic_pressure_unit.Name = "Dynamic_pressure_unit"
        Me.Dynamic_pressure_unit.ReadOnly = True
        Me.Dynamic_pressure_unit.Size = New System.Drawing.Size(56, 13)
        Me.Dynamic_pressure_unit.TabIndex = 41
        '
        'Dynamic_pressure
        '
        Me.Dynamic_pressure.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dynamic_pressure.Location = New System.Drawing.Point(104, 256)
        Me.Dynamic_pressure.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dynamic_pressure.Name = "Dynamic_pressure"
        Me.Dynamic_pressure.ReadOnly = True
        Me.Dynamic_pressure.Size = New System.Drawing.Size(68, 13)
        Me.Dynamic_pressure.TabIndex = 40
        Me.Dynamic_pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 313)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 13)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Reynolds number/"
        '
        'Reynolds_number_unit
        '
        Me.Reynolds_number_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Reynolds_number_unit.Location = New System.Drawing.Point(179, 313)
        Me.Reynolds_number_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Reynolds_number_unit.Name = "Reynolds_number_unit"
        Me.Reynolds_number_unit.ReadOnly = True
        Me.Reynolds_number_unit.Size = New System.Drawing.Size(56, 13)
        Me.Reynolds_number_unit.TabIndex = 44
        '
        'Reynolds_number
        '
        Me.Reynolds_number.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Reynolds_number.Location = New System.Drawing.Point(104, 313)
        Me.Reynolds_number.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Reynolds_number.Name = "Reynolds_number"
        Me.Reynolds_number.ReadOnly = True
        Me.Reynolds_number.Size = New System.Drawing.Size(68, 13)
        Me.Reynolds_number.TabIndex = 43
        Me.Reynolds_number.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 326)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 13)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "reference length"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(4, 294)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Kinematic viscosity"
        '
        'Kinematic_viscosity_unit
        '
        Me.Kinematic_viscosity_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Kinematic_viscosity_unit.Location = New System.Drawing.Point(179, 294)
        Me.Kinematic_viscosity_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Kinematic_viscosity_unit.Name = "Kinematic_viscosity_unit"
        Me.Kinematic_viscosity_unit.ReadOnly = True
        Me.Kinematic_viscosity_unit.Size = New System.Drawing.Size(56, 13)
        Me.Kinematic_viscosity_unit.TabIndex = 48
        '
        'Kinematic_viscosity
        '
        Me.Kinematic_viscosity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Kinematic_viscosity.Location = New System.Drawing.Point(104, 294)
        Me.Kinematic_viscosity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Kinematic_viscosity.Name = "Kinematic_viscosity"
        Me.Kinematic_viscosity.ReadOnly = True
        Me.Kinematic_viscosity.Size = New System.Drawing.Size(68, 13)
        Me.Kinematic_viscosity.TabIndex = 47
        Me.Kinematic_viscosity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(31, 181)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 52
        Me.Label15.Text = "Density ratio*"
        '
        'Density_ratio_unit
        '
        Me.Density_ratio_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Density_ratio_unit.Location = New System.Drawing.Point(179, 181)
        Me.Density_ratio_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Density_ratio_unit.Name = "Density_ratio_unit"
        Me.Density_ratio_unit.ReadOnly = True
        Me.Density_ratio_unit.Size = New System.Drawing.Size(56, 13)
        Me.Density_ratio_unit.TabIndex = 51
        '
        'Density_ratio
        '
        Me.Density_ratio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Density_ratio.Location = New System.Drawing.Point(104, 181)
        Me.Density_ratio.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Density_ratio.Name = "Density_ratio"
        Me.Density_ratio.ReadOnly = True
        Me.Density_ratio.Size = New System.Drawing.Size(68, 13)
        Me.Density_ratio.TabIndex = 50
        Me.Density_ratio.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(9, 275)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 55
        Me.Label16.Text = "Dynamic viscosity"
        '
        'Dynamic_viscosity_unit
        '
        Me.Dynamic_viscosity_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dynamic_viscosity_unit.Location = New System.Drawing.Point(179, 275)
        Me.Dynamic_viscosity_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dynamic_viscosity_unit.Name = "Dynamic_viscosity_unit"
        Me.Dynamic_viscosity_unit.ReadOnly = True
        Me.Dynamic_viscosity_unit.Size = New System.Drawing.Size(56, 13)
        Me.Dynamic_viscosity_unit.TabIndex = 54
        '
        'Dynamic_viscosity
        '
        Me.Dynamic_viscosity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Dynamic_viscosity.ImeMode = System.Windows.Forms.ImeMode.Hangul
        Me.Dynamic_viscosity.Location = New System.Drawing.Point(104, 275)
        Me.Dynamic_viscosity.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Dynamic_viscosity.Name = "Dynamic_viscosity"
        Me.Dynamic_viscosity.ReadOnly = True
        Me.Dynamic_viscosity.Size = New System.Drawing.Size(68, 13)
        Me.Dynamic_viscosity.TabIndex = 53
        Me.Dynamic_viscosity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 126)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(93, 13)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Equivalent speed*"
        '
        'Equivalent_speed_unit
        '
        Me.Equivalent_speed_unit.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Equivalent_speed_unit.Location = New System.Drawing.Point(179, 126)
        Me.Equivalent_speed_unit.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Equivalent_speed_unit.Name = "Equivalent_speed_unit"
        Me.Equivalent_speed_unit.ReadOnly = True
        Me.Equivalent_speed_unit.Size = New System.Drawing.Size(56, 13)
        Me.Equivalent_speed_unit.TabIndex = 57
        '
        'Equivalent_speed
        '
        Me.Equivalent_speed.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Equivalent_speed.Location = New System.Drawing.Point(104, 126)
        Me.Equivalent_speed.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Equivalent_speed.Name = "Equivalent_speed"
        Me.Equivalent_speed.ReadOnly = True
        Me.Equivalent_speed.Size = New System.Drawing.Size(68, 13)
        Me.Equivalent_speed.TabIndex = 56
        Me.Equivalent_speed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(46, 361)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 12)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "standard sea level conditions: T=288,15K"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(171, 8)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(41, 13)
        Me.LinkLabel1.TabIndex = 60
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "© JRT"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 382)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 74)
        Me.PictureBox1.TabIndex = 61
        Me.PictureBox1.TabStop = False
        '
        'Flow
        '
        Me.Flow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flow.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Flow.Location = New System.Drawing.Point(104, 107)
        Me.Flow.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Flow.Name = "Flow"
        Me.Flow.ReadOnly = True
        Me.Flow.Size = New System.Drawing.Size(131, 13)
        Me.Flow.TabIndex = 62
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(45, 107)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "Flow type:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(232, 455)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Flow)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Equivalent_speed_unit)
        Me.Controls.Add(Me.Equivalent_speed)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Dynamic_viscosity_unit)
        Me.Controls.Add(Me.Dynamic_viscosity)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Density_ratio_unit)
        Me.Controls.Add(Me.Density_ratio)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Kinematic_viscosity_unit)
        Me.Controls.Add(Me.Kinematic_viscosity)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Reynolds_number_unit)
        Me.Controls.Add(Me.Reynolds_number)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Dynamic_pressure_unit)
        Me.Controls.Add(Me.Dynamic_pressure)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Mach_number_unit)
        Me.Controls.Add(Me.Mach_number)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Speed_of_Sound_unit)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Density_unit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Pressure_unit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Temperature_unit)
        Me.Controls.Add(Me.Speed_unit)
        Me.Controls.Add(Me.Temperature_offset_unit)
        Me.Controls.Add(Me.Altitude_unit)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Speed_of_Sound)
        Me.Controls.Add(Me.Density)
        Me.Controls.Add(Me.Pressure)
        Me.Controls.Add(Me.Temperature)
        Me.Controls.Add(Me.Speed)
        Me.Controls.Add(Me.Temperature_offset)
        Me.Controls.Add(Me.Altitude)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "Form1"
        Me.Text = "Standard Atmosphere Calculator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Altitude As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_offset As System.Windows.Forms.TextBox
    Friend WithEvents Speed As System.Windows.Forms.TextBox
    Friend WithEvents Temperature As System.Windows.Forms.TextBox
    Friend WithEvents Pressure As System.Windows.Forms.TextBox
    Friend WithEvents Density As System.Windows.Forms.TextBox
    Friend WithEvents Speed_of_Sound As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Altitude_unit As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_offset_unit As System.Windows.Forms.TextBox
    Friend WithEvents Speed_unit As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_unit As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Pressure_unit As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Density_unit As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Speed_of_Sound_unit As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Mach_number_unit As System.Windows.Forms.TextBox
    Friend WithEvents Mach_number As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Dynamic_pressure_unit As System.Windows.Forms.TextBox
    Friend WithEvents Dynamic_pressure As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Reynolds_number_unit As System.Windows.Forms.TextBox
    Friend WithEvents Reynolds_number As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Kinematic_viscosity_unit As System.Windows.Forms.TextBox
    Friend WithEvents Kinematic_viscosity As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Density_ratio_unit As System.Windows.Forms.TextBox
    Friend WithEvents Density_ratio As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Dynamic_viscosity_unit As System.Windows.Forms.TextBox
    Friend WithEvents Dynamic_viscosity As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Equivalent_speed_unit As System.Windows.Forms.TextBox
    Friend WithEvents Equivalent_speed As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Flow As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

    End Class
