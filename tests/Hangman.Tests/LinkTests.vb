''' <summary>
''' Tests the two link labels, clicked by raising Click through GameWindow because a LinkLabel has
''' no PerformClick. The info link must open the about box with the assembly's title and version,
''' and again after OK closes it; the website link must leave the running round as it was.
''' </summary>
Public Class LinkTests

    Private Shared Function OpenAboutBox() As Form
        ' Only a visible AboutBox1 counts; SingleOrDefault gives Nothing when none is open and
        ' throws if two are.
        Return Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "AboutBox1" AndAlso f.Visible)
    End Function

    <Fact>
    Public Sub InfoLink_ShowsTitleAndVersion_AndAgainAfterOk()
        Using game As New GameWindow()
            GameWindow.RaiseClick(game.Find(Of LinkLabel)("LinkLabel2"))
            Dim box = OpenAboutBox()
            Assert.NotNull(box)
            Assert.Equal("Hangman", box.Controls("LabelProductName").Text)
            Assert.Equal("Version " & GetType(Global.Hangman.Hangman).Assembly.GetName().Version.ToString(), box.Controls("LabelVersion").Text)

            CType(box.Controls("OKButton"), Button).PerformClick()
            Assert.Null(OpenAboutBox())

            GameWindow.RaiseClick(game.Find(Of LinkLabel)("LinkLabel2"))
            Assert.NotNull(OpenAboutBox())
            OpenAboutBox().Close()
        End Using
    End Sub

    <Fact>
    Public Sub WebsiteLink_RaisesNothing_AndLeavesTheRound()
        Using game As New GameWindow()
            game.Go()
            game.Guess(game.Word()(0))
            Dim shown = game.Find(Of Label)("Label3").Text
            Dim category = game.Find(Of Label)("Label9").Text

            ' The masked word, category and red letter are read before the click and must be
            ' unchanged after it.
            GameWindow.RaiseClick(game.Find(Of LinkLabel)("LinkLabel1"))

            Assert.Equal(shown, game.Find(Of Label)("Label3").Text)
            Assert.Equal(category, game.Find(Of Label)("Label9").Text)
            Assert.Equal(Color.Red, game.LetterButton(game.Word()(0)).ForeColor)
        End Using
    End Sub
End Class
