Public Class AboutBoxTests

    ''' <summary>
    ''' Starts the program as its exe does and, one tick of a timer on its message loop at a time,
    ''' hands each step the open main window and About dialog. The last step closes the main window.
    ''' </summary>
    Private Shared Sub RunProgram(ParamArray steps As Action(Of Form1, AboutBox)())
        Dim failure As Exception = Nothing
        Dim nextStep = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                If main Is Nothing Then Return
                Dim about = Application.OpenForms.OfType(Of AboutBox)().FirstOrDefault()
                If failure IsNot Nothing Then
                    ' A step failed: close the dialog, then the main window, so that the program ends.
                    If about IsNot Nothing Then about.Close() Else main.Close()
                ElseIf nextStep < steps.Length Then
                    Dim current = steps(nextStep)
                    nextStep += 1
                    ' Outside the tick, so that the timer goes on ticking while a step waits on a modal dialog.
                    main.BeginInvoke(Sub()
                                         Try
                                             current(main, about)
                                         Catch ex As Exception
                                             failure = ex
                                         End Try
                                     End Sub)
                End If
            End Sub
        timer.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        timer.Dispose()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub ClickAbout(main As Form1)
        DirectCast(main.Controls("Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub AboutButtonOpensTheDialogOverTheMainWindow()
        RunProgram(
            Sub(main, about)
                Assert.Equal("Time Converter", main.Text)
                ClickAbout(main)
            End Sub,
            Sub(main, about)
                Assert.Same(main, about.Owner)
                Assert.Equal("Time Converter", about.Controls("Label5").Text)
                Assert.Equal("Version 1.06", about.Controls("Label6").Text)
                Assert.Equal("Sam Example", about.Controls("Label7").Text)
                Assert.Equal("", about.Controls("Label8").Text)
                Dim changelog = DirectCast(about.Controls("RichTextBox1"), RichTextBox)
                Assert.True(changelog.ReadOnly)
                Assert.Contains("Changelog [major changes only]", changelog.Text)
                Assert.EndsWith("Ver 1.00 - 02/20/2015 - Base build", changelog.Text)
                Assert.NotNull(DirectCast(about.Controls("PictureBox1"), PictureBox).Image)
                about.Close()
            End Sub,
            Sub(main, about) main.Close())
    End Sub

    <Fact>
    Public Sub EscAndCloseEachCloseTheDialogAndAboutOpensANewOne()
        Dim first As AboutBox = Nothing
        RunProgram(
            Sub(main, about) ClickAbout(main),
            Sub(main, about)
                first = about
                ' What Esc does: press the form's CancelButton (SendKeys reaches no window under Mono here).
                about.CancelButton.PerformClick()
            End Sub,
            Sub(main, about)
                Assert.Null(about)
                Assert.True(first.IsDisposed)
                ClickAbout(main)
            End Sub,
            Sub(main, about)
                Assert.NotSame(first, about)
                first = about
                DirectCast(about.Controls("Button1"), Button).PerformClick()
            End Sub,
            Sub(main, about)
                Assert.Null(about)
                Assert.True(first.IsDisposed)
                main.Close()
            End Sub)
    End Sub
End Class
