''' <summary>
''' The grid game with ZiZi hiding: only the title, the background and the name in the found
''' messages are her own.
''' </summary>
Public Class ZiZiGrid
    Inherits MinouGrid

    Public Sub New()
        catName = "ZiZi"
        Me.BackgroundImage = My.Resources.Resources.FindZiZi
        Me.Text = "Finding ZiZi on a Grid"
    End Sub

End Class
