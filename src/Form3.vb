''' <summary>
''' On each tick handler call, shows Form1, re-enables this form, then closes it.
''' </summary>
Public Class Form3
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.Show()
        Me.Enabled = True
        Me.Close()
    End Sub
End Class
