Imports Batterie_anzeige

Public Class Form1Tests
    <Fact>
    Public Sub TheOldDesignButtonOpensTheBatteryWindowAtTheScanInterval()
        ' The stored interval must be on disk before the start, because Starten reloads the
        ' settings and Form1 reads them when it loads.
        ErsterStart()
        Settings.Interval = "10"
        Settings.Save()
        Dim f As Form2 = Starten()
        f.TabControl1.SelectedTab = f.TabPage3
        ' PerformClick raises Click only on a control that can be selected, so the tab holding
        ' Button3 is shown and the button made visible first.
        f.Button3.Visible = True
        f.Button3.PerformClick()
        Dim alt As Form1 = Batterie_anzeige.My.MyProject.Forms.Form1
        Assert.True(alt.Visible)
        Assert.True(alt.Timer1.Enabled)
        Assert.Equal(10000, alt.Timer1.Interval)
    End Sub
End Class
