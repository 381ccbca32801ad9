''' <summary>
''' Fills the help label with the game's instructions when the form loads, and closes the form when
''' Exit is clicked.
''' </summary>
Public Class MinouInstruction
    Private Sub xExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xExitButton.Click

        Close()

    End Sub

    Private Sub MinouInstruction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load

        ' This first assignment replaces any text the label already had; each later step appends a
        ' vbCrLf and a sentence, so every sentence begins on its own line, and the three leading
        ' spaces indent it.
        xHelpLabel.Text = "   Minou is a small cat who is hiding on one of the squares in the graph."

        xHelpLabel.Text = xHelpLabel.Text + vbCrLf + "   To find her, click on any square."

        xHelpLabel.Text = xHelpLabel.Text + vbCrLf +
            "   If she isn't there, the distance to the square where she is hiding will be displayed on your square."

        xHelpLabel.Text = xHelpLabel.Text + vbCrLf +
            "   The distance is the number of moves from your square to hers, where one move means following a black line from one square to another."

        xHelpLabel.Text = xHelpLabel.Text + vbCrLf +
            "   Keep clicking on squares until you find Minou."

        xHelpLabel.Text = xHelpLabel.Text + vbCrLf +
            "   Try to find her using as few guesses as possible."


    End Sub
End Class
