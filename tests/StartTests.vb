''' <summary>
''' Starts the program through its entry point, with and without arguments, and checks the first
''' screen it shows. Each test queues a callback with OnShown before calling Main, because Main
''' waits on that screen; the callback records its fields and clicks its back menu so Main returns.
''' </summary>
Public Class StartTests

    ' Runs act once, on the first screen that the start has up, when the program is idle.
    Private Sub OnShown(ByVal act As Action(Of Form))
        ' Declared before assignment so the lambda can remove itself, running act once though Idle
        ' keeps firing.
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      ' Idle can fire before any screen opens; the handler then waits for a later
                      ' Idle.
                      If Application.OpenForms.Count = 0 Then Return
                      RemoveHandler Application.Idle, handler
                      act(Application.OpenForms(0))
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    <Fact>
    Public Sub DetailsShowsTheNumberAndLinesAndBackClosesIt()
        Dim details As frmDetails = Nothing, number As String = Nothing, lines As String = Nothing
        OnShown(Sub(form)
                    details = form
                    number = details.txtPhoneNo.Text
                    lines = details.txtNameAdd.Text
                    details.mnuBack.PerformClick()
                End Sub)

        ' The first argument becomes the number; the other two are joined with vbCrLf.
        modMain.Main({"01632 960123", "Jane Doe", "12 High Street"})

        Assert.Equal("01632 960123", number)
        Assert.Equal("Jane Doe" & vbCrLf & "12 High Street", lines)
        Assert.True(details.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsItsTextAndBackHidesItToBeShownAgain()
        Dim about As frmAbout = Nothing
        OnShown(Sub(form)
                    about = form
                    about.mnuBack.PerformClick()
                End Sub)

        modMain.Main({})

        Dim text As String = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout)).GetString("txtAbout.Text")
        Assert.False(about.Visible)
        Assert.False(about.IsDisposed)
        Assert.Equal(text, about.txtAbout.Text)
        ' Showing it again checks that the hidden screen keeps its text.
        about.Show()
        Assert.Equal(text, about.txtAbout.Text)
        about.Dispose()
    End Sub

End Class
