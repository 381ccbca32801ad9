''' <summary>
''' A hide-and-seek game on a form of fifteen buttons numbered 0 to 14: a random index hides Minou,
''' and each click on another button labels it with a distance worked out from parity. Every button
''' handler passes its own index to ButtonReport, which reads and updates the shared minou, guesses
''' and minouHidden fields. A click on Minou's button places her picture over that button and shows
''' a message graded by the guess count. After that, clicks are ignored until Start runs ResetGame,
''' clears the labels and draws a new hiding place. Load does the same but leaves the labels as they
''' are.
''' </summary>
Public Class MinouBipartite

#Region "Member Data"

    ''' <summary>
    ''' Exclusive upper bound for RNG.Next, so minou always falls in 0 to 14, which matches the
    ''' handlers Button0 to Button14.
    ''' </summary>
    Const Buttons As Integer = 15
    Public minou As Integer
    Public guesses As Integer
    ''' <summary>
    ''' Set False once Minou is found; ButtonReport then returns at once, so the board stays frozen
    ''' until ResetGame sets it True again.
    ''' </summary>
    Public minouHidden As Boolean
    Public RNG As New Random

#End Region

#Region "Helper Methods"

    ''' <summary>
    ''' Resets only the counter and visibility; callers must also pick a new minou, and Start must
    ''' clear the button texts.
    ''' </summary>
    Private Sub ResetGame()
        guesses = 0
        xMinouPictureBox.Visible = False
        xGuessesLabel.Visible = False
        minouHidden = True
    End Sub

    ''' <summary>
    ''' Returns 0 on Minou's button, 1 when the two indices differ in parity (odd sum) and 2 when
    ''' they share it; e.g. minou 4: index 7 gives 11, so 1; index 10 gives 14, so 2.
    ''' </summary>
    Private Function Distance(ByVal startAt)
        If startAt = minou Then Return 0
        Return If((startAt + minou) Mod 2 = 1, 1, 2)
    End Function

    Private Sub ButtonReport(ByVal sender As Object, ByVal buttonNumber As Integer)
        If Not minouHidden Then Exit Sub

        ' Otherwise, Minou is hidden
        If minou = buttonNumber Then
            guesses += 1
            ' The picture takes the clicked button's location, so it appears exactly where the
            ' player clicked.
            xMinouPictureBox.Location = sender.location
            xMinouPictureBox.Visible = True
            xGuessesLabel.Visible = True
            ' The count includes the winning click: 9 or more gets the "less" prompt, 2 to 8 gets
            ' praise, and 1 gets congratulations.
            If guesses > 8 Then
                xGuessesLabel.Text = "You found Minou in " & guesses & " guesses.  Can you find her in less?"
            ElseIf guesses > 1 Then
                xGuessesLabel.Text = "You found Minou in " & guesses & " guesses.  Well done!"
            Else
                xGuessesLabel.Text = "You found Minou in 1 guess. Congratulations!"
            End If
            minouHidden = False
        Else
            ' A button counts as a guess only while its text is empty, so clicking a labelled
            ' button again adds nothing and keeps its label.
            If sender.text = String.Empty Then
                guesses += 1
                sender.text = Distance(buttonNumber).ToString
            End If  ' If no text yet written
        End If  ' If Minou found
    End Sub

#End Region

#Region "Button Click Procedures"

    ''' <summary>
    ''' Each handler passes a fixed index, and that index is the number compared against minou.
    ''' </summary>
    Private Sub Button0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button0.Click
        ButtonReport(sender, 0)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ButtonReport(sender, 1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ButtonReport(sender, 2)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ButtonReport(sender, 3)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ButtonReport(sender, 4)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ButtonReport(sender, 5)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ButtonReport(sender, 6)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ButtonReport(sender, 7)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ButtonReport(sender, 8)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ButtonReport(sender, 9)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ButtonReport(sender, 10)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ButtonReport(sender, 11)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ButtonReport(sender, 12)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ButtonReport(sender, 13)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ButtonReport(sender, 14)
    End Sub

#End Region

#Region "Game Control Click Procedures"

    Private Sub xStartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xStartButton.Click
        ResetGame()

        Button0.Text = String.Empty
        Button1.Text = String.Empty
        Button2.Text = String.Empty
        Button3.Text = String.Empty
        Button4.Text = String.Empty
        Button5.Text = String.Empty
        Button6.Text = String.Empty
        Button7.Text = String.Empty
        Button8.Text = String.Empty
        Button9.Text = String.Empty
        Button10.Text = String.Empty
        Button11.Text = String.Empty
        Button12.Text = String.Empty
        Button13.Text = String.Empty
        Button14.Text = String.Empty

        ' The new hiding place is drawn only after the labels are cleared and ResetGame has set
        ' minouHidden.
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
        ' Each click toggles the picture, showing it or hiding it again.
        xTheoryPictureBox.Visible = Not xTheoryPictureBox.Visible
    End Sub

#End Region

End Class
