Public Class Store
    Private Sub Store_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.WebBack
    End Sub

    ''' <summary>
    ''' Stores the address of the design's picture and selects the DesignStore design in Form2.
    ''' Form2's update button loads the preview from it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.WebBack = TextBox1.Text
        My.Settings.Save()
        Form2.CheckBox9.Checked = True
        Me.Close()
    End Sub
End Class
