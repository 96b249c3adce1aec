Imports System.IO
Imports Batterie_anzeige

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts and drives the program as a user would: the default instances, the stored settings
''' and the dialogs it opens.
''' </summary>
Friend Module Program
    Friend ReadOnly Property Settings As Batterie_anzeige.My.MySettings
        Get
            Return Batterie_anzeige.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' A new start: every window of the last one is gone, the settings are read again from disk
    ''' and the main form, the default instance Form2, opens.
    ''' </summary>
    Friend Function Starten() As Form2
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Settings.Reload()
        Dim main As Form2 = Batterie_anzeige.My.MyProject.Forms.Form2
        main.Show()
        Return main
    End Function

    ''' <summary>A first start: nothing stored, USERPROFILE in a new empty folder.</summary>
    Friend Function ErsterStart() As Form2
        NichtsGespeichert()
        Environment.SetEnvironmentVariable("USERPROFILE", NeuerOrdner())
        Return Starten()
    End Function

    ''' <summary>Removes the stored settings, as on a machine where the program never ran.</summary>
    Friend Sub NichtsGespeichert()
        For Each datei In Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)).GetFiles("user.config", SearchOption.AllDirectories)
            datei.Delete()
        Next
        Settings.Reload()
    End Sub

    Friend Function NeuerOrdner() As String
        Dim pfad As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(pfad)
        Return pfad
    End Function

    ''' <summary>A small JPEG on disk and its file:// address, which WebRequest reads.</summary>
    Friend Function BildAdresse(ByVal breite As Integer) As String
        Dim datei As String = Path.Combine(NeuerOrdner(), "design.jpg")
        Using bild As New Bitmap(breite, 20)
            Graphics.FromImage(bild).Clear(Color.Orange)
            bild.Save(datei, Imaging.ImageFormat.Jpeg)
        End Using
        Return New Uri(datei).AbsoluteUri
    End Function

    ''' <summary>A click on a control that has no PerformClick, such as a PictureBox.</summary>
    Friend Sub Klicken(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action and accepts every modal dialog it opens (save dialog, message box) with its
    ''' accept button. Returns the caption and, for a message box, the message of each.
    ''' </summary>
    Friend Function Beantworten(ByVal aktion As Action) As List(Of String)
        Dim gesehen As New List(Of String)
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.AcceptButton IsNot Nothing Then
                                           Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           gesehen.Add(f.Text & If(text Is Nothing, "", ": " & CStr(text.GetValue(f))))
                                           f.AcceptButton.PerformClick()
                                       End If
                                   Next
                               End Sub
            t.Start()
            aktion()
        End Using
        Return gesehen
    End Function
End Module
