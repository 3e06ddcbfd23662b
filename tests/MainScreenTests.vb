''' <summary>
''' Drives the main screen as a user would, then checks what it shows and which device calls it
''' makes. Most tests call Device first, so the device has its battery values and an empty call log
''' before the form asks it anything. They then click icons and OK buttons through Click or
''' PerformClick and assert on labels, panels, timers and log lines. Some tests use the shared
''' default instances in MyProject.Forms, so a form they leave open or hidden carries into later
''' tests; others build their own Form1 and dispose of it.
''' </summary>
Public Class MainScreenTests

    <Fact>
    Public Sub Start_opens_the_main_screen_with_its_icons()
        Dim app As New MyApplication
        ' OnCreateMainForm and MainForm are non-public, so reflection runs the program's own
        ' startup step and reads which form it chose.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.Same(MyProject.Forms.Form1, main)
        main.Show()
        Assert.Equal("BrariVio PocketPC Utils", main.Text)
        Dim icons = main.Controls.OfType(Of PictureBox)().ToArray()
        ' Seven picture boxes are expected directly on the main screen, each visible and with an
        ' image; a failing assertion names the icon.
        Assert.Equal(7, icons.Length)
        Assert.All(icons, Sub(icon) Assert.True(icon.Visible AndAlso icon.Image IsNot Nothing, icon.Name))
    End Sub

    <Fact>
    Public Sub Shortcuts_icon_hides_the_main_screen_and_opens_the_shortcuts()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        Click(main.PictureBoxshortcuts)
        ' Shortcuts replaces the main screen rather than opening over it, so both visibilities are
        ' checked.
        Assert.False(main.Visible)
        Assert.True(MyProject.Forms.shortcuts.Visible)
        Assert.Equal("Windows Mobile shortcuts", MyProject.Forms.shortcuts.Text)
    End Sub

    <Fact>
    Public Sub Help_opens_the_help_screen()
        Using main As New Form1
            main.MenuItem1.PerformClick()
        End Using
        ' The help screen is a default instance, so it stays open after this Form1 is disposed; it
        ' is closed here to keep it out of later tests.
        Assert.True(MyProject.Forms.formhelp.Visible)
        MyProject.Forms.formhelp.Close()
    End Sub

    <Fact>
    Public Sub Exit_ends_the_program()
        Dim main As Form1 = MyProject.Forms.Form1
        main.Show()
        MyProject.Forms.shortcuts.Show()
        main.MenuItem2.PerformClick()
        ' Exit disposes of the main screen and closes every other open form, including the
        ' shortcuts shown above.
        Assert.True(main.IsDisposed)
        Assert.Empty(Application.OpenForms)
        ' Takes the quit message that Exit leaves, so that later tests' message boxes wait.
        Application.DoEvents()
    End Sub

    <Theory>
    <InlineData("PictureBoxSb", "0x100000")>
    <InlineData("PictureBoxOff", "0x20000")>
    <InlineData("PictureBoxReboot", "0x800000")>
    Public Sub Power_icons_set_the_device_power_state(ByVal icon As String, ByVal state As String)
        ' No battery is needed, only the log. Each power icon must make exactly one
        ' SetSystemPowerState call, with its own state value and the shared 0x1000 option.
        Dim log As String = Device(Nothing)
        Using main As New Form1
            Click(main.Controls(icon))
        End Using
        Assert.Equal({"SetSystemPowerState(NULL, " & state & ", 0x1000)"}, IO.File.ReadAllLines(log))
    End Sub

    <Theory>
    <InlineData("ACLineStatus=1 BatteryFlag=8 BatteryCurrent=350", "On AC", "Charging at 350 milliamperes", "", "")>
    <InlineData("ACLineStatus=0 BatteryFlag=2 BatteryLifePercent=76 BatteryLifeTime=5580 BatteryCurrent=-250 BatteryTemperature=415",
                "Charge left : 76 %", "Est time left : 1 h 33 m", "Batt temp : 41.5 c / 106.7 f", "Discharging at : 250 milliamperes")>
    <InlineData(Nothing, "Not Supported", "", "", "")>
    Public Sub Battery_icon_shows_the_battery_until_OK(ByVal battery As String, ByVal line1 As String, ByVal line2 As String, ByVal line3 As String, ByVal line4 As String)
        Device(battery)
        Using main As New Form1
            main.Show()
            Click(main.PictureBoxBattery)
            ' In the second case, 5580 seconds reads 1 h 33 m, 415 tenths reads 41.5 c, and a
            ' current of -250 reads as discharging at 250. With no battery file the device call
            ' fails, and only Not Supported shows.
            Assert.Equal({line1, line2, line3, line4}, {main.labelbatt1.Text, main.labelbatt2.Text, main.labelbatt3.Text, main.labelbatt4.Text})
            Assert.True(main.Panel1.Visible)
            ' The icon stays disabled while the panel is up. OK (Button1) hides the panel, clears
            ' all four labels and re-enables the icon.
            Assert.False(main.PictureBoxBattery.Enabled)
            Click(main.Button1)
            Assert.False(main.Panel1.Visible)
            Assert.Equal("", main.labelbatt1.Text & main.labelbatt2.Text & main.labelbatt3.Text & main.labelbatt4.Text)
            Assert.True(main.PictureBoxBattery.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Memory_icon_shows_this_machines_memory()
        ' MemTotal in /proc/meminfo is given in kB, as the second space-separated field.
        Dim total_kb As Long = IO.File.ReadAllLines("/proc/meminfo").First(Function(line) line.StartsWith("MemTotal:")).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)(1)
        ' The device reports memory in 32 bits.
        Dim total_mb As Long = Math.Min(total_kb * 1024, UInteger.MaxValue) \ 1048576
        Using main As New Form1
            main.Show()
            Click(main.PictureBoxMemory)
            Assert.Matches("^Current memory used : ([0-9]|[1-9][0-9]|100) %$", main.labelbatt1.Text)
            Assert.Equal("Memroy available : " & total_mb & " MB", main.labelbatt2.Text)
            Dim free = Text.RegularExpressions.Regex.Match(main.labelbatt3.Text, "^Memory free : ([0-9]+) MB$")
            Assert.True(free.Success, main.labelbatt3.Text)
            ' Free memory must be at least 1 MB and no more than the total.
            Assert.InRange(CLng(free.Groups(1).Value), 1, total_mb)
        End Using
    End Sub

    ''' <summary>Opens the heat sensor settings, picks one and presses OK.</summary>
    Private Sub SetHeatSensor(ByVal main As Form1, ByVal setting As String)
        ' PictureBoxheat opens the settings panel; the radio button is found by name in Panel6,
        ' and Button3 is the OK that applies it.
        Click(main.PictureBoxheat)
        CType(main.Panel6.Controls(setting), RadioButton).Checked = True
        Click(main.Button3)
    End Sub

    <Theory>
    <InlineData("RadioButtonwarm", "BatteryTemperature=300", "OK")>
    <InlineData("RadioButtonwarm", "BatteryTemperature=420", "Warm")>
    <InlineData("RadioButtonhot", "BatteryTemperature=460", "Hot")>
    <InlineData("RadioButtonhot", Nothing, "Not supported")>
    Public Sub Heat_sensor_OK_shows_the_battery_heat(ByVal setting As String, ByVal battery As String, ByVal heat As String)
        Device(battery)
        Using main As New Form1
            main.Show()
            SetHeatSensor(main, setting)
            ' Temperatures are in tenths of a degree: 300 is 30.0 and still OK under the warm
            ' setting, 420 is Warm, 460 is Hot, and a failed reading gives Not supported. In every
            ' case the settings panel closes and the check timer runs.
            Assert.Equal(heat, main.Labelheat.Text)
            Assert.False(main.Panel5.Visible)
            Assert.True(main.Timerheat.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Heat_sensor_do_not_set_stops_the_sensor()
        Device("BatteryTemperature=420")
        Using main As New Form1
            main.Show()
            SetHeatSensor(main, "RadioButtonwarm")
            ' The second setting replaces the first; Not set resets the label and stops the timer.
            SetHeatSensor(main, "RadioButtonnotset")
            Assert.Equal("Not set", main.Labelheat.Text)
            Assert.False(main.Timerheat.Enabled)
        End Using
    End Sub

    <Theory>
    <InlineData("RadioButtonwarm", "BatteryTemperature=420", "Your battery is getting warm !", "PlaySound(\windows\alarm1, 0x9)")>
    <InlineData("RadioButtonwarm", "BatteryTemperature=450", "Your battery is getting hot !!", "PlaySound(\windows\alarm1, 0x9)")>
    <InlineData("RadioButtonhot", "BatteryTemperature=450", "Your battery is getting hot !!", "PlaySound(\windows\alarm2, 0x9)")>
    <InlineData("RadioButtonhot", "BatteryTemperature=449", Nothing, Nothing)>
    Public Sub Heat_alarm_sounds_at_its_threshold_until_OK(ByVal setting As String, ByVal battery As String, ByVal warning As String, ByVal sound As String)
        Dim log As String = Device(battery)
        Using main As New Form1
            main.Show()
            SetHeatSensor(main, setting)
            ' OnTick is raised directly, so the check runs now instead of after the timer's
            ' interval.
            GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main.Timerheat, New Object() {EventArgs.Empty})
            ' Under the hot setting, 449 (44.9) stays silent and 450 sounds the alarm. Under warm,
            ' 420 already warns, and 450 gives the hot message with the warm setting's sound.
            If warning Is Nothing Then
                Assert.False(main.Panel7.Visible)
                Assert.True(main.Timerheat.Enabled)
                Assert.Empty(IO.File.ReadAllLines(log))
            Else
                Assert.True(main.Panel7.Visible)
                Assert.Equal(warning, main.Labelwarning.Text)
                ' The timer is stopped while the warning shows. OK (Button4) hides it, restarts
                ' the timer at 15000 ms and stops the sound, so the log holds the sound and then
                ' its stop.
                Assert.False(main.Timerheat.Enabled)
                Click(main.Button4)
                Assert.False(main.Panel7.Visible)
                Assert.Equal(15000, main.Timerheat.Interval)
                Assert.True(main.Timerheat.Enabled)
                Assert.Equal({sound, "PlaySound(NULL, 0x1) stops the sound"}, IO.File.ReadAllLines(log))
            End If
        End Using
    End Sub

End Class
