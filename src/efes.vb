''' <summary>
''' Each button shows one of four other forms through its VB default instance, then hides this form,
''' so the user moves between forms one at a time.
''' </summary>
Public Class efes
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        kapadokya.Show()
        ' Hiding instead of closing keeps this instance alive, so a later efes.Show() brings back
        ' the same form.
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        anıtkabir.Show()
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
