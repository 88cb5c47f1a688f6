''' <summary>
''' Drives the real form as a user would: type the scores, check the choices, click a button, then
''' read the boxes and the messages it showed.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new FormTests for every test, so each test gets a fresh form that is shown in
    ''' the constructor and disposed in Dispose, and no typed score or checked choice carries over
    ''' between tests.
    ''' </summary>
    Private ReadOnly form As New CharacterCreatorMain()

    Public Sub New()
        ' The form must be visible, because PerformClick raises Click only for a button that can
        ' be selected.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' This order fixes the index meaning used throughout: 0 Strength, 1 Dexterity, 2 Constitution,
    ''' 3 Intelligence, 4 Wisdom, 5 Charisma. Type's arguments, Scores' results and the subrace
    ''' test's box numbers all follow it.
    ''' </summary>
    Private Function Boxes() As TextBox()
        Return {form.txtStrength, form.txtDexterity, form.txtConstitution, form.txtIntelligence, form.txtWisdom, form.txtCharisma}
    End Function

    Private Sub Type(ParamArray scores As String())
        For i = 0 To 5
            Boxes()(i).Text = scores(i)
        Next
    End Sub

    Private Function Scores() As String()
        Return Boxes().Select(Function(box) box.Text).ToArray()
    End Function

    Private Sub Check(ParamArray names As String())
        For Each name In names
            ' Find also searches nested containers, and Single fails the test if a name is missing
            ' or appears twice. Checking a radio button unchecks the others in its container, so
            ' one name per group is enough.
            CType(form.Controls.Find(name, True).Single(), RadioButton).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button and answers each dialog it opens: an InputBox with the next answer, a
    ''' MessageBox with OK. Returns the MessageBox texts in order. Under Mono both are modal forms,
    ''' and this thread's Timer ticks inside their modal loop.
    ''' </summary>
    Private Function Click(button As Button, ParamArray answers As String()) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        ' A dialog can still be open on the next tick after its DialogResult is set, so this set
        ' ensures each dialog is read and answered only once.
        Dim answered As New HashSet(Of Form)
        ' The timer runs on this thread, so it ticks only inside a dialog's modal loop. It is
        ' started before the click because PerformClick does not return until the dialogs it
        ' opened have closed.
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog In Application.OpenForms.Cast(Of Form).ToList()
                        ' This skips the non-modal main form, and Add returns False for a dialog
                        ' that has already been handled.
                        If Not dialog.Modal OrElse Not answered.Add(dialog) Then Continue For
                        ' A form with the private msgbox_text field is taken as a MessageBox and
                        ' its text is recorded. Any other modal form is treated as an InputBox,
                        ' and its single TextBox gets the next queued answer.
                        Dim text = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        If text IsNot Nothing Then
                            shown.Add(text.GetValue(dialog))
                        Else
                            dialog.Controls.OfType(Of TextBox).Single().Text = pending.Dequeue()
                        End If
                        ' Setting DialogResult ends the modal loop, which closes the dialog and
                        ' lets the button's handler continue.
                        dialog.DialogResult = DialogResult.OK
                    Next
                End Sub
            timer.Start()
            button.PerformClick()
        End Using
        Return shown
    End Function

    Private Shared Function Lines(message As String) As String
        ' Splitting on CR and LF separately and removing empty entries turns each CRLF into one
        ' break. For example, "Your Scores are:" CRLF " 15" becomes "Your Scores are:|15".
        Return String.Join("|", message.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(line) line.Trim()))
    End Function

    Private Const Step2Note = "For Step 2, you will fill in the ability scores you got from Step 1."

    <Theory>
    <InlineData("rdbAverage", "Your Scores are:|15|14|13|12|10|8|Continue to Step 2")>
    <InlineData("rdbPredetermine", "Continue to Step 2")>
    <InlineData(Nothing, Nothing)>
    Public Sub ShowScoresShowsTheMethodsScoresThenTheStep2Note(method As String, expected As String)
        ' Clearing Average first means the Nothing row has no method chosen, so only the Step 2
        ' note is expected.
        form.rdbAverage.Checked = False
        If method IsNot Nothing Then Check(method)
        Dim shown = Click(form.btnShowScores)
        Assert.Equal(If(expected Is Nothing, {Step2Note}, {expected, Step2Note}), shown.Select(AddressOf Lines))
        Assert.All(Scores(), Sub(score) Assert.Equal("", score))
    End Sub

    ''' <summary>
    ''' Four dice less the smallest average about 12.2; over 300 scores the average stays well above
    ''' 11.4, where 3 to 18 drawn evenly would average 10.5.
    ''' </summary>
    <Fact>
    Public Sub DiceRollsGiveSixScoresFrom3To18()
        Check("rdbDiceRoll")
        Dim all As New List(Of Integer)
        For i = 1 To 50
            Dim shown = Click(form.btnShowScores)
            Assert.Equal(3, shown.Count)
            Assert.StartsWith("Dice rolls are 4d6", shown(0))
            ' The second message holds the six rolls, one per line.
            Dim rolls = shown(1).Split({vbNewLine}, StringSplitOptions.None).Select(AddressOf Integer.Parse).ToArray()
            Assert.Equal(6, rolls.Length)
            Assert.All(rolls, Sub(roll) Assert.InRange(roll, 3, 18))
            Assert.Equal(Step2Note, shown(2))
            all.AddRange(rolls)
        Next
        Assert.InRange(all.Average(), 11.4, 13.1)
    End Sub

    <Fact>
    Public Sub DiceRollsDifferEachStartOfTheProgram()
        Check("rdbDiceRoll")
        ' Rnd(-1) reseeds Visual Basic's generator to the same fixed sequence, as at a fresh
        ' start. The two rolls differ only if the button's code reseeds or draws from another
        ' source.
        Rnd(-1)
        Dim first = Click(form.btnShowScores)(1)
        Rnd(-1)
        Assert.NotEqual(first, Click(form.btnShowScores)(1))
    End Sub

    <Theory>
    <InlineData("btnStart", "")>
    <InlineData("btnStart", "12 +1")>
    <InlineData("btnFinal", "")>
    Public Sub StartOrFinalWithABoxNotAWholeNumberOnlyAsksForStep2(button As String, score As String)
        ' Only Intelligence holds the value under test, either empty or in the "12 +1" form that
        ' Final writes. One bad box must be enough to stop the button.
        Type("15", "14", "13", score, "10", "8")
        Check("rdbHuman", "rdbBard", "rdbAcolyte")
        Assert.Equal({"You must fill out Step 2 before continuing!"}, Click(form.Controls.Find(button, True).Single()))
        Assert.Equal({"15", "14", "13", score, "10", "8"}, Scores())
    End Sub

    <Fact>
    Public Sub StartShowsTheBackgroundThenTheClassThenTheRace()
        Type("15", "14", "13", "12", "10", "8")
        Check("rdbCriminal", "rdbWizard", "rdbHuman")
        Dim shown = Click(form.btnStart)
        Assert.Equal(3, shown.Count)
        Assert.Contains("Criminal Contact", shown(0))
        Assert.Contains("Arcane Recovery", shown(1))
        Assert.Contains("Common + 1 other language", shown(2))
    End Sub

    <Fact>
    Public Sub HumanAddsOneToEveryScore()
        Type("15", "14", "13", "12", "10", "8")
        Check("rdbHuman")
        Click(form.btnStart)
        Assert.Equal({"16", "15", "14", "13", "11", "9"}, Scores())
    End Sub

    <Theory>
    <InlineData("rdbDwarf", "Mountain", 0, 2, "light and medium armor", "Dwarvish")>
    <InlineData("rdbDwarf", "Hill", 4, 1, "1 extra HP", "Dwarvish")>
    <InlineData("rdbDwarf", "", -1, 0, Nothing, "Dwarvish")>
    <InlineData("rdbElf", "High", 3, 1, "wizard list", "Elvish")>
    <InlineData("rdbElf", "Wood", 4, 1, "Mask of the Wild", "Elvish")>
    <InlineData("rdbElf", "Drow", 5, 1, "Dancing Lights", "Elvish")>
    <InlineData("rdbElf", "", -1, 0, Nothing, "Elvish")>
    <InlineData("rdbHalfling", "Lightfoot", 5, 1, "Naturally Stealthy", "Halfling)")>
    <InlineData("rdbHalfling", "Stout", 2, 1, "Stout Resillience", "Halfling)")>
    <InlineData("rdbHalfling", "", -1, 0, Nothing, "Halfling)")>
    Public Sub SubraceAddsItsBonusToItsScore(race As String, answer As String, box As Integer, bonus As Integer, subraceMessage As String, raceMessage As String)
        Type("15", "14", "13", "12", "10", "8")
        Check(race)
        ' The answer goes to the subrace InputBox the race opens. An empty answer chooses no
        ' subrace, so no score changes and only the race message appears.
        Dim shown = Click(form.btnStart, answer)
        Dim expected = {15, 14, 13, 12, 10, 8}
        ' For example, Mountain with box 0 and bonus 2 expects Strength 15 + 2 = 17, and Hill with
        ' box 4 expects Wisdom 10 + 1 = 11. Box -1 leaves every score unchanged.
        If box >= 0 Then expected(box) += bonus
        Assert.Equal(expected.Select(Function(score) score.ToString()), Scores())
        Assert.Equal(If(subraceMessage Is Nothing, 1, 2), shown.Count)
        If subraceMessage IsNot Nothing Then Assert.Contains(subraceMessage, shown(0))
        Assert.Contains(raceMessage, shown.Last())
    End Sub

    <Fact>
    Public Sub FinalWritesEachScoreWithItsModifier()
        Type("15", "14", "11", "10", "9", "3")
        Assert.Empty(Click(form.btnFinal))
        ' The modifiers match (score - 10) / 2 rounded down, with the sign always written: 15
        ' gives +2, 11 gives +0, 9 gives -1 and 3 gives -4.
        Assert.Equal({"15 +2", "14 +2", "11 +0", "10 +0", "9 -1", "3 -4"}, Scores())
    End Sub

    <Fact>
    Public Sub ClearAllEmptiesTheBoxesAndKeepsTheChoices()
        Type("15", "14", "13", "12", "10", "8")
        Check("rdbDiceRoll", "rdbElf", "rdbRogue", "rdbSage")
        Click(form.btnClear)
        Assert.Equal({"", "", "", "", "", ""}, Scores())
        Assert.True(form.rdbDiceRoll.Checked AndAlso form.rdbElf.Checked AndAlso form.rdbRogue.Checked AndAlso form.rdbSage.Checked)
    End Sub

    <Fact>
    Public Sub AdditionalInfoShowsTheReferenceText()
        Type("15", "14", "13", "12", "10", "8")
        Dim shown = Click(form.btnMoreInfo)
        Assert.Single(shown)
        Assert.Contains("your proficiency bonus is +2", shown(0))
        Assert.Equal({"15", "14", "13", "12", "10", "8"}, Scores())
    End Sub

    <Fact>
    Public Sub ExitSaysGoodbyeAndCloses()
        Assert.Equal({"Thankyou, and Goodbye!"}, Click(form.btnExit))
        ' Being disposed is the test's evidence that Exit closed the main form.
        Assert.True(form.IsDisposed)
    End Sub
End Class
