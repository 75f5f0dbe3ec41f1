''' <summary>
''' Runs a word-guessing game on a form: init picks a random entry from one of three lists based on
''' the chosen level, splits it at a comma into the secret word and a text for Label9, and fills
''' Label3 with one "_ " per character. Each letter button goes through Buchstabe_Click, which marks
''' it red so it cannot count twice, then to ausgabe, which reveals matches and counts misses. With
''' CheckBox1 ticked, misses step through the pictures and a level-dependent limit ends the round;
''' otherwise only revealing the whole word ends it. Every ending calls init, so the next round
''' starts at once. The fields below carry the round's state between these calls.
''' </summary>
Public Class Hangman
    ''' <summary>
    ''' Loop counter shared as a field by the loops in ausgabe and init.
    ''' </summary>
    Dim durch As Integer
    ''' <summary>
    ''' After init's split, holds only the part before the first comma, the word being guessed.
    ''' </summary>
    Dim kompletttext As String
    ''' <summary>
    ''' Stays 0 until init first loads a word, which makes Buchstabe_Click ignore every click before
    ''' the first round.
    ''' </summary>
    Dim laenge As Integer
    ''' <summary>
    ''' Number of revealed positions; the word is solved when it equals laenge.
    ''' </summary>
    Dim anzahl As Integer
    ''' <summary>
    ''' Counts every guess, hit or miss; reset to 0 in init.
    ''' </summary>
    Dim versuche As Integer
    ''' <summary>
    ''' Counts misses only; it selects the stage picture and appears in both end messages.
    ''' </summary>
    Dim fehlwert As Integer
    ''' <summary>
    ''' Set to "X" only by init, from CheckBox1, so ticking the box mid-round takes effect only in
    ''' the next round.
    ''' </summary>
    Dim limit_gesetzt As Char

    Private Sub Buchstabe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA.Click, ButtonB.Click, ButtonC.Click, ButtonD.Click, ButtonE.Click, ButtonF.Click, ButtonH.Click, ButtonG.Click, ButtonI.Click, ButtonJ.Click, ButtonK.Click, ButtonL.Click, ButtonM.Click, ButtonN.Click, ButtonO.Click, ButtonP.Click, ButtonQ.Click, ButtonR.Click, ButtonS.Click, ButtonT.Click, ButtonU.Click, ButtonV.Click, ButtonX.Click, ButtonW.Click, ButtonY.Click, ButtonZ.Click, ButtonÄ.Click, ButtonÖ.Click, ButtonÜ.Click

        If laenge = 0 Then
            Exit Sub
        End If
        ' Red means the button was already used this round; sender is an Object, so these
        ' properties are resolved at run time.
        If sender.forecolor = Color.Red Then
            Exit Sub
        End If
        sender.ForeColor = Color.Red
        sender.Cursor = Cursors.No
        ' The button's Text is the guessed letter, so a caption must match the word's characters
        ' exactly to score.
        ausgabe(sender.Text)


    End Sub
    ''' <summary>
    ''' Compares the letter with every character, so a letter that occurs twice reveals both places
    ''' and adds 2 to anzahl; because each button fires once per round, anzahl reaches laenge
    ''' exactly when every position is shown.
    ''' </summary>
    Public Sub ausgabe(ByVal buchstabe As String)

        Dim ist As String
        Dim richtig As Boolean
        richtig = False
        For durch = 1 To laenge
            ist = Mid(kompletttext, durch, 1)

            If buchstabe = ist Then
                ' Label3 holds character-space pairs, so character n sits at 2n-1: for "HAUS" and
                ' "A" (n=2) index 3 of "_ _ _ _ " is replaced, giving "_ A _ _ ".
                Mid(Label3.Text, durch * 2 - 1, 1) = buchstabe
                anzahl = anzahl + 1
                richtig = True
            End If

        Next
        versuche = versuche + 1
        ' Without the limit a miss still raises fehlwert for the final message but never changes a
        ' picture or ends the round.
        If richtig = False Then
            fehlwert = fehlwert + 1
            If limit_gesetzt = "X" Then
                bilder_ausblenden()
                ' Each stage picture sits at the same spot, so all are hidden first and only the
                ' current one is shown. Leicht starts at PictureBox2 and allows 9 misses, Mittel
                ' starts at PictureBox3 with 8, and Schwierig starts at PictureBox4 with 7. All
                ' three end on PictureBox10, also past a limit that a level changed during the round
                ' has lowered.
                If ComboBoxAuswahl.SelectedItem = "Leicht" Then
                    Select Case fehlwert
                        Case 1
                            PictureBox2.Visible = True
                        Case 2
                            PictureBox3.Visible = True
                        Case 3
                            PictureBox4.Visible = True
                        Case 4
                            PictureBox5.Visible = True
                        Case 5
                            PictureBox6.Visible = True
                        Case 6
                            PictureBox7.Visible = True
                        Case 7
                            PictureBox8.Visible = True
                        Case 8
                            PictureBox9.Visible = True
                        Case 9
                            PictureBox10.Visible = True
                            ' Exit Sub after init skips the completion check below, which would
                            ' otherwise compare the freshly reset counters.
                            MsgBox("Ende erreicht mit " & fehlwert & " Fehlversuchen")
                            init()
                            Exit Sub
                    End Select
                End If
                If ComboBoxAuswahl.SelectedItem = "Mittel" Then
                    Select Case fehlwert
                        Case 1
                            PictureBox3.Visible = True
                        Case 2
                            PictureBox4.Visible = True
                        Case 3
                            PictureBox5.Visible = True
                        Case 4
                            PictureBox6.Visible = True
                        Case 5
                            PictureBox7.Visible = True
                        Case 6
                            PictureBox8.Visible = True
                        Case 7
                            PictureBox9.Visible = True
                        Case Is >= 8
                            PictureBox10.Visible = True
                            MsgBox("Ende erreicht mit " & fehlwert & " Fehlversuchen")
                            init()
                            Exit Sub
                    End Select
                End If
                If ComboBoxAuswahl.SelectedItem = "Schwierig" Then
                    Select Case fehlwert
                        Case 1
                            PictureBox4.Visible = True
                        Case 2
                            PictureBox5.Visible = True
                        Case 3
                            PictureBox6.Visible = True
                        Case 4
                            PictureBox7.Visible = True
                        Case 5
                            PictureBox8.Visible = True
                        Case 6
                            PictureBox9.Visible = True
                        Case Is >= 7
                            PictureBox10.Visible = True
                            MsgBox("Ende erreicht mit " & fehlwert & " Fehlversuchen")
                            init()
                            Exit Sub
                    End Select
                End If

            End If
        End If
        ' Reached after every hit and after every miss that did not end the round.
        If anzahl = laenge Then
            MsgBox("Vollständig nach " & fehlwert & " Fehlversuchen")
            init()
        End If

    End Sub


    Private Sub Button_GO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GO.Click

        init()


    End Sub
    Public Sub init()
        ' Reseeds Rnd from the system timer so each round draws a different sequence.
        Randomize()
        kompletttext = ""
        ' Cleared first so the limit is off unless CheckBox1 is ticked right now.
        limit_gesetzt = ""
        bilder_ausblenden()
        If CheckBox1.Checked = True Then
            limit_gesetzt = "X"
            PictureBox1.Visible = True
        End If
        If ComboBoxAuswahl.SelectedItem = "Leicht" Then

            ' Rnd lies in [0, 1), so this yields an index from 0 to 114; ComboBox1 must hold at
            ' least 115 entries or setting SelectedIndex fails.
            ComboBox1.SelectedIndex = Int(115 * Rnd())
            kompletttext = ComboBox1.SelectedItem

        End If
        If ComboBoxAuswahl.SelectedItem = "Mittel" Then

            ' Same draw with an index from 0 to 79, so ComboBox2 needs at least 80 entries.
            ComboBox2.SelectedIndex = Int(80 * Rnd())
            kompletttext = ComboBox2.SelectedItem

        End If
        If ComboBoxAuswahl.SelectedItem = "Schwierig" Then

            ' ComboBox3 likewise needs at least 80 entries.
            ComboBox3.SelectedIndex = Int(80 * Rnd())
            kompletttext = ComboBox3.SelectedItem

        End If
        ' Any other level leaves the text empty; leaving here keeps the previous round's counters,
        ' though the pictures are already hidden.
        If kompletttext = "" Then
            Exit Sub
        End If
        ' Every list entry must contain a comma; without one, Worttrenn(1) throws, and text after
        ' a second comma is dropped.
        Dim Worttrenn() As String = kompletttext.Split(",")

        Label9.Text = Worttrenn(1)
        kompletttext = Worttrenn(0)


        versuche = 0
        anzahl = 0
        fehlwert = 0
        ' laenge is the length of the word alone, after the comma part was removed.
        laenge = Len(kompletttext)
        Label3.Text = ""
        For durch = 1 To laenge
            Label3.Text = Label3.Text & "_ "
        Next

        ' Black clears the red "already guessed" mark that Buchstabe_Click checks.
        ButtonA.ForeColor = Color.Black
        ' Restores the cursor that Buchstabe_Click switched to Cursors.No.
        ButtonA.Cursor = Cursors.Default
        ButtonB.ForeColor = Color.Black
        ButtonB.Cursor = Cursors.Default
        ButtonC.ForeColor = Color.Black
        ButtonC.Cursor = Cursors.Default
        ButtonD.ForeColor = Color.Black
        ButtonD.Cursor = Cursors.Default
        ButtonE.ForeColor = Color.Black
        ButtonE.Cursor = Cursors.Default
        ButtonF.ForeColor = Color.Black
        ButtonF.Cursor = Cursors.Default
        ButtonG.ForeColor = Color.Black
        ButtonG.Cursor = Cursors.Default
        ButtonH.ForeColor = Color.Black
        ButtonH.Cursor = Cursors.Default
        ButtonI.ForeColor = Color.Black
        ButtonI.Cursor = Cursors.Default
        ButtonJ.ForeColor = Color.Black
        ButtonJ.Cursor = Cursors.Default
        ButtonK.ForeColor = Color.Black
        ButtonK.Cursor = Cursors.Default
        ButtonL.ForeColor = Color.Black
        ButtonL.Cursor = Cursors.Default
        ButtonM.ForeColor = Color.Black
        ButtonM.Cursor = Cursors.Default
        ButtonN.ForeColor = Color.Black
        ButtonN.Cursor = Cursors.Default
        ButtonO.ForeColor = Color.Black
        ButtonO.Cursor = Cursors.Default
        ButtonP.ForeColor = Color.Black
        ButtonP.Cursor = Cursors.Default
        ButtonQ.ForeColor = Color.Black
        ButtonQ.Cursor = Cursors.Default
        ButtonR.ForeColor = Color.Black
        ButtonR.Cursor = Cursors.Default
        ButtonS.ForeColor = Color.Black
        ButtonS.Cursor = Cursors.Default
        ButtonT.ForeColor = Color.Black
        ButtonT.Cursor = Cursors.Default
        ButtonU.ForeColor = Color.Black
        ButtonU.Cursor = Cursors.Default
        ButtonV.ForeColor = Color.Black
        ButtonV.Cursor = Cursors.Default
        ButtonW.ForeColor = Color.Black
        ButtonW.Cursor = Cursors.Default
        ButtonX.ForeColor = Color.Black
        ButtonX.Cursor = Cursors.Default
        ButtonY.ForeColor = Color.Black
        ButtonY.Cursor = Cursors.Default
        ButtonZ.ForeColor = Color.Black
        ButtonZ.Cursor = Cursors.Default
        ButtonÄ.ForeColor = Color.Black
        ButtonÄ.Cursor = Cursors.Default
        ButtonÜ.ForeColor = Color.Black
        ButtonÜ.Cursor = Cursors.Default
        ButtonÖ.ForeColor = Color.Black
        ButtonÖ.Cursor = Cursors.Default

    End Sub


    Private Sub Hangman_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Preselecting a level lets the first Go click find a word in init.
        ComboBoxAuswahl.SelectedItem = "Leicht"


    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        On Error GoTo Ende ' Bei Auftreten eines Fehlers ans Ende springen
        ' Process.Start passes the address to the system's default handler for it.
        System.Diagnostics.Process.Start("http://www.spieleseite.example")
Ende:
    End Sub
    Public Sub bilder_ausblenden()
        ' PictureBox1 is hidden here too, and init shows it again only when the limit is active.
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        PictureBox4.Visible = False
        PictureBox5.Visible = False
        PictureBox6.Visible = False
        PictureBox7.Visible = False
        PictureBox8.Visible = False
        PictureBox9.Visible = False
        PictureBox10.Visible = False
    End Sub

    Private Sub LinkLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click
        ' Setting Visible shows AboutBox1 without blocking the game form.
        AboutBox1.Visible = True
    End Sub
End Class
