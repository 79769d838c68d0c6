''' <summary>
''' The channel grid: one row for each of the 128 channels of the image.
''' </summary>
Public Class AFCH

    Private Sub AFCH_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = GARNOVO.A
    End Sub

End Class
