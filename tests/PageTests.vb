''' <summary>
''' Revealing tasks and checking typed answers on the eight exercise pages, through the forms' own
''' Click and KeyPress handlers.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' These are the exact MsgBox texts for a right answer, an empty input and a wrong input. Enter
    ''' returns the MsgBox text, so assertions compare against these character for character.
    ''' </summary>
    Private Const Richtig As String = "Richtig"
    Private Const Leer As String = "Bitte eíne Eingabe machen!"
    Private Const Falsch As String = "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen."

    ''' <summary>
    ''' Passing False searches only the page's direct controls. Single throws if the name is missing
    ''' or occurs twice, so a renamed or nested control fails the test at once.
    ''' </summary>
    Private Shared Function Find(page As Form, name As String) As Control
        Return page.Controls.Find(name, False).Single()
    End Function

    ''' <summary>
    ''' Each row is a task label, its answer box, the right answer and the solution button that a
    ''' wrong answer shows. An empty answer leaves the box editable; a right one locks it; a wrong
    ''' one writes the right answer in, locks the box and shows the solution button.
    ''' </summary>
    Private Shared Sub CheckAnswers(Of T As {Form, New})(tasks As String(,))
        Using page As New T()
            page.Show()
            For i As Integer = 0 To tasks.GetUpperBound(0)
                Click(Find(page, tasks(i, 0)))
                Dim box As TextBoxBase = Find(page, tasks(i, 1))
                ' The empty input comes first because it must leave the box editable for the right
                ' answer typed next.
                Assert.Equal(Leer, Enter(box, ""))
                Assert.False(box.ReadOnly, tasks(i, 1))
                Assert.Equal(Richtig, Enter(box, tasks(i, 2)))
                Assert.True(box.ReadOnly, tasks(i, 1))
                Assert.False(Find(page, tasks(i, 3)).Visible, tasks(i, 3))
            Next
        End Using
        ' A second fresh page is needed because the first pass has locked every box. "0" serves as
        ' the wrong answer for every row, since no expected answer equals it.
        Using page As New T()
            page.Show()
            For i As Integer = 0 To tasks.GetUpperBound(0)
                Click(Find(page, tasks(i, 0)))
                Dim box As TextBoxBase = Find(page, tasks(i, 1))
                Assert.Equal(Falsch, Enter(box, "0"))
                ' After a wrong answer the box holds exactly the right answer, for example "60" in
                ' Eintrag10 on Bruch0.
                Assert.Equal(tasks(i, 2), box.Text)
                Assert.True(box.ReadOnly, tasks(i, 1))
                Assert.True(Find(page, tasks(i, 3)).Visible, tasks(i, 3))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Every task label, clicked once, disables itself and reveals one answer box or solution
    ''' button; rewrittenTexts is how many of the page's task texts the clicks change.
    ''' </summary>
    Private Shared Sub CheckReveal(Of T As {Form, New})(rewrittenTexts As Integer)
        Using page As New T()
            page.Show()
            ' The controls are snapshotted once, so texts can be compared by index before and
            ' after the clicks.
            Dim controls As Control() = page.Controls.Cast(Of Control)().ToArray()
            ' shown is a function, not a list, so each call re-reads Visible. Only controls named
            ' Eintrag… or Loesung… count.
            Dim shown = Function() controls.Where(Function(c) c.Visible AndAlso (c.Name.StartsWith("Eintrag") OrElse c.Name.StartsWith("Loesung"))).ToList()
            Dim texts As Control() = controls.Where(Function(c) c.Name.StartsWith("Text")).ToArray()
            Dim before As String() = texts.Select(Function(c) c.Text).ToArray()
            For Each task As Control In controls.Where(Function(c) c.Name.StartsWith("Aufgabe"))
                Dim wasShown = shown()
                Click(task)
                Assert.False(task.Enabled, task.Name)
                ' Except against the set shown before the click leaves only what this click
                ' revealed. Single demands exactly one, so a label that reveals two controls or
                ' none fails.
                Assert.Single(shown().Except(wasShown))
            Next
            ' Counts the Text controls whose text differs from the snapshot at the same index. For
            ' example, Bruch0 must end with 6 changed texts after all its task labels are clicked.
            Assert.Equal(rewrittenTexts, texts.Where(Function(c, i) c.Text <> before(i)).Count())
        End Using
    End Sub

    <Fact>
    Public Sub TaskLabelsRevealTheirTasks()
        ' Each number is how many task texts on that page the clicks on all its task labels
        ' rewrite.
        CheckReveal(Of Bruch0)(6)
        CheckReveal(Of Bruch01)(9)
        CheckReveal(Of Bruch02)(10)
        CheckReveal(Of Bruch03)(7)
        CheckReveal(Of Bruch04)(10)
        CheckReveal(Of Bruch05)(10)
        CheckReveal(Of Bruch06)(11)
        CheckReveal(Of Bruch07)(8)
    End Sub

    <Fact>
    Public Sub Bruch0ChecksAnswers()
        ' Each row is task label, box, right answer and solution button. Answers are typed as
        ' written, e.g. "2*2*2*2*5*23", the factors of 1840. Box numbers need not match label
        ' names: Aufgabe1b goes with Eintrag3.
        CheckAnswers(Of Bruch0)({
            {"Aufgabe1", "Eintrag1", "2*2*2*2*5*23", "Loesung1"},
            {"Aufgabe1b", "Eintrag3", "2*2*2*2*2*101", "Loesung1b"},
            {"Aufgabe2", "Eintrag5", "3*3*3*3*3*199", "Loesung2"},
            {"Aufgabe2b", "Eintrag7", "2*2*2*7*997", "Loesung2b"},
            {"Aufgabe2d", "Eintrag9", "11*89*463", "Loesung2d"},
            {"Aufgabe3", "Eintrag10", "60", "Loesung3"},
            {"Aufgabe5", "Eintrag12", "39312", "Loesung5"},
            {"Aufgabe7", "Eintrag14", "19683", "Loesung7"}})
    End Sub

    <Fact>
    Public Sub Bruch01ChecksAnswers()
        CheckAnswers(Of Bruch01)({
            {"Aufgabe9", "Eintrag1", "1890", "Loesung1"},
            {"Aufgabe11", "Eintrag3", "31104", "Loesung3"},
            {"Aufgabe13", "Eintrag5", "3", "Loesung5"},
            {"Aufgabe15", "Eintrag7", "kein", "Loesung7"},
            {"Aufgabe17", "Eintrag9", "36", "Loesung9"}})
        ' The prompt's "kein" stands for the ggT 1, which counts as right too.
        Using page As New Bruch01()
            ' A fresh page is needed because CheckAnswers has disposed its pages, and a box locks
            ' after its first answer.
            page.Show()
            Click(page.Aufgabe15)
            Assert.Equal(Richtig, Enter(page.Eintrag7, "1"))
        End Using
    End Sub

    <Fact>
    Public Sub Bruch02ChecksAnswers()
        ' On this page the numbers in task, box and solution names follow separate sequences, e.g.
        ' Aufgabe19 with Eintrag3 and Loesung2.
        CheckAnswers(Of Bruch02)({
            {"Aufgabe19", "Eintrag3", "41", "Loesung2"},
            {"Aufgabe21", "Eintrag8", "252", "Loesung4"},
            {"Aufgabe23", "Eintrag12", "24", "Loesung6"},
            {"Aufgabe25", "Eintrag16", "5005", "Loesung8"},
            {"Aufgabe27", "Eintrag20", "504", "Loesung10"}})
    End Sub

    <Fact>
    Public Sub Bruch03ChecksAnswers()
        CheckAnswers(Of Bruch03)({
            {"Aufgabe29", "Eintrag3", "17", "Loesung2"},
            {"Aufgabe31", "Eintrag8", "10", "Loesung4"},
            {"Aufgabe33", "Eintrag12", "2", "Loesung6"}})
    End Sub

    <Fact>
    Public Sub Bruch04ChecksAnswers()
        ' Every answer in the first pass is right, so no wrong answer sets fehler. Loesung2a must
        ' therefore stay hidden after the right 45.
        CheckAnswers(Of Bruch04)({
            {"Aufgabe35", "Eintrag1", "9", "Loesung1"},
            {"Aufgabe1b", "Eintrag5", "78", "Loesung1b"},
            {"Aufgabe2a", "Eintrag9", "45", "Loesung2a"},
            {"Aufgabe3", "Eintrag14", "1", "Loesung3"},
            {"Aufgabe3b", "Eintrag19", "10", "Loesung3b"},
            {"Aufgabe39", "Eintrag24", "5", "Loesung5"},
            {"Aufgabe41", "Eintrag27", "1", "Loesung7"},
            {"Aufgabe43", "Eintrag29", "1", "Loesung9"}})
    End Sub

    ''' <summary>
    ''' A right 45 in Eintrag9 also shows Loesung2a once a wrong answer elsewhere on the page has
    ''' set the shared flag fehler.
    ''' </summary>
    <Fact>
    Public Sub Bruch04RightAnswerAfterAWrongOneShowsSolution()
        Using page As New Bruch04()
            page.Show()
            ' Both labels are clicked first so both boxes are revealed. The wrong answer in
            ' Eintrag1 must come before the right one in Eintrag9.
            Click(page.Aufgabe2a)
            Click(page.Aufgabe35)
            Assert.Equal(Falsch, Enter(page.Eintrag1, "0"))
            Assert.Equal(Richtig, Enter(page.Eintrag9, "45"))
            Assert.True(page.Eintrag9.ReadOnly)
            ' Here the solution is visible despite a right answer, which is the opposite of what
            ' CheckAnswers expects on a clean page.
            Assert.True(page.Loesung2a.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Bruch05ChecksAnswers()
        CheckAnswers(Of Bruch05)({
            {"Aufgabe44", "Eintrag3", "315", "Loesung1"},
            {"Aufgabe45a", "Eintrag8", "213", "Loesung2a"},
            {"Aufgabe46", "Eintrag12", "10", "Loesung3"},
            {"Aufgabe47", "Eintrag15", "3", "Loesung4"},
            {"Aufgabe48", "Eintrag18", "72", "Loesung5"},
            {"Aufgabe49", "Eintrag22", "290", "Loesung6"}})
    End Sub

    <Fact>
    Public Sub Bruch06ChecksAnswers()
        CheckAnswers(Of Bruch06)({
            {"Aufgabe51", "Eintrag2", "3", "Loesung1"},
            {"Aufgabe51b", "Eintrag6", "111", "Loesung1b"},
            {"Aufgabe52a", "Eintrag10", "9900", "Loesung2a"},
            {"Aufgabe53", "Eintrag13", "6000", "Loesung3"},
            {"Aufgabe55", "Eintrag17", "20", "Loesung5"},
            {"Aufgabe57", "Eintrag23", "112500", "Loesung7"}})
    End Sub

    <Fact>
    Public Sub Bruch07ChecksAnswers()
        CheckAnswers(Of Bruch07)({
            {"Aufgabe59", "Eintrag4", "2000", "Loesung2"},
            {"Aufgabe61", "Eintrag7", "3", "Loesung4"},
            {"Aufgabe63", "Eintrag11", "15", "Loesung6"},
            {"Aufgabe65", "Eintrag15", "6", "Loesung8"}})
    End Sub

End Class
