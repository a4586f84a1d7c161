''' <summary>
''' Each button opens another form by its VB default instance and hides this one, so the user swaps
''' forms without closing any.
''' </summary>
Public Class pamukkale
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        efes.Show()
        ' Button1 goes to efes here, while efes uses Button1 for kapadokya, so a button's target
        ' depends on which form it sits on.
        Me.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        anıtkabir.Show()
        Me.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        kapadokya.Show()
        Me.Visible = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        galata_kulesi.Show()
        Me.Visible = False
    End Sub
End Class
