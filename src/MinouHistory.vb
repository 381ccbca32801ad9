''' <summary>
''' Switches which of five picture boxes the form shows. Each button handler except Exit writes the
''' Visible flag of all five boxes, so afterward exactly one is visible, or none after Clear.
''' Because every handler sets every flag, the result does not depend on which box was showing
''' before or on the order of clicks. Exit only closes the form.
''' </summary>
Public Class MinouHistory

    Private Sub xMinouButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xMinouButton.Click

        ' Hiding the other four here is what keeps at most one picture visible; a picture box
        ' added to the form needs a line in every handler for that to hold.
        xMinouPictureBox.Visible = True
        xLocationPictureBox.Visible = False
        xResultsPictureBox.Visible = False
        xTreePictureBox.Visible = False
        xSequentialPictureBox.Visible = False

    End Sub

    Private Sub xExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xExitButton.Click

        Close()

    End Sub

    Private Sub xLocationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xLocationButton.Click

        xMinouPictureBox.Visible = False
        xLocationPictureBox.Visible = True
        xResultsPictureBox.Visible = False
        xTreePictureBox.Visible = False
        xSequentialPictureBox.Visible = False

    End Sub

    Private Sub xResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xResultsButton.Click

        xMinouPictureBox.Visible = False
        xLocationPictureBox.Visible = False
        xResultsPictureBox.Visible = True
        xTreePictureBox.Visible = False
        xSequentialPictureBox.Visible = False

    End Sub

    Private Sub xClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xClearButton.Click

        ' Clear is the one handler that sets all five flags to False.
        xMinouPictureBox.Visible = False
        xLocationPictureBox.Visible = False
        xResultsPictureBox.Visible = False
        xTreePictureBox.Visible = False
        xSequentialPictureBox.Visible = False

    End Sub

    Private Sub xTreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xTreeButton.Click

        xMinouPictureBox.Visible = False
        xLocationPictureBox.Visible = False
        xResultsPictureBox.Visible = False
        xSequentialPictureBox.Visible = False
        ' The visible box is set last here, unlike in the other handlers, but nothing reads the
        ' flags between these lines, so only the final values matter.
        xTreePictureBox.Visible = True

    End Sub

    Private Sub xSequentialButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles xSequentialButton.Click

        xMinouPictureBox.Visible = False
        xLocationPictureBox.Visible = False
        xResultsPictureBox.Visible = False
        xSequentialPictureBox.Visible = True
        xTreePictureBox.Visible = False

    End Sub
End Class
