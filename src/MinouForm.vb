''' <summary>
''' Acts as a launcher: each button handler creates one of the other forms, shows it modally and
''' disposes it once the user closes it, so at most one child window from here is open at a time. On
''' load the instruction form is shown before this window appears, and the exit button closes this
''' form.
''' </summary>
Public Class MinouForm

    Private Sub xExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xExitButton.Click
        Me.Close()
    End Sub

    Private Sub xGridButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xGridButton.Click
        Dim form As New MinouGrid
        ' ShowDialog blocks until the child closes; a form closed after ShowDialog is hidden
        ' rather than disposed, so the explicit Dispose on the next line releases it.
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xWheelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xWheelButton.Click
        Dim form As New MinouWheel
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xCycleButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xCycleButton.Click
        Dim form As New MinouCycle
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xBipartiteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xBipartiteButton.Click
        Dim form As New MinouBipartite
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xBinaryTreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xBinaryTreeButton.Click
        Dim form As New MinouBinaryTree
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xHelpButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xHelpButton.Click
        Dim form As New MinouInstruction
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub MinouForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim form As New MinouInstruction
        ' Showing the dialog inside Load delays this window's first display until the instructions
        ' are closed.
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xHistoryButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xHistoryButton.Click
        Dim form As New MinouHistory
        form.ShowDialog()
        form.Dispose()
    End Sub

    Private Sub xZiZiButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles xZiZiButton.Click
        Dim form As New ZiZiGrid
        form.ShowDialog()
        form.Dispose()
    End Sub
End Class
