''' <summary>
''' The DTMF screen: the ID, the PTT send options, the on and off times and the 15 codes.
''' </summary>
Public Class AFDTMF

    Private Sub AFDTMF_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = GARNOVO.A
    End Sub

End Class
