' Stand-in for the battery (a device): Mono's Windows Forms throws NotImplementedException from
' SystemInformation.PowerStatus on X11. Compiled only off Windows, where superwinlock.vb binds to
' these two classes instead of the real ones.
Imports System.IO

Public Class SystemInformation
    Public Shared ReadOnly Property PowerStatus As PowerStatus = New PowerStatus()
End Class

Public Class PowerStatus
    ''' <summary>
    ''' Read anew each time from the first battery in the folder that POWER_SUPPLY names, else
    ''' /sys/class/power_supply.
    ''' </summary>
    Public ReadOnly Property BatteryChargeStatus As BatteryChargeStatus
        Get
            Dim folder As String = If(Environment.GetEnvironmentVariable("POWER_SUPPLY"), "/sys/class/power_supply")
            If Directory.Exists(folder) Then
                For Each supply In Directory.GetDirectories(folder)
                    Dim kind As String = Path.Combine(supply, "type")
                    If File.Exists(kind) AndAlso File.ReadAllText(kind).Trim() = "Battery" Then Return Read(supply)
                Next
            End If
            Return BatteryChargeStatus.NoSystemBattery
        End Get
    End Property

    Private Shared Function Read(supply As String) As BatteryChargeStatus
        Dim capacity As Integer = CInt(File.ReadAllText(Path.Combine(supply, "capacity")).Trim())
        Dim status As BatteryChargeStatus = BatteryChargeStatus.High
        If capacity < 5 Then
            status = BatteryChargeStatus.Critical
        ElseIf capacity < 33 Then
            status = BatteryChargeStatus.Low
        ElseIf capacity <= 66 Then
            status = 0
        End If
        If File.ReadAllText(Path.Combine(supply, "status")).Trim() = "Charging" Then status = status Or BatteryChargeStatus.Charging
        Return status
    End Function
End Class
