''' <summary>
''' The main window: an MDI container whose menu opens an image and shows the screens.
''' </summary>
Public Class A

    Private Sub A_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Ddgv.DGV_Clear(True)
        ' ReadToLoad fills the tone and offset lists' selections before AFoptional was ever
        ' shown, so the lists are filled here already.
        SC_CTCSS.CTCSS_INIT2()
        AFCH.Show()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            F_OpenFile.OpenFile(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub ChannelsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChannelsToolStripMenuItem.Click
        AFCH.Show()
        AFCH.Activate()
    End Sub

    Private Sub DTMFToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DTMFToolStripMenuItem.Click
        AFDTMF.Show()
        AFDTMF.Activate()
    End Sub

    Private Sub OptionalToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles OptionalToolStripMenuItem.Click
        AFoptional.Show()
        AFoptional.Activate()
    End Sub

End Class
