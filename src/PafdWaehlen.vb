''' <summary>
''' Asks where the design is saved when the Documents folder can't be used. Form2's own FileOk
''' handler writes the preview and Pfad2; the folder of the chosen file becomes MainPath. The
''' choice is made while Show() runs, since Form2's Save closes Form2 right after it.
''' </summary>
Public Class PafdWaehlen
    Inherits System.Windows.Forms.Form

    Private Sub PafdWaehlen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form2.SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            My.Settings.MainPath = System.IO.Path.GetDirectoryName(Form2.SaveFileDialog1.FileName)
            My.Settings.Save()
        End If
        Me.Close()
    End Sub
End Class
