''' <summary>
''' Lets the user switch between a WEP control and a WPA control, and between the random and custom
''' group boxes of whichever is in front. The shared method flag records the active control, and
''' both button captions mirror the current choices.
''' </summary>
Public Class MainForm
    'wep = true; wpa = false
    Private method As Boolean = True

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        method = True
        btnMethod.Text = "WEP"
        btnType.Text = "Type - Random"
        WpaCtrl.panelCustom.Visible = False
    End Sub


    Private Sub WEPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles WEPToolStripMenuItem.Click
        method = True
        btnMethod.Text = "WEP"
        WepCtrl.BringToFront()
        ' Must follow the flag update, because the Random handler reads method to pick which
        ' control's group box to raise; every method switch therefore resets the type to Random.
        RandomToolStripMenuItem.PerformClick()
    End Sub

    Private Sub WPAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles WPAToolStripMenuItem.Click
        method = False
        btnMethod.Text = "WPA"

        WpaCtrl.BringToFront()
        RandomToolStripMenuItem.PerformClick()
    End Sub


    Private Sub RandomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        RandomToolStripMenuItem.Click
        If Not method Then
            WpaCtrl.gbRandom.BringToFront()
        Else
            WepCtrl.gbRandom.BringToFront()
        End If
        btnType.Text = "Type - Random"
    End Sub

    Private Sub CustomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        CustomToolStripMenuItem.Click
        ' False means WPA, so the WPA control's custom group is raised.
        If Not method Then
            WpaCtrl.gbCustom.BringToFront()
        Else
            WepCtrl.gbCustom.BringToFront()
        End If
        btnType.Text = "Type - Custom"
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        My.Forms.InfoForm.ShowDialog()
    End Sub

End Class
