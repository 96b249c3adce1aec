Imports Batterie_anzeige

Public Class StoreTests
    <Fact>
    Public Sub TheStoreAddressSelectsTheDesignAndTheUpdateButtonShowsItsPicture()
        Dim f As Form2 = ErsterStart()
        Dim bild As String = BildAdresse(60)
        ' The first address is one whose download the test expects to fail, leaving the preview
        ' empty; the second is a readable local JPEG 60 pixels wide.
        For Each adresse In {"http://127.0.0.1:9/design.jpg", bild}
            f.TabControl1.SelectedTab = f.TabPage5
            ' Button4 on TabPage5 opens the Store window, which is closed and disposed by its own
            ' save button.
            f.Button4.PerformClick()
            Dim s As Store = Batterie_anzeige.My.MyProject.Forms.Store
            Assert.True(s.Visible)
            s.TextBox1.Text = adresse
            s.Button1.PerformClick()
            Assert.True(s.IsDisposed)
            Assert.Equal(adresse, Settings.WebBack)
            ' Store checks CheckBox9, and that is expected to select RadioButton1, the DesignStore
            ' design.
            Assert.True(f.RadioButton1.Checked)
            f.Button7.PerformClick()
            If adresse = bild Then
                Assert.Equal(60, f.PictureBox13.Image.Width)
            Else
                Assert.Null(f.PictureBox13.Image)
            End If
        Next
        ' The store window opens with the stored address.
        f.Button4.PerformClick()
        Assert.Equal(bild, Batterie_anzeige.My.MyProject.Forms.Store.TextBox1.Text)

        ' After Save and a new start, the stored design and address bring back both the selection
        ' and the preview picture.
        f.Button1.PerformClick()
        f = Starten()
        Assert.True(f.RadioButton1.Checked)
        Assert.Equal(60, f.PictureBox13.Image.Width)
    End Sub
End Class
