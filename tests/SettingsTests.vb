Imports Xunit

Public Class SettingsTests
    ''' <summary>
    ''' Shared default instance, so both tests read and change the same stored settings.
    ''' </summary>
    Private ReadOnly Settings As Global.My.MySettings = Global.My.MySettings.Default

    <Fact>
    Public Sub FormShowsAndEditsSetting()
        Settings.GTAiv = "C:\Games"
        Using f As New Form1
            f.Show()
            Assert.Equal("C:\Games", f.TextBox1.Text)
            f.TextBox1.Text = "D:\Games"
            ' Expects the setting to follow the text box at once, with no save or form close.
            Assert.Equal("D:\Games", Settings.GTAiv)
        End Using
    End Sub

    <Fact>
    Public Sub SettingSurvivesSaveAndReload()
        Settings.GTAiv = "E:\Games"
        Settings.Save()
        ' Unsaved value that Reload must discard, bringing back the value saved just before.
        Settings.GTAiv = "changed"
        Settings.Reload()
        Assert.Equal("E:\Games", Settings.GTAiv)
    End Sub
End Class
