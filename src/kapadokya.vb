''' <summary>
''' Each button switches to another form, shown through its VB default instance, and then hides this
''' form, leaving it alive for reuse.
''' </summary>
Public Class kapadokya
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        efes.Show()
        ' Visible set to False hides without disposing, so a later kapadokya.Show() reuses this
        ' same instance and its state.
        Me.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        anıtkabir.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        pamukkale.Show()
        Me.Visible = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        galata_kulesi.Show()
        Me.Visible = False
    End Sub
End Class
