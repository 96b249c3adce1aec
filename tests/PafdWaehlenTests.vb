Imports System.IO
Imports Batterie_anzeige

Public Class PafdWaehlenTests
    <Fact>
    Public Sub WithoutADocumentsFolderSaveAsksWhereAndRemembersTheFolder()
        NichtsGespeichert()
        Settings.WebBack = BildAdresse(30)
        Settings.Save()
        ' A plain file as the profile: no Documents folder can be created below it.
        Dim profil As String = Path.Combine(NeuerOrdner(), "profile")
        File.WriteAllText(profil, "")
        Environment.SetEnvironmentVariable("USERPROFILE", profil)
        Dim gewaehlt As String = Path.Combine(NeuerOrdner(), "Mein Design.jpg")

        Dim f As Form2 = Starten()
        ' The preset file name is what the save dialog returns when Beantworten accepts it.
        f.SaveFileDialog1.FileName = gewaehlt
        Dim dialoge = Beantworten(Sub() f.Button1.PerformClick())
        ' The only dialog is the save dialog; writing to the chosen file raises no message box.
        Assert.Single(dialoge)
        Using bild As Image = Image.FromFile(gewaehlt)
            Assert.Equal(30, bild.Width)
        End Using
        ' Pfad2 keeps the chosen file, while MainPath keeps its folder for later saves.
        Assert.Equal(gewaehlt, Settings.Pfad2)
        Assert.Equal(Path.GetDirectoryName(gewaehlt), Settings.MainPath)

        f = Starten()
        ' With MainPath stored, the next Save opens no dialog and writes Back.jpg into that
        ' folder.
        Assert.Empty(Beantworten(Sub() f.Button1.PerformClick()))
        Assert.True(File.Exists(Path.Combine(Settings.MainPath, "Back.jpg")))
    End Sub
End Class
