''' <summary>
''' The Pocket PC's coredll.dll calls, and the values that Form1 reads after them.
''' </summary>
Module Module1

    ' Set by Form1 before calc_battlifeleft: how many readings the charge rate is averaged over.
    Public batt_snaps As Integer
    ''' <summary>
    ''' False while calc_battlifeleft runs and after any failed reading, and True only once all
    ''' batt_snaps readings succeed; the other batt_ values are fresh only when it is True.
    ''' </summary>
    Public batt_calccall As Boolean
    Public batt_onac As Integer
    Public batt_status As Integer
    Public batt_chargerate As Integer
    Public batt_percleft As Integer
    ''' <summary>
    ''' Seconds of battery life left, as the device reports them; batt_hrsleft and batt_minsleft
    ''' split this into whole hours and the leftover whole minutes.
    ''' </summary>
    Public batt_lifetime As UInteger
    Public batt_hrsleft As UInteger
    Public batt_minsleft As UInteger
    Public batt_temp As Double
    ' 1 when the device gives no reading.
    Public temp_read As Double
    ' 0 not set, 1 warm, 2 hot.
    Public heatsensor As Integer
    ''' <summary>
    ''' Set by calc_mem: the memory load as a percentage, and total and available physical memory as
    ''' whole-megabyte text.
    ''' </summary>
    Public mem_perc As Integer
    Public mem_total As String
    Public mem_avail As String

    ''' <summary>
    ''' Fields are laid out in declared order so the native call fills them by position; dwLength
    ''' must hold the structure's size before the call.
    ''' </summary>
    Private Structure MEMORYSTATUS
        Public dwLength As UInteger
        Public dwMemoryLoad As UInteger
        Public dwTotalPhys As UInteger
        Public dwAvailPhys As UInteger
        Public dwTotalPageFile As UInteger
        Public dwAvailPageFile As UInteger
        Public dwTotalVirtual As UInteger
        Public dwAvailVirtual As UInteger
    End Structure

    ''' <summary>
    ''' Filled by GetSystemPowerStatusEx2 in field order; the Reserved bytes keep the later fields
    ''' at their native offsets.
    ''' </summary>
    Private Structure SYSTEM_POWER_STATUS_EX2
        Public ACLineStatus As Byte
        Public BatteryFlag As Byte
        Public BatteryLifePercent As Byte
        Public Reserved1 As Byte
        Public BatteryLifeTime As UInteger
        Public BatteryFullLifeTime As UInteger
        Public Reserved2 As Byte
        Public BackupBatteryFlag As Byte
        Public BackupBatteryLifePercent As Byte
        Public Reserved3 As Byte
        Public BackupBatteryLifeTime As UInteger
        Public BackupBatteryFullLifeTime As UInteger
        Public BatteryVoltage As UInteger
        Public BatteryCurrent As Integer
        Public BatteryAverageCurrent As Integer
        Public BatteryAverageInterval As UInteger
        Public BatterymAHourConsumed As Integer
        Public BatteryTemperature As Integer
        Public BackupBatteryVoltage As UInteger
        Public BatteryChemistry As Byte
    End Structure

    ''' <summary>
    ''' Unicode marshalling passes psState as a wide string, which is what the coredll entry points
    ''' take.
    ''' </summary>
    <DllImport("coredll.dll", CharSet:=CharSet.Unicode)> _
    Public Function SetSystemPowerState(ByVal psState As String, ByVal StateFlags As Integer, ByVal Options As Integer) As Integer
    End Function

    <DllImport("coredll.dll", CharSet:=CharSet.Unicode)> _
    Public Function PlaySound(ByVal szSound As String, ByVal hMod As IntPtr, ByVal fdwSound As Integer) As Boolean
    End Function

    <DllImport("coredll.dll")> _
    Private Sub GlobalMemoryStatus(ByRef lpBuffer As MEMORYSTATUS)
    End Sub

    ''' <summary>
    ''' Returns 0 when the device cannot report. dwLen tells it how much of the structure to fill,
    ''' and fUpdate True asks for a fresh reading.
    ''' </summary>
    <DllImport("coredll.dll")> _
    Private Function GetSystemPowerStatusEx2(ByRef pStatus As SYSTEM_POWER_STATUS_EX2, ByVal dwLen As Integer, ByVal fUpdate As Boolean) As Integer
    End Function

    Public Sub calc_mem()
        Dim status As New MEMORYSTATUS
        status.dwLength = Marshal.SizeOf(status)
        GlobalMemoryStatus(status)
        mem_perc = status.dwMemoryLoad
        ' Integer division gives whole megabytes and drops the remainder: 3,000,000,000 bytes \
        ' 1,048,576 = 2861 MB.
        mem_total = (status.dwTotalPhys \ 1048576).ToString & " MB"
        mem_avail = (status.dwAvailPhys \ 1048576).ToString & " MB"
    End Sub

    ''' <summary>
    ''' Takes batt_snaps readings a short pause apart and averages the current over them; the
    ''' other values come from the last reading. This blocks for about batt_snaps tenths of a second.
    ''' </summary>
    Public Sub calc_battlifeleft()
        Dim status As New SYSTEM_POWER_STATUS_EX2
        Dim current_sum As Integer = 0
        ' Cleared first, so an early Exit Sub after a failed reading leaves it False while the
        ' other batt_ values keep what the last successful call set.
        batt_calccall = False
        For snap As Integer = 1 To batt_snaps
            If snap > 1 Then System.Threading.Thread.Sleep(100)
            ' Any failed reading abandons the whole sample, and the partial current_sum is
            ' discarded.
            If GetSystemPowerStatusEx2(status, Marshal.SizeOf(status), True) = 0 Then Exit Sub
            current_sum = current_sum + status.BatteryCurrent
        Next
        batt_calccall = True
        batt_onac = status.ACLineStatus
        batt_status = status.BatteryFlag
        batt_percleft = status.BatteryLifePercent
        batt_lifetime = status.BatteryLifeTime
        ' Example: 5580 seconds gives 5580 \ 3600 = 1 hour and (5580 Mod 3600) \ 60 = 1980 \ 60 =
        ' 33 minutes.
        batt_hrsleft = batt_lifetime \ 3600
        batt_minsleft = (batt_lifetime Mod 3600) \ 60
        ' The / operator yields a Double, which is rounded to the nearest Integer on assignment,
        ' with halves going to the even value: readings of 350 and 351 average 350.5 and store
        ' 350. A negative average is shown as discharging.
        batt_chargerate = current_sum / batt_snaps
        ' The device gives tenths of a degree.
        batt_temp = status.BatteryTemperature / 10
    End Sub

    Public Sub calc_temp()
        Dim status As New SYSTEM_POWER_STATUS_EX2
        ' Takes only one reading, unlike calc_battlifeleft, and stores the result in temp_read
        ' rather than batt_temp, so the two are kept apart.
        If GetSystemPowerStatusEx2(status, Marshal.SizeOf(status), True) = 0 Then
            temp_read = 1
        Else
            temp_read = status.BatteryTemperature / 10
        End If
    End Sub

End Module
