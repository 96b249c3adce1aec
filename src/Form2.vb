' A settings dialog that loads stored preferences from My.Settings into its controls on Load and
' writes them back when the save button is clicked, just before it closes. The restart, shutdown,
' standby, time and link check boxes write their setting at once in their CheckedChanged handlers.
' Design, language, interval, taskbar and link text are written only by the save handler. The save
' handler can also write the downloaded background picture to disk, and it adds or removes a
' per-user Run registry value for autostart. The background picture is fetched synchronously from
' the address in the WebBack setting, both on Load and on demand.
Imports Microsoft.Win32

Public Class Form2
    ''' <summary>
    ''' Fixed install location of a companion executable; the next field uses only its file name.
    ''' </summary>
    Dim autostartAddOnPath As String = "C:\Program Files (x86)\Autostart Add-On for Tortavo BatterieBar\AutostartBatterieBar.exe"
    ''' <summary>
    ''' Joins the current user's Startup folder, a forward slash and the file name part of the path
    ''' above, which is "AutostartBatterieBar.exe".
    ''' </summary>
    Dim autostartLinkPath As String = Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "/" & System.IO.Path.GetFileName(autostartAddOnPath)

    ''' <summary>
    ''' Synchronous GET of an image. It throws on network errors or non-image content, so callers
    ''' wrap it in Try. DoEvents lets the form process pending messages once, after the response
    ''' headers arrive. The picture is read into memory, as an image needs its stream for as long as
    ''' it lives, and the response is closed on every path.
    ''' </summary>
    Public Function bildausinternet(ByVal sURL As String) As Image

        Dim inetRequest As Net.WebRequest
        Dim inetResponse As Net.WebResponse
        Dim isRead As IO.StreamReader
        Dim inetBild As New IO.MemoryStream

        ' WebRequest.Create picks a handler from the URL scheme, so a malformed or unsupported
        ' address throws here, before the Try, with nothing yet to close.
        inetRequest = Net.WebRequest.Create(sURL)
        inetRequest.Method = "GET"
        ' GetResponse throws a WebException for failed connections and HTTP error statuses; it is
        ' outside the Try because no response exists yet to close.
        inetResponse = inetRequest.GetResponse()
        Try
            Application.DoEvents()
            isRead = New IO.StreamReader(inetResponse.GetResponseStream)
            ' The raw bytes are copied from BaseStream, so the StreamReader's text decoding never
            ' touches the picture data.
            isRead.BaseStream.CopyTo(inetBild)
            isRead.Close()
        Finally
            inetResponse.Close()
        End Try

        ' The function either returns an Image or throws; it does not return Nothing on any path.
        bildausinternet = Drawing.Image.FromStream(inetBild)
    End Function
    ''' <summary>
    ''' Copies "&lt;name&gt;.exe", resolved against the current working directory, into the Startup
    ''' folder unless a file of that name is already there. For example, "App" copies App.exe to
    ''' "&lt;Startup&gt;\App.exe". Errors are shown in a message box rather than thrown.
    ''' </summary>
    Public Sub RegisterAutostart(ByVal AppNameWithoutDotExe As String)
        Try
            If System.IO.File.Exists((Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe")) Then
                MsgBox(AppNameWithoutDotExe & "autostart already exists")
            Else
                My.Computer.FileSystem.CopyFile(AppNameWithoutDotExe & ".exe", (Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe"))
            End If
        Catch ex As Exception
            ' ErrorToString with no argument returns the message of the current Err object, which
            ' entering this Catch has just set.
            MsgBox("Error" & ErrorToString)
        End Try
    End Sub
    ''' <summary>
    ''' DeleteFile throws if "&lt;Startup&gt;\&lt;name&gt;.exe" does not exist; that case, like any
    ''' other failure, only shows a message box.
    ''' </summary>
    Public Sub RemoveAutostart(ByVal AppNameWithoutDotExe As String)
        Try
            My.Computer.FileSystem.DeleteFile((Environment.GetFolderPath(Environment.SpecialFolder.Startup) & "\" & AppNameWithoutDotExe & ".exe"))
        Catch ex As Exception
            MsgBox("Error" & ErrorToString)
        End Try
    End Sub


    ''' <summary>
    ''' This method has no Handles clause; the click on Button1 is handled by Button1_Click_1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Stores the strings "True" or "False", which Form2_Load turns back into a Boolean with CBool;
    ''' together the two Ifs cover both states.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        If CheckBox1.Checked = True Then
            My.Settings.Restart = "True"
        End If

        If CheckBox1.Checked = False Then
            My.Settings.Restart = "False"
        End If
    End Sub
    ''' <summary>
    ''' Save handler order: optionally write the picture, copy the control states into My.Settings
    ''' and save them, update the registry autostart value, then close the form.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim path As String
        Dim pfadhome As String = Environment.GetEnvironmentVariable("USERPROFILE") & "/Documents/Tortavo BatterieBar/Back.jpg"
        Dim pfad2home As String = Environment.GetEnvironmentVariable("USERPROFILE") & "/Documents/Tortavo BatterieBar/Back1.jpg"
        path = Environment.GetEnvironmentVariable("USERPROFILE") & "/Documents/Tortavo BatterieBar/"

        ' The picture is written only when CheckBox7 is ticked and a picture has actually been
        ' downloaded into PictureBox13.
        If CheckBox7.Checked = True AndAlso PictureBox13.Image IsNot Nothing Then
            Try
                If (System.IO.Directory.Exists(path)) Then
                    PictureBox13.Image.Save(pfadhome)
                Else
                    ' If creating the folder or saving fails, the picture goes to MainPath when
                    ' that setting is non-empty; otherwise the PafdWaehlen form is shown so a
                    ' folder can be chosen.
                    Try
                        System.IO.Directory.CreateDirectory(path)
                        PictureBox13.Image.Save(pfadhome)
                    Catch ex As Exception
                        If My.Settings.MainPath = "" Then
                            PafdWaehlen.Show()
                        Else
                            PictureBox13.Image.Save(My.Settings.MainPath & "/Back.jpg")
                        End If
                    End Try
                End If
                ' Reached whenever the first attempt finishes without throwing, whichever of the
                ' three targets was used.
                My.Settings.BildNR = "1"
                My.Settings.Save()
            Catch
                Try
                    If (System.IO.Directory.Exists(path)) Then
                        PictureBox13.Image.Save(pfad2home)
                    Else
                        Try
                            System.IO.Directory.CreateDirectory(path)
                            PictureBox13.Image.Save(pfad2home)
                        Catch ex As Exception
                            If My.Settings.MainPath = "" Then
                                PafdWaehlen.Show()
                            Else
                                PictureBox13.Image.Save(My.Settings.MainPath & "/Back1.jpg")
                            End If
                        End Try
                    End If
                    My.Settings.BildNR = "2"
                    My.Settings.Save()
                Catch ex As Exception
                    MsgBox(ErrorToString)
                End Try
            End Try
        End If
        ' Taskbar is stored as "YES" or "NO"; Form2_Load checks only for "YES".
        If CheckBox10.Checked = True Then
            My.Settings.Taskbar = "YES"
        Else
            My.Settings.Taskbar = "NO"
        End If
        ' The radio buttons map to Bild values "1" to "8", and RadioButton9 maps to "Transparent".
        ' If none is checked, Bild keeps its previous value.
        If RadioButton1.Checked = True Then
            My.Settings.Bild = "1"
        End If
        If RadioButton2.Checked = True Then
            My.Settings.Bild = "2"
        End If
        If RadioButton3.Checked = True Then
            My.Settings.Bild = "3"
        End If
        If RadioButton4.Checked = True Then
            My.Settings.Bild = "4"
        End If
        If RadioButton5.Checked = True Then
            My.Settings.Bild = "5"
        End If
        If RadioButton6.Checked = True Then
            My.Settings.Bild = "6"
        End If
        If RadioButton7.Checked = True Then
            My.Settings.Bild = "7"
        End If
        If RadioButton8.Checked = True Then
            My.Settings.Bild = "8"
        End If
        If RadioButton9.Checked = True Then
            My.Settings.Bild = "Transparent"
        End If
        ' The link text and name are copied only while CheckBox4 is ticked; otherwise the stored
        ' values stay as they were.
        If CheckBox4.Checked = True Then
            My.Settings.LinkText = TextBox1.Text
            My.Settings.Linkname = TextBox2.Text
        End If
        ' Only "True" is written here; "False" comes from CheckBox4_CheckedChanged when the box is
        ' unticked.
        If CheckBox4.Checked = True Then
            My.Settings.Link = "True"
        End If

        ' The language choice changes control texts only the next time Form2_Load runs.
        If RadioButton10.Checked = True Then
            My.Settings.Sprache = "EN"
        End If
        If RadioButton11.Checked = True Then
            My.Settings.Sprache = "DE"
        End If
        If RadioButton12.Checked = True Then
            My.Settings.Sprache = "FR"
        End If
        ' Form2_Load treats any Interval other than "10" as the one-second option.
        If RadioButton14.Checked = True Then
            My.Settings.Interval = "10"
        End If
        If RadioButton13.Checked = True Then
            My.Settings.Interval = "1"
        End If

        ' All preferences are persisted before the registry step, so a registry failure below does
        ' not lose them.
        My.Settings.Save()



        ' Autostart is recorded as True only after the Run value has been written; a failure shows
        ' the message and leaves the setting unchanged.
        If CheckBox11.Checked = True Then
            Try
                RunAtStartup(Application.ProductName, Application.ExecutablePath)
                My.Settings.Autostart = True
                My.Settings.Save()
            Catch ex As Exception
                MsgBox(ErrorToString)

            End Try

        Else
            ' Failures while removing the Run value are ignored, and in that case the Autostart
            ' setting is not changed.
            Try
                RemoveValue(Application.ProductName)
                My.Settings.Autostart = False
                My.Settings.Save()
            Catch ex As Exception
            End Try
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' CreateSubKey opens the per-user Run key for writing, or creates it if missing. SetValue then
    ''' stores the executable path under the product name, and Windows starts every command under
    ''' that key at logon.
    ''' </summary>
    Public Sub RunAtStartup(ByVal ApplicationName As String, ByVal ApplicationPath As String)
        Dim regKey As RegistryKey
        regKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        With regKey
            .OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            .SetValue(ApplicationName, ApplicationPath)
        End With
        regKey.Close()
        regKey = Nothing
    End Sub
    ''' <summary>
    ''' DeleteValue is called with throwOnMissingValue set to False, so removing a name that is not
    ''' present is not an error.
    ''' </summary>
    Public Sub RemoveValue(ByVal ApplicationName As String)
        Dim regKey As RegistryKey
        regKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
        With regKey
            .OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
            .DeleteValue(ApplicationName, False)
        End With
        regKey.Close()
        regKey = Nothing
    End Sub
    ''' <summary>
    ''' The whole body is in one Try, so any exception silently skips every later step. For example,
    ''' CBool of an empty or non-Boolean string throws an InvalidCastException and leaves the
    ''' language, picture, interval and taskbar controls untouched.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If My.Settings.Autostart = False Then
                CheckBox11.Checked = False

            Else
                CheckBox11.Checked = True
            End If


            ' Setting Checked raises the matching CheckedChanged handler, which writes the same
            ' string straight back into My.Settings.
            If CBool(My.Settings.Restart) = True Then
                CheckBox1.Checked = True
            End If
            If CBool(My.Settings.Shutdown) = True Then
                CheckBox2.Checked = True
            End If
            If CBool(My.Settings.Standby) = True Then
                CheckBox3.Checked = True
            End If
            ' CheckBox6 and CheckBox4 keep each other opposite through their handlers, so this
            ' line also sets CheckBox4 and, through it, the Link setting.
            If CBool(My.Settings.Time) = True Then
                CheckBox6.Checked = True
            Else
                CheckBox6.Checked = False
            End If
            If My.Settings.Bild = "1" Then
                RadioButton1.Checked = True
            End If
            If My.Settings.Bild = "2" Then
                RadioButton2.Checked = True
            End If
            If My.Settings.Bild = "3" Then
                RadioButton3.Checked = True
            End If
            If My.Settings.Bild = "4" Then
                RadioButton4.Checked = True
            End If
            If My.Settings.Bild = "5" Then
                RadioButton5.Checked = True
            End If
            If My.Settings.Bild = "6" Then
                RadioButton6.Checked = True
            End If
            If My.Settings.Bild = "7" Then
                RadioButton7.Checked = True
            End If
            If My.Settings.Bild = "8" Then
                RadioButton8.Checked = True
            End If
            If My.Settings.Bild = "Transparent" Then
                RadioButton9.Checked = True
            End If
            ' This runs after the time box was set. If both Time and Link were stored as "True",
            ' ticking CheckBox4 here unticks CheckBox6 and rewrites Time as "False", so the link
            ' option wins.
            If My.Settings.Link = "True" Then
                CheckBox4.Checked = True
            End If

            TextBox1.Text = My.Settings.LinkText
            TextBox2.Text = My.Settings.Linkname

            ' Falls back to a default link name when none is stored.
            If TextBox2.Text = "" Then
                TextBox2.Text = "Tortavo Media"
            End If


            ' Only DE and FR replace control texts; EN keeps the texts set in the designer and
            ' only ticks its radio button.
            Try
                If My.Settings.Sprache = "DE" Then
                    CheckBox6.Text = "Datum + Uhrzeit"
                    CheckBox1.Text = "Neustarten"
                    CheckBox2.Text = "Herunterfahren"
                    CheckBox3.Text = "Ruhezustand"
                    Button2.Text = "Auf Updates prüfen"
                    Button1.Text = "Speichern"
                    TabPage4.Text = "Sprache"
                    TabPage1.Text = "Einstellugen"
                    Button3.Text = "Altes Desingn"
                    RadioButton11.Checked = True
                    Label2.Text = "Link Einstellungen"
                    Label6.Text = "Designs für dieses Programm"
                    CheckBox10.Text = "Wert in Taskbar anzeigen"
                    Label7.Text = "Analyseintervall"
                    RadioButton13.Text = "1 sek."
                    RadioButton14.Text = "10 sek."

                End If
                If My.Settings.Sprache = "EN" Then
                    RadioButton10.Checked = True
                End If
                If My.Settings.Sprache = "FR" Then
                    CheckBox6.Text = "Date et heure"
                    CheckBox1.Text = "Redémarrer"
                    CheckBox2.Text = "Arrêter"
                    CheckBox3.Text = "Mode veille"
                    Button2.Text = "vérifier les mises à jour"
                    Button1.Text = "enregistrer"
                    TabPage4.Text = "Langue"
                    TabPage1.Text = "Réglages"
                    Button3.Text = "la conception de haut"
                    Label2.Text = "réglages de lien"
                    CheckBox4.Text = "lien"
                    RadioButton12.Checked = True
                    TabPage2.Text = "Information"
                    Label6.Text = "Designs pour ce programme"
                    CheckBox10.Text = "Afficher valeur dans la barre des tâches"
                    Label7.Text = "intervalle d'analyse"

                End If
            Catch ex As Exception
            End Try

            ' Runs on the UI thread, so Load waits for the download. Any network or image error is
            ' swallowed and leaves PictureBox13 empty.
            Try
                Dim bild As Image = bildausinternet(My.Settings.WebBack)
                If bild Is Nothing Then
                    MsgBox("Fehler")
                    Exit Try
                Else

                    PictureBox13.Image = bild
                End If
            Catch ex As Exception
            End Try

            If My.Settings.Interval = "10" Then
                RadioButton14.Checked = True
            Else
                RadioButton13.Checked = True
            End If

            ' Only ever ticks CheckBox10; if Taskbar is anything other than "YES", the box keeps
            ' its designer state.
            If My.Settings.Taskbar = "YES" Then
                CheckBox10.Checked = True
            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            My.Settings.Shutdown = "True"
        End If
        If CheckBox2.Checked = False Then
            My.Settings.Shutdown = "False"
        End If

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            My.Settings.Standby = "True"
        End If
        If CheckBox3.Checked = False Then
            My.Settings.Standby = "False"
        End If

    End Sub
    ''' <summary>
    ''' Worked case: ticking CheckBox6 stores Time "True", hides the link controls and unticks
    ''' CheckBox4. CheckBox4's handler then stores Link "False" and sets CheckBox6 to True, which is
    ''' already its state, so no further event fires and the chain stops.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            My.Settings.Time = "True"
            Label2.Visible = False
            TextBox1.Visible = False
            TextBox2.Visible = False
        End If
        If CheckBox6.Checked = False Then
            My.Settings.Time = "False"
        End If
        If CheckBox6.Checked = True Then
            CheckBox4.Checked = False
        Else
            CheckBox4.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the default Form1 instance without closing this dialog.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Each preview picture selects its radio button, which is saved only by the save handler. The
    ''' mapping is not in numeric order: PictureBox9 selects RadioButton4 and PictureBox10 selects
    ''' RadioButton8.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        RadioButton1.Checked = True
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        RadioButton2.Checked = True
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        RadioButton3.Checked = True
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        RadioButton4.Checked = True
    End Sub


    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        RadioButton5.Checked = True
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        RadioButton6.Checked = True
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        RadioButton7.Checked = True
    End Sub


    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        RadioButton8.Checked = True
    End Sub


    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        RadioButton9.Checked = True
    End Sub

    ''' <summary>
    ''' The label gives a second click target for the RadioButton9 ("Transparent") choice.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        RadioButton9.Checked = True
    End Sub

    ''' <summary>
    ''' Ticking shows the link controls, which only CheckBox6 hides, and forces CheckBox6 to the
    ''' opposite state, so exactly one of the two stays ticked once the handlers settle.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            My.Settings.Link = "True"
        Else
            My.Settings.Link = "False"
        End If

        If CheckBox4.Checked = True Then
            TextBox1.Visible = True
            TextBox2.Visible = True
            Label2.Visible = True
        End If
        If CheckBox4.Checked = True Then
            CheckBox6.Checked = False
        Else
            CheckBox6.Checked = True
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Process.Start with a web address opens it in the default browser through the shell.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        System.Diagnostics.Process.Start("http://tortavo.com/Software/BatterieBar.html")
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As System.Object, e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    ''' <summary>
    ''' Shows the default Store form instance.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Store.Show()

    End Sub


    ''' <summary>
    ''' Downloads the picture again from the WebBack address in the same way as Form2_Load,
    ''' swallowing any failure.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Try
            Dim bild As Image = bildausinternet(My.Settings.WebBack)
            If bild Is Nothing Then
                MsgBox("Fehler")
                Exit Try
            Else

                PictureBox13.Image = bild
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    ''' <summary>
    ''' Writes the current picture to the chosen file and remembers that path in Pfad2, saving it
    ''' immediately.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        PictureBox13.Image.Save(Me.SaveFileDialog1.FileName)
        My.Settings.Pfad2 = Me.SaveFileDialog1.FileName
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Ticking CheckBox9 selects the first design; unticking it changes nothing.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked = True Then
            RadioButton1.Checked = True

        End If
    End Sub


    ''' <summary>
    ''' Each time CheckBox9's visibility changes, it is ticked if the first design is selected, so
    ''' the box reflects that choice when shown.
    ''' </summary>
    Private Sub CheckBox9_VisibleChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox9.VisibleChanged
        If RadioButton1.Checked = True Then
            CheckBox9.Checked = True
        End If
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the web address in the default browser.
    ''' </summary>
    Private Sub PictureBox12_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox12.Click
        System.Diagnostics.Process.Start("http://tortavo.com")
    End Sub
End Class
