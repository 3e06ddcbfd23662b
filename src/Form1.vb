' Drives a handheld power and status screen: picture-box taps either request a system power-state
' change or open an overlay panel filled from shared battery, memory and temperature values. Each
' calc_ routine must run before the labels read the fields it fills, such as mem_perc, batt_onac
' or temp_read. The heat monitor is a loop: the settings panel picks a mode in heatsensor and
' starts Timerheat, and each tick compares temp_read against 40 and 45 and raises the warning
' panel. The warning's dismiss button then restarts the timer with a longer interval.
Imports System.Runtime.InteropServices.Marshal
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each of the three power handlers passes the same first and last arguments and differs only
    ''' in the requested state value.
    ''' </summary>
    Private Sub PictureBoxReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxReboot.Click

        SetSystemPowerState(Nothing, 8388608, 4096)

    End Sub

    Private Sub PictureBoxOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxOff.Click

        SetSystemPowerState(Nothing, 131072, 4096)

    End Sub

    Private Sub PictureBoxSb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxSb.Click

        SetSystemPowerState(Nothing, 1048576, 4096)

    End Sub

    Private Sub PictureBoxmemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxMemory.Click

        ' Centers Panel1 horizontally, 50 pixels from the top; for a 240-wide form and a 200-wide
        ' panel the left edge is (240-200)/2 = 20.
        Panel1.Location = New System.Drawing.Point((Me.Width - Panel1.Width) / 2, 50)
        Panel1.Visible = True
        Panel1.BringToFront()
        Panel1.Location = New System.Drawing.Point((Me.Width - Panel1.Width) / 2, 50)
        ' Stays disabled until Button1 closes the panel, so a second tap cannot refill the open
        ' panel.
        PictureBoxMemory.Enabled = False
        labelpaneltitle.Text = "Memory Stats"

        ' calc_mem has to run first because the three labels below read mem_perc, mem_total and
        ' mem_avail after it.
        calc_mem()
        labelbatt1.Text = "Current memory used : " & mem_perc.ToString & " %"
        labelbatt2.Text = "Memroy available : " & mem_total
        labelbatt3.Text = "Memory free : " & mem_avail

    End Sub
    Private Sub PictureBoxBattery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxBattery.Click

        Panel1.Location = New System.Drawing.Point((Me.Width - Panel1.Width) / 2, 50)
        Panel1.Visible = True
        Panel1.BringToFront()

        labelpaneltitle.Text = "Based on current power consumption"

        labelbatt1.Text = "Calculating.."
        ' Forces the pending repaint now so "Calculating.." is on screen before calc_battlifeleft
        ' runs on the UI thread.
        Me.Update()
        PictureBoxBattery.Enabled = False
        batt_snaps = 10
        calc_battlifeleft()

        ' batt_calccall decides the outcome: True leads into the AC branches below, False leaves
        ' only "Not Supported".
        If batt_calccall = True Then


            ' batt_onac is handled as 1 on AC, 255 unknown and 0 on battery; any other value
            ' leaves labelbatt1 showing "Calculating..".
            If batt_onac = 1 Then
                labelbatt1.Text = "On AC"
                ' Only status 8 and 1 produce text; any other status leaves labelbatt2 empty.
                If batt_status = 8 Then
                    labelbatt2.Text = "Charging at " & batt_chargerate.ToString & " milliamperes"
                End If
                If batt_status = 1 Then
                    labelbatt2.Text = "Battery charged"
                End If
            Else
                If batt_onac = 255 Then
                    labelbatt1.Text = "AC status unknown"
                Else
                    If batt_onac = 0 Then

                        labelbatt1.Text = "Charge left : " & batt_percleft.ToString & " %"
                        ' The percentage line is written first, and 255 then overwrites it with
                        ' "Unknown".
                        If batt_percleft = 255 Then
                            labelbatt1.Text = "Charge left : Unknown"
                        End If
                        labelbatt2.Text = "Est time left : " & batt_hrsleft.ToString & " h " & batt_minsleft.ToString & " m"
                        ' The hours and minutes text is replaced whenever the lifetime holds the
                        ' maximum unsigned value.
                        If batt_lifetime = UInteger.MaxValue Then
                            labelbatt2.Text = "Est time left : Unknown"
                        End If

                        ' Converts Celsius to Fahrenheit; 30 c gives 30 * 1.8 + 32 = 86 f.
                        labelbatt3.Text = "Batt temp : " & batt_temp.ToString & " c / " & ((batt_temp * 1.8) + 32).ToString & " f"
                        ' Math.Abs drops the sign, so a rate of -250 prints as 250.
                        labelbatt4.Text = "Discharging at : " & (Math.Abs(batt_chargerate)).ToString & " milliamperes"

                    End If
                End If

            End If

        End If

        If batt_calccall = False Then
            labelbatt1.Text = "Not Supported"
        End If
    End Sub

    ''' <summary>
    ''' Closes the overlay by clearing all five labels, re-enabling the two picture boxes the memory
    ''' and battery handlers disabled, and parking Panel1 at a fixed spot.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        labelbatt1.Text = ""
        labelbatt2.Text = ""
        labelbatt3.Text = ""
        labelbatt4.Text = ""
        labelpaneltitle.Text = ""
        Panel1.Visible = False
        PictureBoxBattery.Enabled = True
        PictureBoxMemory.Enabled = True
        Panel1.Location = New System.Drawing.Point(198, 253)
    End Sub

    ''' <summary>
    ''' Exits the whole application rather than only closing this form.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Application.Exit()
    End Sub

    Private Sub PictureBoxheat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxheat.Click

        Panel5.Location = New System.Drawing.Point((Me.Width - Panel5.Width) / 2, 50)
        Panel5.Visible = True
        Panel5.BringToFront()

    End Sub

    ''' <summary>
    ''' Applies the heat settings: the checked radio button sets heatsensor (0 off, 1 warn at 40, 2
    ''' warn at 45) and turns Timerheat off or on.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Panel5.Visible = False
        Panel5.Location = New System.Drawing.Point(220, 50)
        If RadioButtonnotset.Checked = True Then
            Labelheat.Text = "Not set"
            Labelheat.ForeColor = Color.White
            heatsensor = 0
            Timerheat.Enabled = False
        End If
        If RadioButtonwarm.Checked = True Then
            heatsensor = 1
            calc_temp()
            Timerheat.Enabled = True
        End If
        If RadioButtonhot.Checked = True Then
            heatsensor = 2
            Timerheat.Enabled = True
        End If
        If RadioButtonnotset.Checked = False Then
            calc_temp()
            ' Bands are below 40 OK, 40 up to 45 Warm, 45 and up Hot; a reading of 42 shows Warm
            ' in orange.
            If temp_read < 40 Then
                Labelheat.Text = "OK"
                Labelheat.ForeColor = Color.Lime
            End If
            If temp_read >= 40 And temp_read < 45 Then
                Labelheat.Text = "Warm"
                Labelheat.ForeColor = Color.Orange
            End If
            If temp_read >= 45 Then
                Labelheat.Text = "Hot"
                Labelheat.ForeColor = Color.Red
            End If

            ' Checked last, so a reading of exactly 1 replaces the "OK" text just set while
            ' keeping the lime color.
            If temp_read = 1 Then
                Labelheat.Text = "Not supported"
            End If

            ' Resets the interval to 5 seconds, undoing any growth added by Button4.
            Timerheat.Interval = 5000

        End If
        Panel5.Visible = False
    End Sub

    ''' <summary>
    ''' Polls the temperature every interval; only modes 1 and 2 act on the reading.
    ''' </summary>
    Private Sub Timerheat_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerheat.Tick

        calc_temp()


        If heatsensor = 1 Then
            If temp_read >= 40 Then
                Me.Show()
                Panel7.Location = New System.Drawing.Point((Me.Width - Panel7.Width) / 2, 50)
                Panel7.Visible = True
                Panel7.BringToFront()
                Labelwarning.Text = "Your battery is getting warm !"
                If temp_read >= 45 Then
                    Labelwarning.Text = "Your battery is getting hot !!"
                End If

                PlaySound("\windows\alarm1", Nothing, 9)
                ' Stops polling after one alarm so it does not repeat; only Button4 or Button3
                ' restart the timer.
                Timerheat.Enabled = False

            End If
        End If

        If heatsensor = 2 Then
            If temp_read >= 45 Then
                Me.Show()
                Panel7.Location = New System.Drawing.Point((Me.Width - Panel7.Width) / 2, 50)
                Panel7.Visible = True
                Panel7.BringToFront()
                Labelwarning.Text = "Your battery is getting hot !!"
                PlaySound("\windows\alarm2", Nothing, 9)
                Timerheat.Enabled = False

            End If
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        ' Passing no sound name makes PlaySound stop the alarm started by the tick handler.
        PlaySound(Nothing, Nothing, 1)
        Panel7.Visible = False
        Panel7.Location = New System.Drawing.Point(225, 187)
        ' Each dismissal adds 10 seconds: 5000 becomes 15000, then 25000, until Button3 sets it
        ' back.
        Timerheat.Interval = Timerheat.Interval + 10000
        Timerheat.Enabled = True
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        formhelp.Show()
    End Sub

    Private Sub PictureBoxshortcuts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBoxshortcuts.Click

        ' This form comes back with the shortcuts screen's Back, or when the heat alarm fires.
        Me.Hide()
        shortcuts.Show()

    End Sub

End Class
