Public Class Form1
    ''' <summary>
    ''' The scan interval follows the setting as Form2_Load reads it: "10" is ten seconds, any
    ''' other value one second.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.Interval = "10" Then
            Timer1.Interval = 10000
        Else
            Timer1.Interval = 1000
        End If
        Timer1.Start()
        akkustand()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        akkustand()
    End Sub

    ''' <summary>
    ''' Shows the charge in percent. A system that reports no battery throws here, and the window
    ''' keeps its last value.
    ''' </summary>
    Private Sub akkustand()
        Try
            Dim prozent As Integer = CInt(SystemInformation.PowerStatus.BatteryLifePercent * 100)
            ProgressBar1.Value = prozent
            Label1.Text = prozent & " %"
        Catch ex As Exception
        End Try
    End Sub
End Class
