''' <summary>
''' A message dialog whose three buttons return results that depend on the caller-set buttons
''' layout, closing the form after each press. Five seconds after loading, a timer presses the right
''' button, so an unattended dialog ends with Ignore, Cancel or OK. A separate button opens BuyUrl.
''' </summary>
Public Class UserMessageForm
    ''' <summary>
    ''' Set this before showing the form, since every handler reads it, and layouts that no case
    ''' matches leave DialogResult unchanged.
    ''' </summary>
    Public buttons As MessageBoxButtons
    Public BuyUrl As String
    Private Sub UserMessageForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Interval = 5000
        Timer1.Enabled = True
    End Sub

    Private Sub buttonLeft_Click(sender As Object, e As EventArgs) Handles buttonLeft.Click
        ' Left yields Abort only for AbortRetryIgnore, and for other layouts it closes without
        ' setting a result.
        If buttons = MessageBoxButtons.AbortRetryIgnore Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        End If
        Me.Close()
    End Sub

    Private Sub buttonMiddle_Click(sender As Object, e As EventArgs) Handles buttonMiddle.Click
        Select Case buttons
            Case MessageBoxButtons.AbortRetryIgnore : Me.DialogResult = System.Windows.Forms.DialogResult.Retry
            Case MessageBoxButtons.RetryCancel : Me.DialogResult = System.Windows.Forms.DialogResult.Retry
            Case MessageBoxButtons.OKCancel : Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End Select
        Me.Close()
    End Sub

    Private Sub buttonRight_Click(sender As Object, e As EventArgs) Handles buttonRight.Click
        Select Case buttons
            Case MessageBoxButtons.AbortRetryIgnore : Me.DialogResult = System.Windows.Forms.DialogResult.Ignore
            Case MessageBoxButtons.RetryCancel : Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Case MessageBoxButtons.OK : Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Case MessageBoxButtons.OKCancel : Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End Select
        Me.Close()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The timer is disabled first so the automatic press happens once.
        Timer1.Enabled = False
        Me.buttonRight_Click(Nothing, Nothing)
    End Sub

    Private Sub buttonBuyNow_Click(sender As Object, e As EventArgs) Handles buttonBuyNow.Click
        Try
            ' A failure to launch is swallowed and the dialog stays open.
            System.Diagnostics.Process.Start(BuyUrl)
        Catch ex As Exception
        End Try
    End Sub
End Class
