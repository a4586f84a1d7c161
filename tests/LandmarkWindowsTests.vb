''' <summary>
''' Checks the program's five landmark windows through their My.Forms default instances, with each
''' test body run on a private STA thread by OnFormsThread. That helper waits at most 30 seconds and
''' rethrows any failure on the test thread with its original stack. Landmarks returns the windows
''' in a fixed order, so theory indexes 0 to 4 pick one window each.
''' </summary>
Public Class LandmarkWindowsTests
    ' My.Forms keeps its default instances per thread, so each test runs on a thread of its own.
    Private Shared Sub OnFormsThread(work As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(Sub()
                                               Try
                                                   work()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        ' A timed Join keeps a window left open from hanging the run, and the test fails instead.
        Assert.True(thread.Join(TimeSpan.FromSeconds(30)), "the windows' thread did not end")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Shared Function Landmarks() As Form()
        Dim forms = Global.Gitmeden_Gez.My.MyProject.Forms
        Return {forms.kapadokya, forms.efes, forms.anıtkabir, forms.pamukkale, forms.galata_kulesi}
    End Function

    <Fact>
    Public Sub ProgramOpensKapadokyaAndEndsWhenItCloses()
        Dim shown As Form() = Nothing
        OnFormsThread(Sub()
                          ' The timer ticks inside the message loop of Application.Run, so closing
                          ' every visible window 500 ms in lets Run return; stopping it first
                          ' makes it fire once.
                          Dim timer As New Timer With {.Interval = 500}
                          AddHandler timer.Tick, Sub()
                                                     timer.Stop()
                                                     shown = Landmarks().Where(Function(f) f.Visible).ToArray()
                                                     Array.ForEach(shown, Sub(f) f.Close())
                                                 End Sub
                          timer.Start()
                          Global.Gitmeden_Gez.My.MyProject.Application.Run(New String() {})
                      End Sub)
        ' Assert.Single fails on zero or several visible windows, so startup must show Kapadokya
        ' alone.
        Assert.Equal("Kapadokya", Assert.Single(shown).Text)
        Assert.NotNull(shown(0).BackgroundImage)
    End Sub

    <Theory, InlineData(0), InlineData(1), InlineData(2), InlineData(3), InlineData(4)>
    Public Sub EachButtonShowsTheLandmarkItNamesAndHidesItsWindow(index As Integer)
        OnFormsThread(Sub()
                          Dim windows = Landmarks()
                          Dim window = windows(index)
                          For Each button In window.Controls.OfType(Of Button)()
                              ' Each pass shows the window again because the previous click hid
                              ' it.
                              window.Show()
                              button.PerformClick()
                              ' Exactly one visible window means the click hid its own window,
                              ' unless the button names that window.
                              Dim shown = Assert.Single(windows, Function(w) w.Visible)
                              ' The shown window's title must be the button's text or begin with
                              ' it.
                              Assert.StartsWith(button.Text, shown.Text)
                              shown.Hide()
                          Next
                      End Sub)
    End Sub
End Class
