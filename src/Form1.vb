' Computes standard-atmosphere properties for an altitude, temperature offset and speed typed into
' the form, and shows them in SI or English units. Input_SI or Input_English turns the text boxes
' into SI values held in class fields. Standard_Atmosphere_Computation derives every other field
' from those values, and an Output routine writes them back with unit labels. Flow_analysis then
' classifies the Mach number. The routines must run in that order, since each reads fields set by
' the one before, while the unit radio buttons only reformat the stored fields.
Imports System.Math

Public Class Form1

    'variables
    Dim g As Double
    ''' <summary>
    ''' State shared by all routines, kept in SI units (m, K, Pa, kg/m³, m/sec); only Output_English
    ''' converts to other units.
    ''' </summary>
    Dim R As Double
    Dim gama As Double
    Dim h As Double
    Dim T As Double
    Dim T0 As Double
    Dim Toff As Double
    Dim P As Double
    Dim rho As Double
    Dim rho_ratio As Double
    Dim a As Double
    Dim V As Double
    Dim Ve As Double
    Dim M As Double
    Dim q As Double
    Dim dvis As Double
    Dim kvis As Double
    Dim Re As Double

    Private Property MsgBox As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Altitude.Text = 0
        Temperature_offset.Text = 0
        Speed.Text = 0
        RadioButton2.Checked = True
        Input_SI()
        Standard_Atmosphere_Computation()
        Output_SI()
        Flow_analysis()
    End Sub
    Public Sub Input_SI()
        ' Altitude is capped at 84500 m, and Output_SI writes the capped value back, so entering
        ' 90000 shows 84500.
        If CType(Altitude.Text, Double) > 84500 Then
            h = 84500
        Else
            h = Altitude.Text
        End If
        Toff = CType(Temperature_offset.Text, Double)
        V = CType(Speed.Text, Double)
    End Sub
    Public Sub Input_English()
        ' English input is converted to SI here: feet to metres by dividing by 3.2808399, and a
        ' Rankine offset to kelvin by dividing by 1.8.
        h = CType(Altitude.Text, Double) / 3.2808399
        Toff = CType(Temperature_offset.Text, Double) / 1.8
        V = CType(Speed.Text, Double) / 3.2808399
    End Sub
    Public Sub Standard_Atmosphere_Computation()
        g = 9.80665
        R = 287.053
        gama = 1.405
        ' The offset shifts the whole temperature profile, so sea-level temperature is 288.15 K
        ' plus the offset.
        T0 = Toff + 288.15
        ' Below 11000 m the temperature drops 0.0065 K per metre, so 5000 m gives 288.15 - 32.5 =
        ' 255.65 K. Above 11000 m a constant 216.7 K is used.
        If h < 11000.0 Then
            T = T0 - 0.0065 * h
        Else
            T = 216.7
        End If
        If h < 11000.0 Then
            ' Exponent g/R/0.0065 ≈ 5.256.
            P = 101325 * (1 - (0.0065 * h / T0)) ^ (g / R / 0.0065)
        Else
            ' In this isothermal layer, pressure decays exponentially from 22632 Pa at 11000 m.
            P = 22632 * E ^ (-g * (h - 11000) / R / 216.7)
        End If
        ' At sea level with zero offset, density is set to the reference 1.225 kg/m³, which makes
        ' the density ratio exactly 1.
        If h = 0 And CType(Temperature_offset.Text, Double) = 0 Then
            rho = 1.225
        Else
            rho = P / R / T
        End If

        rho_ratio = rho / 1.225
        ' Speed of sound is sqrt(gama R T); at 288.15 K this gives about 340.9 m/sec.
        a = (gama * R * T) ^ 0.5
        M = V / a
        q = rho / 2 * V ^ 2
        ' Sutherland's law gives the dynamic viscosity of air from temperature alone.
        dvis = 0.000001458 * T ^ 1.5 / (T + 110.4)
        kvis = dvis / rho
        Ve = V * (rho_ratio ^ 0.5)
        ' Reynolds number per unit length (one metre); multiply by a body length to get the full
        ' value.
        Re = V / kvis
    End Sub
    Public Sub Output_SI()
        ' A digits argument of -1 uses the regional default number of decimal places.
        Altitude.Text = FormatNumber(h, -1)
        Speed.Text = FormatNumber(V, 3)
        Temperature.Text = FormatNumber(T, -1)
        Temperature_offset.Text = FormatNumber(Toff, -1)
        Pressure.Text = FormatNumber(P, -1)
        Density.Text = FormatNumber(rho, 5)
        Density_ratio.Text = FormatNumber(rho_ratio, 4)
        Speed_of_Sound.Text = FormatNumber(a, 3)
        Mach_number.Text = FormatNumber(M, 4)
        Dynamic_pressure.Text = FormatNumber(q, -1)
        Dynamic_viscosity.Text = FormatNumber(dvis, 9)
        Kinematic_viscosity.Text = FormatNumber(kvis, 9)
        Equivalent_speed.Text = FormatNumber(Ve, 3)
        Reynolds_number.Text = FormatNumber(Re, 0)
        Altitude_unit.Text = "m"
        Temperature_offset_unit.Text = "K"
        Temperature_unit.Text = "K"
        Pressure_unit.Text = "N/m" + ChrW(178)
        Density_unit.Text = "kg/m" + ChrW(179)
        Speed_of_Sound_unit.Text = "m/sec"
        Speed_unit.Text = "m/sec"
        Dynamic_pressure_unit.Text = "N/m" + ChrW(178)
        Dynamic_viscosity_unit.Text = "N sec/m" + ChrW(178)
        Kinematic_viscosity_unit.Text = "m" + ChrW(178) + "/sec"
        Equivalent_speed_unit.Text = "m/sec"
        Reynolds_number_unit.Text = "Re/1m"

    End Sub
    Public Sub Output_English()
        Altitude.Text = FormatNumber(h * 3.2808399, -1)
        Speed.Text = FormatNumber(V * 3.2808399, 3)
        Temperature.Text = FormatNumber(T * 1.8, -1)
        Temperature_offset.Text = FormatNumber(Toff * 1.8, -1)
        Pressure.Text = FormatNumber(P * 0.020885434, -1)
        Density.Text = FormatNumber(rho * 0.0019403203, 5)
        Density_ratio.Text = FormatNumber(rho_ratio, 4)
        Speed_of_Sound.Text = FormatNumber(a * 3.2808399, 3)
        Mach_number.Text = FormatNumber(M, 4)
        Dynamic_pressure.Text = FormatNumber(q * 0.020885434, -1)
        Dynamic_viscosity.Text = FormatNumber(dvis * 0.020885434, 9)
        Kinematic_viscosity.Text = FormatNumber(kvis * 10.76391, 9)
        Equivalent_speed.Text = FormatNumber(Ve * 3.2808399, 3)
        ' Dividing the per-metre Reynolds number by feet per metre gives the value per foot.
        Reynolds_number.Text = FormatNumber(Re / 3.2808399, 0)
        Altitude_unit.Text = "ft"
        Temperature_offset_unit.Text = "R"
        Temperature_unit.Text = "R"
        Pressure_unit.Text = "lb/ft" + ChrW(178)
        Density_unit.Text = "sl/ft" + ChrW(179)
        Speed_of_Sound_unit.Text = "ft/sec"
        Speed_unit.Text = "ft/sec"
        Dynamic_pressure_unit.Text = "lb/ft" + ChrW(178)
        Dynamic_viscosity_unit.Text = "lb sec/ft" + ChrW(178)
        Kinematic_viscosity_unit.Text = "ft" + ChrW(178) + "/sec"
        Equivalent_speed_unit.Text = "ft/sec"
        Reynolds_number_unit.Text = "Re/1ft"
    End Sub
    Public Sub Flow_analysis()
        ' The Mach ranges do not overlap, so at most one of these assignments takes effect.
        If M > 3 Then Flow.Text = "hypersonic"
        If 1.2 < M And M < 3 Then Flow.Text = "supersonic"
        If 1 < M And M < 1.2 Then Flow.Text = "transonic/supersonic"
        If 0.8 < M And M < 1 Then Flow.Text = "transonic"
        If 0.3 < M And M < 0.8 Then Flow.Text = "compressible"
        If M < 0.3 Then Flow.Text = "incompressible"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' This call reads Temperature_offset.Text, so non-numeric text there already raises
            ' the exception reported below.
            Standard_Atmosphere_Computation()
            ' The checked radio button decides which units the text boxes are read in;
            ' RadioButton1 means English units.
            If RadioButton1.Checked Then
                Input_English()
                Standard_Atmosphere_Computation()
                Output_English()
                Flow_analysis()
                Return
            End If
            Input_SI()
            Standard_Atmosphere_Computation()
            Output_SI()
            Flow_analysis()
        Catch
            MessageBox.Show("Please insert numbers only")
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://en.aerocalc.example")
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Switching units only redisplays the stored SI fields, so the boxes then hold values in
        ' the new units for the next calculation.
        Output_SI()

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Output_English()
    End Sub
End Class
