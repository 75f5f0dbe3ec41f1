''' <summary>
''' Tests that drive the Hangman window through GameWindow by pressing GO and letter buttons, then
''' read its labels, button colours, visible gallows picture and the message-box texts that
''' GameWindow captured. The expected values come from the entry that GO picked from the chosen
''' level's list, so every test works whatever word is drawn. The tests cover the start state,
''' reveals, repeated clicks, a win, the miss limit for each level and play without a limit.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Expected masked word, one "_ " per letter, so a count of 3 gives "_ _ _ " with its trailing
    ''' space.
    ''' </summary>
    Private Shared Function Blanks(ByVal count As Integer) As String
        Return String.Concat(Enumerable.Repeat("_ ", count))
    End Function

    Private Shared Sub AssertAllBlack(ByVal game As GameWindow)
        ' Every letter button, the umlauts included, must be black, which is how an unguessed
        ' letter looks after a reset.
        Assert.All(GameWindow.Letters, Sub(c) Assert.Equal(Color.Black, game.LetterButton(c).ForeColor))
    End Sub

    <Fact>
    Public Sub Start_OpensWithResourcesAndLeicht_LetterBeforeGoChangesNothing()
        Using game As New GameWindow()
            Assert.NotNull(game.Form.Icon)
            For i = 1 To 10
                Assert.Equal(New Size(98, 102), game.Find(Of PictureBox)("PictureBox" & i).Image.Size)
            Next
            Assert.Equal("Leicht", game.Find(Of ComboBox)("ComboBoxAuswahl").SelectedItem)

            ' Before GO no word is chosen, so a guess must leave the word label empty, the button
            ' not red and no message open.
            game.Guess("E"c)

            Assert.Equal("", game.Find(Of Label)("Label3").Text)
            Assert.NotEqual(Color.Red, game.LetterButton("E"c).ForeColor)
            Assert.Empty(game.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Go_ShowsBlanksAndCategoryFromEachLevelsList_AndResetsLetters()
        Using game As New GameWindow()
            For level = 0 To 2
                game.Find(Of ComboBox)("ComboBoxAuswahl").SelectedIndex = level
                game.Go()
                ' Guessing a letter turns its button red, so the second GO has to reset it for
                ' AssertAllBlack to pass.
                game.Guess(game.Word()(0))
                game.Go()

                ' The entry reads "WORD,CATEGORY": the word's length sets the number of blanks,
                ' and the category must appear in Label9.
                Dim entry = game.Entry().Split(","c)
                Assert.Equal(Blanks(entry(0).Length), game.Find(Of Label)("Label3").Text)
                Assert.Equal(entry(1), game.Find(Of Label)("Label9").Text)
                AssertAllBlack(game)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Guess_RevealsEveryPositionAndTurnsRed_RedClickChangesNothing()
        Using game As New GameWindow()
            Dim twice As Char
            Do
                game.Go()
                ' GO repeats until the word has a letter that occurs more than once; when no
                ' letter repeats, FirstOrDefault yields the default Char and the loop goes on.
                twice = game.Word().FirstOrDefault(Function(c) game.Word().Count(Function(d) d = c) > 1)
            Loop While twice = Nothing

            game.Guess(twice)
            ' Expected text after guessing that letter, e.g. "ANNA" with "A" gives "A _ _ A ".
            Dim shown = String.Concat(game.Word().Select(Function(c) If(c = twice, c & " ", "_ ")))
            Assert.Equal(shown, game.Find(Of Label)("Label3").Text)
            Assert.Equal(Color.Red, game.LetterButton(twice).ForeColor)

            ' A second click on the red button must change neither the display nor open a message.
            game.Guess(twice)
            Assert.Equal(shown, game.Find(Of Label)("Label3").Text)
            Assert.Empty(game.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub Win_CountsEachMissOnce_AndStartsANewRound()
        Using game As New GameWindow()
            game.Go()
            Dim letters = game.Word().Distinct().ToList()
            ' The same miss twice and a hit guessed before the loop and again inside it: the win
            ' message must still report exactly 1 miss.
            game.Guess(game.Misses()(0))
            game.Guess(game.Misses()(0))
            game.Guess(letters(0))
            For Each letter In letters
                Assert.Empty(game.Messages)
                game.Guess(letter)
            Next

            Assert.Equal({"Vollständig nach 1 Fehlversuchen"}, game.Messages)
            ' Word() now reads the newly picked entry, whose blanks and black buttons show that a
            ' new round began.
            Assert.Equal(Blanks(game.Word().Length), game.Find(Of Label)("Label3").Text)
            AssertAllBlack(game)
        End Using
    End Sub

    <Theory>
    <InlineData("Leicht", 2, 9)>
    <InlineData("Mittel", 3, 8)>
    <InlineData("Schwierig", 4, 7)>
    Public Sub Limit_EachMissDrawsTheNextPicture_UntilTheLevelsEnd(ByVal level As String, ByVal first As Integer, ByVal limit As Integer)
        Using game As New GameWindow()
            game.Find(Of ComboBox)("ComboBoxAuswahl").SelectedItem = level
            ' CheckBox1 turns the limit on; without it misses draw nothing, as the last test
            ' shows.
            game.Find(Of CheckBox)("CheckBox1").Checked = True
            game.Go()
            Assert.Equal("PictureBox1", game.VisiblePicture())
            Dim misses = game.Misses()
            For miss = 1 To limit - 1
                game.Guess(misses(miss - 1))
                Assert.Equal("PictureBox" & (first + miss - 1), game.VisiblePicture())
            Next
            Assert.Empty(game.Messages)

            game.Guess(misses(limit - 1))

            Assert.Equal({"Ende erreicht mit " & limit & " Fehlversuchen"}, game.Messages)
            ' PictureBox10 was showing while the message was open, and the new round goes back to
            ' PictureBox1.
            Assert.Equal("PictureBox10", game.PictureAtMessage)
            Assert.Equal("PictureBox1", game.VisiblePicture())
            Assert.Equal(Blanks(game.Word().Length), game.Find(Of Label)("Label3").Text)
        End Using
    End Sub

    <Fact>
    Public Sub Limit_LevelChangedDuringTheRound_EndsTheRoundPastTheNewLevelsLimit()
        Using game As New GameWindow()
            game.Find(Of CheckBox)("CheckBox1").Checked = True
            game.Go()
            Dim misses = game.Misses()
            For miss = 0 To 7
                game.Guess(misses(miss))
            Next
            ' After 8 Leicht misses the Schwierig limit of 7 is already past, so the 9th miss ends
            ' the round and reports 9.
            game.Find(Of ComboBox)("ComboBoxAuswahl").SelectedItem = "Schwierig"

            game.Guess(misses(8))

            Assert.Equal({"Ende erreicht mit 9 Fehlversuchen"}, game.Messages)
            Assert.Equal("PictureBox10", game.PictureAtMessage)
        End Using
    End Sub

    <Fact>
    Public Sub NoLimit_MissesDrawNothingAndNeverEndTheRound()
        Using game As New GameWindow()
            game.Go()
            ' Ten misses are more than any level allows, yet no picture and no message appear.
            For Each miss In game.Misses().Take(10)
                game.Guess(miss)
                Assert.Equal("", game.VisiblePicture())
            Next
            Assert.Empty(game.Messages)
        End Using
    End Sub
End Class
