''' <summary>
''' A modal prompt for one line of text.
''' </summary>
Public Class InputDialog

    ''' <summary>
    ''' Returns the text typed, or "" when the prompt is cancelled.
    ''' </summary>
    Public Shared Function InputBox(ByVal prompt As String, ByVal title As String, ByVal defaultResponse As String) As String
        Return Microsoft.VisualBasic.Interaction.InputBox(prompt, title, defaultResponse)
    End Function

End Class
