' A calling program's part: usage is Example <MessageBoxButtons name> <buy URL> <message>.
Module Example
    <STAThread>
    Sub Main(args As String())
        Dim form As New UserMessageForm()
        form.buttons = [Enum].Parse(GetType(MessageBoxButtons), args(0))
        form.BuyUrl = args(1)
        form.labelInfoText.Text = args(2)

        ' Captions of the left, middle and right buttons; a button with none is hidden.
        Dim captions As String() = {Nothing, Nothing, "OK"}
        Select Case form.buttons
            Case MessageBoxButtons.AbortRetryIgnore : captions = {"Abort", "Retry", "Ignore"}
            Case MessageBoxButtons.RetryCancel : captions = {Nothing, "Retry", "Cancel"}
            Case MessageBoxButtons.OKCancel : captions = {Nothing, "OK", "Cancel"}
        End Select
        Dim slots As Button() = {form.buttonLeft, form.buttonMiddle, form.buttonRight}
        For i = 0 To 2
            slots(i).Text = captions(i)
            slots(i).Visible = captions(i) IsNot Nothing
        Next

        Console.WriteLine(form.ShowDialog().ToString())
    End Sub
End Module
