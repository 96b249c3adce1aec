Imports System.IO
Imports Microsoft.Win32
Imports Batterie_anzeige

Public Class Form2Tests
    <Fact>
    Public Sub FirstStartLoadsTheDefaultsToTheEnd()
        ' ErsterStart deletes every user.config and gives USERPROFILE an empty folder, so each
        ' control shows what the defaults give it.
        Dim f As Form2 = ErsterStart()
        Assert.True(f.Visible)
        Assert.Equal("Settings", f.Text)
        Assert.True(f.CheckBox6.Checked)
        Assert.False(f.CheckBox4.Checked)
        Assert.True(f.RadioButton9.Checked)
        Assert.True(f.RadioButton10.Checked)
        Assert.True(f.RadioButton13.Checked)
        Assert.False(f.CheckBox11.Checked)
        ' The stored empty link text replaced the designer's; the empty name shows its caption.
        Assert.Equal("", f.TextBox1.Text)
        Assert.Equal("Tortavo Media", f.TextBox2.Text)
        ' No design picture has been fetched yet, so the preview is expected to have no image.
        Assert.Null(f.PictureBox13.Image)
    End Sub

    <Fact>
    Public Sub AStoredValueCBoolCannotReadLeavesTheLaterControlsAsDesigned()
        ErsterStart()
        Settings.Autostart = True
        ' CBool("yes") throws InvalidCastException, so reading stops at this value; Autostart,
        ' read before it, still applies.
        Settings.Standby = "yes"
        Settings.Bild = "3"
        Settings.Sprache = "DE"
        Settings.Save()
        Dim f As Form2 = Starten()
        Assert.True(f.CheckBox11.Checked)
        ' RadioButton9 and the English caption are the designer's state, so Bild "3" and Sprache
        ' "DE" were not applied.
        Assert.True(f.RadioButton9.Checked)
        Assert.Equal("Restart", f.CheckBox1.Text)
    End Sub

    <Fact>
    Public Sub SaveStoresTheBarOptionsAndTheNextStartShowsThem()
        Dim f As Form2 = ErsterStart()
        f.CheckBox10.Checked = True
        f.CheckBox1.Checked = True
        f.CheckBox2.Checked = True
        f.CheckBox3.Checked = True
        ' RadioButton14 is the ten-second scan interval and RadioButton13 the one-second one,
        ' stored as "10" and "1".
        f.RadioButton14.Checked = True
        f.Button1.PerformClick()
        ' Save closes and disposes the form, so each later check opens a new one through Starten.
        Assert.True(f.IsDisposed)
        ' Taskbar is stored as "YES" or "NO", while the other three options are stored as the
        ' strings "True" and "False".
        Assert.Equal({"YES", "True", "True", "True", "10"}, {Settings.Taskbar, Settings.Restart, Settings.Shutdown, Settings.Standby, Settings.Interval})

        ' Starten reloads the settings from disk, so these checks see what Save wrote, not values
        ' left in memory.
        f = Starten()
        Assert.True(f.CheckBox10.Checked And f.CheckBox1.Checked And f.CheckBox2.Checked And f.CheckBox3.Checked And f.RadioButton14.Checked)
        f.CheckBox10.Checked = False
        f.CheckBox1.Checked = False
        f.CheckBox2.Checked = False
        f.CheckBox3.Checked = False
        f.RadioButton13.Checked = True
        f.Button1.PerformClick()
        Assert.Equal({"NO", "False", "False", "False", "1"}, {Settings.Taskbar, Settings.Restart, Settings.Shutdown, Settings.Standby, Settings.Interval})
        f = Starten()
        Assert.False(f.CheckBox10.Checked Or f.CheckBox1.Checked Or f.CheckBox2.Checked Or f.CheckBox3.Checked Or f.RadioButton14.Checked)
    End Sub

    <Fact>
    Public Sub TheLinkCaptionIsStoredOnlyWhileLinkIsChecked()
        Dim f As Form2 = ErsterStart()
        f.CheckBox4.Checked = True
        ' Link and Time exclude each other: checking CheckBox4 clears CheckBox6, and the link
        ' boxes appear.
        Assert.False(f.CheckBox6.Checked)
        Assert.True(f.TextBox1.Visible And f.TextBox2.Visible)
        f.TextBox1.Text = "www.example.org"
        f.TextBox2.Text = "Example"
        f.Button1.PerformClick()
        ' Link and Time are stored as strings, next to the address and caption typed above.
        Assert.Equal({"True", "False", "www.example.org", "Example"}, {Settings.Link, Settings.Time, Settings.LinkText, Settings.Linkname})

        f = Starten()
        Assert.True(f.CheckBox4.Checked)
        Assert.False(f.CheckBox6.Checked)
        Assert.Equal("www.example.org", f.TextBox1.Text)
        Assert.Equal("Example", f.TextBox2.Text)
        f.CheckBox6.Checked = True
        Assert.False(f.CheckBox4.Checked)
        Assert.False(f.TextBox1.Visible)
        ' Text typed while the link box is unchecked and hidden is not stored, so LinkText keeps
        ' the earlier address.
        f.TextBox1.Text = "www.example.net"
        f.Button1.PerformClick()
        Assert.Equal({"False", "True", "www.example.org"}, {Settings.Link, Settings.Time, Settings.LinkText})
    End Sub

    <Fact>
    Public Sub ThePicturesSelectTheirDesignAndSaveStoresIt()
        Dim f As Form2 = ErsterStart()
        ' Each picture maps to the radio button its click should select; PictureBox11 and Label3
        ' both choose RadioButton9.
        Dim wahl As New Dictionary(Of Control, RadioButton) From {
            {f.PictureBox3, f.RadioButton1}, {f.PictureBox4, f.RadioButton2}, {f.PictureBox5, f.RadioButton3},
            {f.PictureBox9, f.RadioButton4}, {f.PictureBox6, f.RadioButton5}, {f.PictureBox7, f.RadioButton6},
            {f.PictureBox8, f.RadioButton7}, {f.PictureBox10, f.RadioButton8}, {f.PictureBox11, f.RadioButton9},
            {f.Label3, f.RadioButton9}}
        For Each paar In wahl
            ' Another button is checked before each click, so the assertion fails if the click
            ' changed nothing; RadioButton2's own pair uses RadioButton3 instead.
            Dim andere As RadioButton = If(paar.Value Is f.RadioButton2, f.RadioButton3, f.RadioButton2)
            andere.Checked = True
            Klicken(paar.Key)
            Assert.True(paar.Value.Checked, paar.Key.Name)
        Next
        Klicken(f.PictureBox5)
        f.Button1.PerformClick()
        ' RadioButton3 is stored by its number, while RadioButton9, chosen through Label3 below,
        ' is stored as "Transparent".
        Assert.Equal("3", Settings.Bild)
        f = Starten()
        Assert.True(f.RadioButton3.Checked)
        Klicken(f.Label3)
        f.Button1.PerformClick()
        Assert.Equal("Transparent", Settings.Bild)
    End Sub

    <Fact>
    Public Sub TheStoredLanguageTranslatesTheNextStart()
        Dim f As Form2 = ErsterStart()
        f.RadioButton11.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("DE", Settings.Sprache)
        f = Starten()
        Assert.True(f.RadioButton11.Checked)
        ' German replaces the captions of options, buttons and tab pages alike.
        Assert.Equal({"Neustarten", "Speichern", "Sprache"}, {f.CheckBox1.Text, f.Button1.Text, f.TabPage4.Text})

        f.RadioButton12.Checked = True
        f.Button1.PerformClick()
        Assert.Equal("FR", Settings.Sprache)
        f = Starten()
        Assert.True(f.RadioButton12.Checked)
        Assert.Equal({"Redémarrer", "lien"}, {f.CheckBox1.Text, f.CheckBox4.Text})

        f.RadioButton10.Checked = True
        f.Button1.PerformClick()
        ' RadioButton10, English, brings the designer's captions back on the next start.
        Assert.Equal("Restart", Starten().CheckBox1.Text)
    End Sub

    <Fact>
    Public Sub AutostartWritesAndRemovesTheRunValue()
        Dim f As Form2 = ErsterStart()
        f.CheckBox11.Checked = True
        f.Button1.PerformClick()
        Assert.True(Settings.Autostart)
        ' Autostart writes the running program's path under the Run key; unchecking it deletes the
        ' value, so GetValue returns Nothing.
        Assert.Equal(Application.ExecutablePath, RunWert())

        f = Starten()
        Assert.True(f.CheckBox11.Checked)
        f.CheckBox11.Checked = False
        f.Button1.PerformClick()
        Assert.False(Settings.Autostart)
        Assert.Null(RunWert())
    End Sub

    ''' <summary>The Run value named after the program's product name.</summary>
    Private Function RunWert() As Object
        Return Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValue("Batterieanzeige")
    End Function

    <Fact>
    Public Sub SaveWritesThePreviewIntoTheDocumentsFolder()
        NichtsGespeichert()
        ' The picture is 40 pixels wide, so that width proves the saved Back.jpg is this design.
        Settings.WebBack = BildAdresse(40)
        Settings.Save()
        Dim profil As String = NeuerOrdner()
        Environment.SetEnvironmentVariable("USERPROFILE", profil)
        ' The design folder is expected inside the Documents folder of the redirected profile.
        Dim ordner As String = Path.Combine(profil, "Documents", "Tortavo BatterieBar")
        Starten().Button1.PerformClick()
        Using bild As Image = Image.FromFile(Path.Combine(ordner, "Back.jpg"))
            Assert.Equal(40, bild.Width)
        End Using
        ' BildNR records which file name was written: "1" for Back.jpg, "2" for Back1.jpg.
        Assert.Equal("1", Settings.BildNR)

        ' When Back.jpg can't be written, the Catch writes Back1.jpg beside it.
        File.Delete(Path.Combine(ordner, "Back.jpg"))
        ' A directory named Back.jpg makes writing that file fail.
        Directory.CreateDirectory(Path.Combine(ordner, "Back.jpg"))
        Starten().Button1.PerformClick()
        Assert.True(File.Exists(Path.Combine(ordner, "Back1.jpg")))
        Assert.Equal("2", Settings.BildNR)

        ' When Back1.jpg can't be written either, the error is shown and the rest is still saved.
        File.Delete(Path.Combine(ordner, "Back1.jpg"))
        Directory.CreateDirectory(Path.Combine(ordner, "Back1.jpg"))
        Dim f As Form2 = Starten()
        f.CheckBox10.Checked = True
        ' Exactly one dialog, the error message box, is accepted, and Save still closes the form
        ' and stores the taskbar option.
        Assert.Single(Beantworten(Sub() f.Button1.PerformClick()))
        Assert.True(f.IsDisposed)
        Assert.Equal("YES", Settings.Taskbar)
    End Sub

    <Fact>
    Public Sub RegisterAutostartCopiesTheExeIntoTheStartupFolderOnce()
        Dim vorher As String = Environment.CurrentDirectory
        ' RegisterAutostart copies the file named by its argument plus ".exe" from the current
        ' directory, so a fresh folder holds the probe.
        Environment.CurrentDirectory = NeuerOrdner()
        Try
            File.WriteAllText("Probe.exe", "exe")
            Dim kopie As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\Probe.exe"
            Dim f As Form2 = ErsterStart()
            Assert.Empty(Beantworten(Sub() f.RegisterAutostart("Probe")))
            Assert.Equal("exe", File.ReadAllText(kopie))
            Dim gemeldet = Beantworten(Sub() f.RegisterAutostart("Probe"))
            ' A second registration leaves the existing copy and reports it in one message box.
            Assert.Contains("already exists", Assert.Single(gemeldet))
            ' Removal deletes the copy from the Startup folder without opening any dialog.
            Assert.Empty(Beantworten(Sub() f.RemoveAutostart("Probe")))
            Assert.False(File.Exists(kopie))
        Finally
            ' Tests run one after another in one process, so the current directory is restored for
            ' the next test.
            Environment.CurrentDirectory = vorher
        End Try
    End Sub

    <Fact>
    Public Sub TheInfoButtonOpensTheWebSite()
        Dim f As Form2 = ErsterStart()
        ' The Info button sits on TabPage2; the tab must be shown for PerformClick to reach it.
        f.TabControl1.SelectedTab = f.TabPage2
        ' No browser here: Process.Start reports that nothing can open the address.
        Assert.Throws(Of ComponentModel.Win32Exception)(Sub() f.Button2.PerformClick())
    End Sub
End Class
