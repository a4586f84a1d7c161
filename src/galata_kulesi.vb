''' <summary>
''' Each of four buttons shows another form by its VB default instance and hides this one, so one
''' click moves the user to a different form.
''' </summary>
Public Class galata_kulesi

    Private Sub Galata_kulesi_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' This handler hides before showing, the reverse of its siblings; either order ends with
        ' this form hidden and the target shown.
        Me.Visible = False
        efes.Show()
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
        ' Button numbers do not match targets across forms: Button1 leads to kapadokya here but to
        ' galata_kulesi on kapadokya.
        kapadokya.Show()
        Me.Visible = False
    End Sub
End Class
