Imports System.IO

Public Class SettingsTests
    Inherits FormTest

    <Fact>
    Public Sub SavingKeepsSettingsThatStillHoldTheirDefaults()
        ' Mono keeps this assembly's user.config in a folder named after it: without the file,
        ' HIBER and SLEEP hold their defaults, never assigned, while the first run saves times.
        Dim prefix = GetType(SettingsTests).Assembly.GetName().Name & "_"
        For Each config In Directory.GetFiles(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "user.config", SearchOption.AllDirectories)
            If Path.GetFileName(Path.GetDirectoryName(config)).StartsWith(prefix) Then File.Delete(config)
        Next
        Settings.Reload()
        Settings.times = "1"
        Settings.Save()
        Settings.Reload()
        Assert.Equal("TRUE", Settings.HIBER)
        Assert.Equal("FALSE", Settings.SLEEP)
    End Sub
End Class
