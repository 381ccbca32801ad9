''' <summary>
''' The binary tree game: spot 0 is the root, and the children of spot n are 2n + 1 and 2n + 2.
''' </summary>
Public Class MinouBinaryTree

#Region "Member Data"

    ''' <summary>
    ''' Must match the fifteen spot buttons, numbered 0 to 14.
    ''' </summary>
    Const Buttons As Integer = 15
    Public minou As Integer
    Public guesses As Integer
    Public minouHidden As Boolean
    Public RNG As New Random

#End Region

#Region "Helper Methods"

    Private Sub ResetGame()
        guesses = 0
        xMinouPictureBox.Visible = False
        xGuessesLabel.Visible = False
        minouHidden = True
    End Sub

    Private Function Distance(ByVal startAt As Integer) As Integer
        ' A higher number is never nearer the root, so it moves up to its parent, (n - 1) \ 2, until
        ' both meet at their nearest common ancestor. Example: spots 7 and 8 meet at 3, so 2.
        Dim other As Integer = minou
        Dim moves As Integer = 0
        Do Until startAt = other
            If startAt > other Then startAt = (startAt - 1) \ 2 Else other = (other - 1) \ 2
            moves += 1
        Loop
        Return moves
    End Function

    Private Sub ButtonReport(ByVal sender As Object, ByVal buttonNumber As Integer)
        ' Once the cat is found, clicks are ignored until the game is reset.
        If Not minouHidden Then Exit Sub

        ' Otherwise, Minou is hidden
        If minou = buttonNumber Then
            ' The click that finds the cat counts as a guess too.
            guesses += 1
            ' The cat picture is placed over the clicked spot.
            xMinouPictureBox.Location = sender.location
            xMinouPictureBox.Visible = True
            xGuessesLabel.Visible = True
            ' More than 8 guesses asks the player to do better; 2 to 8 gets praise.
            If guesses > 8 Then
                xGuessesLabel.Text = "You found Minou in " & guesses & " guesses.  Can you find her in less?"
            ElseIf guesses > 1 Then
                xGuessesLabel.Text = "You found Minou in " & guesses & " guesses.  Well done!"
            Else
                xGuessesLabel.Text = "You found Minou in 1 guess. Congratulations!"
            End If
            minouHidden = False
        Else
            ' A spot that already shows its distance is not counted again. The restart button
            ' clears every text so this check works in a new round.
            If sender.text = String.Empty Then
                guesses += 1
                sender.text = Distance(buttonNumber).ToString
            End If  ' If no text yet written
        End If  ' If Minou found
    End Sub

#End Region

#Region "Button Click Procedures"

    ''' <summary>
    ''' Each spot button is named Button and its number, so one procedure serves them all.
    ''' </summary>
    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, _
        Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, _
        Button12.Click, Button13.Click, Button14.Click
        ButtonReport(sender, CInt(sender.Name.Substring(6)))
    End Sub

#End Region

#Region "Game Control Click Procedures"

    Private Sub xStartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xStartButton.Click
        ResetGame()

        For spot As Integer = 0 To Buttons - 1
            Controls("Button" & spot).Text = String.Empty
        Next

        ' The upper bound of Next is exclusive, so this picks 0 to 14.
        minou = RNG.Next(0, Buttons)
    End Sub

    Private Sub Minou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResetGame()
        minou = RNG.Next(0, Buttons)
    End Sub

    Private Sub xExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xExitButton.Click
        Me.Close()
    End Sub

    Private Sub xTheoryButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xTheoryButton.Click
        xTheoryPictureBox.Visible = Not xTheoryPictureBox.Visible
    End Sub

#End Region

End Class
