''' <summary>
''' Each of the four buttons calls Show on its own target (efes, kapadokya, pamukkale or
''' galata_kulesi), then sets Visible to False, which hides this form without closing it.
''' </summary>
Public Class anıtkabir
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        efes.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        kapadokya.Show()
        Me.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        pamukkale.Show()
        Me.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        galata_kulesi.Show()
        Me.Visible = False
    End Sub
End Class
