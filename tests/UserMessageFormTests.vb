' Each test shows a real UserMessageForm with ShowDialog, as a calling program does, and acts on it once it is shown.
Public Class UserMessageFormTests
    ''' <summary>
    ''' Runs act from the form's Shown event, which fires once the dialog is on screen, while
    ''' ShowDialog blocks until the form closes and then returns its DialogResult.
    ''' </summary>
    Private Shared Function ShowAndDo(form As UserMessageForm, act As Action) As DialogResult
        AddHandler form.Shown, Sub() act()
        Return form.ShowDialog()
    End Function

    <Theory>
    <InlineData(MessageBoxButtons.AbortRetryIgnore, 0, DialogResult.Abort)>
    <InlineData(MessageBoxButtons.AbortRetryIgnore, 1, DialogResult.Retry)>
    <InlineData(MessageBoxButtons.AbortRetryIgnore, 2, DialogResult.Ignore)>
    <InlineData(MessageBoxButtons.RetryCancel, 1, DialogResult.Retry)>
    <InlineData(MessageBoxButtons.RetryCancel, 2, DialogResult.Cancel)>
    <InlineData(MessageBoxButtons.OKCancel, 1, DialogResult.OK)>
    <InlineData(MessageBoxButtons.OKCancel, 2, DialogResult.Cancel)>
    <InlineData(MessageBoxButtons.OK, 2, DialogResult.OK)>
    <InlineData(MessageBoxButtons.RetryCancel, 0, DialogResult.Cancel)>
    Public Sub ButtonAnswersByButtonSet(buttons As MessageBoxButtons, slot As Integer, expected As DialogResult)
        Using form As New UserMessageForm()
            form.buttons = buttons
            ' The slot indexes left (0), middle (1) and right (2), so each InlineData row names
            ' which button of the chosen set gets clicked.
            Dim pressed As Button = {form.buttonLeft, form.buttonMiddle, form.buttonRight}(slot)
            Assert.Equal(expected, ShowAndDo(form, Sub() pressed.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub UnansweredDialogAnswersAsRightButtonAfterFiveSeconds()
        Using form As New UserMessageForm()
            form.buttons = MessageBoxButtons.AbortRetryIgnore
            Dim clock = Stopwatch.StartNew()
            ' The action does nothing, so only the form itself can close the dialog, and the
            ' expected answer is the right button's, Ignore for AbortRetryIgnore.
            Assert.Equal(DialogResult.Ignore, ShowAndDo(form, Sub()
                                                              End Sub))
            ' The 4.5 to 10 second range leaves slack around a five-second wait for timer and
            ' scheduling delays.
            Assert.InRange(clock.Elapsed.TotalSeconds, 4.5, 10)
        End Using
    End Sub

    <Fact>
    Public Sub BuyNowStartsBuyUrlAndLeavesDialogOpen()
        ' A fresh random folder means a marker file left by an earlier run cannot make the final
        ' check pass.
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim script = IO.Path.Combine(folder, "buy.sh")
        Dim ran = IO.Path.Combine(folder, "ran")
        ' Running the script creates the marker file, which proves that the Buy Now click launched
        ' BuyUrl; the shebang and chmod make it executable on Unix-like systems.
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & ran & "'" & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim openAfterClicks As New List(Of Boolean)
        Using form As New UserMessageForm()
            form.buttons = MessageBoxButtons.OK
            ShowAndDo(form, Sub()
                                ' An empty BuyUrl fails inside the form, which swallows it.
                                form.BuyUrl = ""
                                form.buttonBuyNow.PerformClick()
                                ' Visible is recorded after each click, and both values must be
                                ' True, so neither a failing nor a successful launch closes the
                                ' dialog.
                                openAfterClicks.Add(form.Visible)
                                form.BuyUrl = script
                                form.buttonBuyNow.PerformClick()
                                openAfterClicks.Add(form.Visible)
                                ' Closing the form here ends ShowDialog so the test can go on.
                                form.Close()
                            End Sub)
        End Using
        Assert.Equal({True, True}, openAfterClicks)
        Dim waited = Stopwatch.StartNew()
        ' The launched process runs on its own and may create the file after the dialog closes, so
        ' this polls for up to ten seconds.
        While Not IO.File.Exists(ran) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Assert.True(IO.File.Exists(ran))
    End Sub
End Class
