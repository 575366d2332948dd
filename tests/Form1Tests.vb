Imports System.Globalization
Imports System.Threading
Imports Xunit

''' <summary>
''' Drives Form1 as a user would: shows it, types into its text boxes, clicks, and reads what it shows.
''' </summary>
Public Class Form1Tests

    Private Shared Function Open() As Form1
        ' The expected strings use a comma as group separator and a dot as decimal mark, as the
        ' invariant culture formats them, so under any other current culture they would not match.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Dim form As New Form1()
        ' Showing the form makes its controls visible, which PerformClick on the button and radio
        ' buttons needs before it raises Click.
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Writes all three inputs before the click, so one click computes from a full set. Controls
    ''' are looked up by name among the form's direct children only; a name not found gives Nothing
    ''' and the call throws.
    ''' </summary>
    Private Shared Sub Compute(form As Form1, altitude As String, offset As String, speed As String)
        form.Controls("Altitude").Text = altitude
        form.Controls("Temperature_offset").Text = offset
        form.Controls("Speed").Text = speed
        CType(form.Controls("Button1"), Button).PerformClick()
    End Sub

    Private Shared Function Shown(form As Form1, name As String) As String
        Return form.Controls(name).Text
    End Function

    <Fact>
    Public Sub Start_shows_sea_level_in_SI()
        ' Each test builds a fresh form and disposes it at the end of the Using block, so no state
        ' carries from one test to the next.
        Using form = Open()
            ' No click happens here: SI (RadioButton2) is the starting choice and the sea-level
            ' values are already shown.
            Assert.True(CType(form.Controls("RadioButton2"), RadioButton).Checked)
            Assert.Equal("288.15", Shown(form, "Temperature"))
            Assert.Equal("101,325.00", Shown(form, "Pressure"))
            Assert.Equal("1.22500", Shown(form, "Density"))
            Assert.Equal("1.0000", Shown(form, "Density_ratio"))
            Assert.Equal("340.901", Shown(form, "Speed_of_Sound"))
            Assert.Equal("incompressible", Shown(form, "Flow"))
        End Using
    End Sub

    <Fact>
    Public Sub Compute_in_SI()
        Using form = Open()
            Compute(form, "20000", "0", "250")
            Assert.Equal("216.70", Shown(form, "Temperature"))
            Assert.Equal("5,476.66", Shown(form, "Pressure"))
            Assert.Equal("0.8457", Shown(form, "Mach_number"))
            Assert.Equal("1,547,996", Shown(form, "Reynolds_number"))
            Assert.Equal("transonic", Shown(form, "Flow"))
        End Using
    End Sub

    <Fact>
    Public Sub Compute_in_English_units()
        Using form = Open()
            ' Choosing English before computing makes the same inputs read as feet, so 820.21 here
            ' is 250 × 3.28084, the speed of the SI test.
            CType(form.Controls("RadioButton1"), RadioButton).PerformClick()
            Compute(form, "30000", "0", "820.21")
            ' 411.69 is 228.72 K × 1.8, the temperature at 30000 ft (9144 m).
            Assert.Equal("411.69", Shown(form, "Temperature"))
            Assert.Equal("628.43", Shown(form, "Pressure"))
            Assert.Equal("0.8231", Shown(form, "Mach_number"))
            Assert.Equal("2,348,364", Shown(form, "Reynolds_number"))
            Assert.Equal("lb/ft" & ChrW(178), Shown(form, "Pressure_unit"))
        End Using
    End Sub

    <Fact>
    Public Sub Switching_units_shows_the_stored_values_converted()
        Using form = Open()
            Compute(form, "20000", "0", "250")
            CType(form.Controls("RadioButton1"), RadioButton).PerformClick()
            ' 20000 × 3.28084 = 65616.8 and 216.70 × 1.8 = 390.06; switching back must give
            ' exactly 20,000.00 and 216.70 again.
            Assert.Equal("65,616.80", Shown(form, "Altitude"))
            Assert.Equal("390.06", Shown(form, "Temperature"))
            Assert.Equal("ft", Shown(form, "Altitude_unit"))
            Assert.Equal("Re/1ft", Shown(form, "Reynolds_number_unit"))
            CType(form.Controls("RadioButton2"), RadioButton).PerformClick()
            Assert.Equal("20,000.00", Shown(form, "Altitude"))
            Assert.Equal("216.70", Shown(form, "Temperature"))
            Assert.Equal("m", Shown(form, "Altitude_unit"))
            Assert.Equal("Re/1m", Shown(form, "Reynolds_number_unit"))
        End Using
    End Sub

    <Theory>
    <InlineData("abc")>
    <InlineData("")>
    Public Sub A_non_number_brings_the_message_and_the_program_goes_on(typed As String)
        Using form = Open()
            CType(form.Controls("RadioButton1"), RadioButton).PerformClick()
            Compute(form, "30000", "0", "820.21")
            Dim message As String = Nothing
            ' A Forms timer ticks through the message loop, which the modal message box keeps
            ' running, so Tick fires while the click below is still blocked and closes the box;
            ' without it the test would hang.
            Dim closer As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    ' Any open form other than the one under test is taken to be the message box.
                    For Each box As Form In Application.OpenForms
                        If box IsNot form Then
                            ' Mono's message box draws its text itself and keeps it in this field.
                            message = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
                            box.Close()
                            ' Stopped at once so a later tick cannot close some other form.
                            closer.Stop()
                            Exit For
                        End If
                    Next
                End Sub
            closer.Start()
            ' Returns only after the timer has read and closed the message box, so message is set
            ' by the next line.
            Compute(form, typed, "0", "820.21")
            Assert.Contains("Please insert numbers only", message)
            ' The English outputs stay as they were.
            Assert.Equal("2,348,364", Shown(form, "Reynolds_number"))
            ' A valid input afterwards still computes, showing the form went on working after the
            ' message.
            Compute(form, "30000", "0", "820.21")
            Assert.Equal("411.69", Shown(form, "Temperature"))
        End Using
    End Sub

    ''' <summary>
    ''' Below 11000 m the offset adds to 288.15 − 0.0065 × altitude (10999 gives 216.66, or 221.66
    ''' with +5); at 11000 the +5 offset no longer shows and 216.70 is displayed.
    ''' </summary>
    <Theory>
    <InlineData("10999", "5", "221.66", "23,313.29")>
    <InlineData("10999", "0", "216.66", "22,635.62")>
    <InlineData("11000", "5", "216.70", "22,632.00")>
    Public Sub Temperature_and_pressure_change_law_at_11000_m(altitude As String, offset As String, temperature As String, pressure As String)
        Using form = Open()
            Compute(form, altitude, offset, "0")
            Assert.Equal(temperature, Shown(form, "Temperature"))
            Assert.Equal(pressure, Shown(form, "Pressure"))
        End Using
    End Sub

    <Fact>
    Public Sub Only_SI_altitude_is_capped_at_84500_m()
        Using form = Open()
            ' 90000 m is shown as 84,500.00, while 300000 ft (about 91440 m) is left as typed.
            Compute(form, "90000", "0", "0")
            Assert.Equal("84,500.00", Shown(form, "Altitude"))
            Assert.Equal("0.21", Shown(form, "Pressure"))
            CType(form.Controls("RadioButton1"), RadioButton).PerformClick()
            Compute(form, "300000", "0", "0")
            Assert.Equal("300,000.00", Shown(form, "Altitude"))
        End Using
    End Sub

    <Fact>
    Public Sub Density_follows_the_gas_law_with_an_offset_at_sea_level()
        Using form = Open()
            ' With +10 K the pressure stays 101325, so density falls by 288.15/298.15: 1.22500 ×
            ' 0.96646 = 1.18391, shown as ratio 0.9665.
            Compute(form, "0", "10", "0")
            Assert.Equal("298.15", Shown(form, "Temperature"))
            Assert.Equal("1.18391", Shown(form, "Density"))
            Assert.Equal("0.9665", Shown(form, "Density_ratio"))
        End Using
    End Sub

    ''' <summary>
    ''' Sea-level Mach numbers are speed / 340.901: 0.147, 0.587, 0.880, 1.115, 2.053 and 3.227 for
    ''' these six rows.
    ''' </summary>
    <Theory>
    <InlineData("50", "incompressible")>
    <InlineData("200", "compressible")>
    <InlineData("300", "transonic")>
    <InlineData("380", "transonic/supersonic")>
    <InlineData("700", "supersonic")>
    <InlineData("1100", "hypersonic")>
    Public Sub Flow_type_follows_the_Mach_number(speed As String, flow As String)
        Using form = Open()
            Compute(form, "0", "0", speed)
            Assert.Equal(flow, Shown(form, "Flow"))
        End Using
    End Sub
End Class
