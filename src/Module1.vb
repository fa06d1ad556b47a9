''' <summary>
''' Stores the first comma-separated piece of the command line in strHomeUrl, then runs Form1 as the
''' main form.
''' </summary>
Module Module1
    Friend strHomeUrl As String = ""

    <STAThread()> _
    Public Sub Main()
        Dim words As String() = Command.Split(New [Char]() {","c})

        ' Split always returns at least one element, and VB compares Nothing as an empty string,
        ' so a blank command line leaves strHomeUrl empty.
        If words(0) <> Nothing Then
            strHomeUrl = words(0)
        End If

        Application.Run(My.Forms.Form1)
    End Sub

End Module
