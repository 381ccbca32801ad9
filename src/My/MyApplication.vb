Namespace My

    ''' <summary>
    ''' The start: My.Application opens the menu as its main form, and closing the menu ends the program.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Minou.MinouForm
        End Sub

    End Class

End Namespace
