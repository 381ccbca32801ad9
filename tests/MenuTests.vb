Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The start, the menu, the instructions and the history, through the forms as the program joins them.
''' </summary>
Public Class MenuTests

    ''' <summary>
    ''' Runs act while a timer closes the newest open form other than keep, and returns the names
    ''' of the forms it closed, in order: every window the program opens modally ends this way.
    ''' </summary>
    Private Shared Function Closed(ByVal keep As Form, ByVal act As Action) As List(Of String)
        Dim names As New List(Of String)
        ' A forms Timer ticks through the message loop, so it fires only while act is pumping
        ' messages; Using stops it before the next test.
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick,
                Sub()
                    ' Visible skips forms already closed, and keep stays open while its children
                    ' are closed.
                    Dim forms = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso f IsNot keep).ToList()
                    ' Ticks before a window opens do nothing.
                    If forms.Count = 0 Then Exit Sub
                    ' The last open form is taken as the newest, so a window opened over another
                    ' is closed first.
                    names.Add(forms.Last().GetType().Name)
                    forms.Last().Close()
                End Sub
            timer.Start()
            act()
        End Using
        Return names
    End Function

    <Fact>
    Public Sub StartShowsTheInstructionsThenTheMenu()
        ' Run ends only when the menu, its main form, closes, so the instructions must close
        ' before the menu.
        Dim names = Closed(Nothing, Sub() Call New Global.Minou.My.MyApplication().Run(New String() {}))
        Assert.Equal({"MinouInstruction", "MinouForm"}, names)
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsFormAndExitCloses()
        Dim menu As New MinouForm
        ' Showing the menu alone opens the instructions, which must close before the buttons are
        ' used.
        Assert.Equal({"MinouInstruction"}, Closed(menu, AddressOf menu.Show))
        Dim buttons = {menu.xGridButton, menu.xHistoryButton, menu.xCycleButton, menu.xWheelButton,
                       menu.xBipartiteButton, menu.xBinaryTreeButton, menu.xHelpButton, menu.xZiZiButton}
        ' Each button's form is closed before the next click, so the names follow the button
        ' order.
        Dim names = Closed(menu, Sub() Array.ForEach(buttons, Sub(b) b.PerformClick()))
        Assert.Equal({"MinouGrid", "MinouHistory", "MinouCycle", "MinouWheel", "MinouBipartite",
                      "MinouBinaryTree", "MinouInstruction", "ZiZiGrid"}, names)
        menu.xExitButton.PerformClick()
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub InstructionsHoldSixIndentedParagraphsAndChooseGameCloses()
        Dim form As New MinouInstruction
        form.Show()
        ' Splitting on vbCrLf exactly, six paragraphs means five breaks, each paragraph opening
        ' with three spaces.
        Dim paragraphs = form.xHelpLabel.Text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(6, paragraphs.Length)
        Assert.All(paragraphs, Sub(p) Assert.StartsWith("   ", p))
        form.xExitButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HistoryShowsOnePictureAtATimeAndClearHidesThemAll()
        Dim form As New MinouHistory
        form.Show()
        Dim boxes = {form.xMinouPictureBox, form.xLocationPictureBox, form.xResultsPictureBox,
                     form.xTreePictureBox, form.xSequentialPictureBox}
        Dim buttons = {form.xMinouButton, form.xLocationButton, form.xResultsButton,
                       form.xTreeButton, form.xSequentialButton}
        For Each button In buttons
            button.PerformClick()
            ' Comparing the two Boolean sequences asserts that only the clicked button's picture
            ' is visible.
            Assert.Equal(buttons.Select(Function(b) b Is button), boxes.Select(Function(b) b.Visible))
        Next
        form.xClearButton.PerformClick()
        Assert.All(boxes, Sub(b) Assert.False(b.Visible))
        ' The history form closes and is disposed like the other forms.
        form.xExitButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

End Class
