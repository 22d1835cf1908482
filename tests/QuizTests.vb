''' <summary>
''' Drives Form1 end to end through the Harness helpers, each test on its own STA thread, by
''' clicking menu items and answer buttons while Dialogs closes the message boxes they raise. Checks
''' go through the two status labels, the six question labels and the Question field read by
''' reflection. The score reads as percent, right picks and picks made, and every pick counts, wrong
''' or right. RightButton and WrongButton read Question.Result, so they must be called while the
''' question they answer is on screen.
''' </summary>
Public Class QuizTests
    ''' <summary>
    ''' Status text for questions from the GRE list, with English leading to it too.
    ''' </summary>
    Private Const GREPrompt As String = "What does this word mean?"
    ''' <summary>
    ''' Status text shared by the word lists other than GRE.
    ''' </summary>
    Private Const WordPrompt As String = "What does the above word mean?"

    <Fact>
    Sub StartingTheProgramShowsAGREQuestion()
        ' Runs the program's own entry point instead of WithForm, so the checks must wait for its
        ' message loop.
        OnOwnThread(
            Sub()
                Dim main As Form1 = Nothing
                Using tick As New Timer With {.Interval = 50}
                    AddHandler tick.Tick,
                        Sub()
                            ' Stopping first keeps this handler from running a second time while
                            ' the checks run.
                            tick.Stop()
                            main = Application.OpenForms.OfType(Of Form1).Single()
                            AssertQuestionShown(main, GREPrompt)
                            Assert.Equal("0% = 0 of 0", main.ToolStripStatusLabel1.Text)
                            ' Closing the main form ends the message loop, which lets Invoke below
                            ' return.
                            main.Close()
                        End Sub
                    tick.Start()
                    ' Invoke blocks until the form closes, and main stays Nothing if the timer
                    ' never fired, which the check after the Using catches.
                    GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                End Using
                Assert.NotNull(main)
            End Sub)
    End Sub

    ''' <summary>GRE and Spanish write the question into the Question field as the other lists do.</summary>
    <Fact>
    Sub AWrongPickIsCountedAndARightOneBringsTheNextQuestion()
        WithForm(
            Sub(form)
                ' Each tuple holds a menu item, the Language code it should leave in Question, and
                ' its prompt.
                For Each list In {Tuple.Create(form.GREToolStripMenuItem, 1, GREPrompt), Tuple.Create(form.SpanishToolStripMenuItem, 2, WordPrompt)}
                    list.Item1.PerformClick()
                    Dim word = form.Label6.Text
                    ' A wrong pick opens one message box with an empty caption and keeps the same
                    ' word on screen.
                    Assert.Equal({""}, Dialogs(Sub() WrongButton(form).PerformClick()))
                    Assert.Equal("0% = 0 of 1", form.ToolStripStatusLabel1.Text)
                    Assert.Equal("Incorrect...  Please select another choice.", form.ToolStripStatusLabel2.Text)
                    Assert.Equal(word, form.Label6.Text)

                    Assert.Equal({"Correct!"}, Dialogs(Sub() RightButton(form).PerformClick()))
                    ' The wrong pick and the right one are both counted, so 1 right of 2 picks
                    ' gives 50%.
                    Assert.Equal("50% = 1 of 2", form.ToolStripStatusLabel1.Text)
                    AssertQuestionShown(form, list.Item3)
                    Assert.Equal(list.Item2, Question(form).Language)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub SkipKeepsTheScoreAndNewClearsIt()
        WithForm(
            Sub(form)
                ' Leaves the score at 0 of 1 so the check after Skip shows that the score is kept.
                Dialogs(Sub() WrongButton(form).PerformClick())
                form.SkipToolStripMenuItem.PerformClick()
                AssertQuestionShown(form, GREPrompt)
                Assert.Equal("0% = 0 of 1", form.ToolStripStatusLabel1.Text)

                Dialogs(Sub() RightButton(form).PerformClick())
                ' New clears the score to 0 of 0, so the next right pick gives 1 of 1, or 100%.
                form.NewToolStripMenuItem.PerformClick()
                AssertQuestionShown(form, GREPrompt)
                Assert.Equal("0% = 0 of 0", form.ToolStripStatusLabel1.Text)
                Dialogs(Sub() RightButton(form).PerformClick())
                Assert.Equal("100% = 1 of 1", form.ToolStripStatusLabel1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub EachListItemShowsItsListAndKeepsItsQuestionsComing()
        Dim prompts = {GREPrompt, GREPrompt, WordPrompt, WordPrompt, WordPrompt, WordPrompt, WordPrompt,
                       "What is the capital city of this region?", "What year was this film released?",
                       "What is the airport code of this city?", "What is the symbol of this element?",
                       "What is the internet extension of this region?"}
        WithForm(
            Sub(form)
                Dim items = {form.EnglishToolStripMenuItem, form.GREToolStripMenuItem, form.SpanishToolStripMenuItem,
                             form.ASVABToolStripMenuItem, form.GMATToolStripMenuItem, form.TOEFLToolStripMenuItem,
                             form.SATToolStripMenuItem, form.GeographyToolStripMenuItem, form.FilmsToolStripMenuItem,
                             form.AirportsToolStripMenuItem, form.ElementsToolStripMenuItem, form.InternetToolStripMenuItem}
                For index = 0 To 11
                    ' A wrong pick first makes the score non-zero, so the 0 of 0 check shows that
                    ' picking a list clears it.
                    Dialogs(Sub() WrongButton(form).PerformClick())
                    items(index).PerformClick()
                    AssertQuestionShown(form, prompts(index))
                    Assert.Equal("0% = 0 of 0", form.ToolStripStatusLabel1.Text)
                    ' English shows the GRE list, code 1; the others follow in the order 1 to 11.
                    Dim code = Math.Max(index, 1)
                    Assert.Equal(code, Question(form).Language)

                    ' A right pick brings the next question from the same list, so the prompt and
                    ' code stay the same.
                    Dialogs(Sub() RightButton(form).PerformClick())
                    AssertQuestionShown(form, prompts(index))
                    Assert.Equal("100% = 1 of 1", form.ToolStripStatusLabel1.Text)
                    Assert.Equal(code, Question(form).Language)
                Next
            End Sub)
    End Sub

    ''' <summary>Raises NotifyIcon1's DoubleClick as the system tray does.</summary>
    <Fact>
    Sub DoubleClickingTheTrayIconShowsAGREQuestion()
        WithForm(
            Sub(form)
                ' Films first, so the GRE prompt and code 1 seen afterwards can only come from the
                ' double-click.
                form.FilmsToolStripMenuItem.PerformClick()
                ' NotifyIcon's protected OnDoubleClick is invoked by reflection to raise the
                ' DoubleClick event.
                GetType(NotifyIcon).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.NotifyIcon1, {EventArgs.Empty})
                AssertQuestionShown(form, GREPrompt)
                Assert.Equal(1, Question(form).Language)
            End Sub)
    End Sub

    <Fact>
    Sub HelpShowsTheTitleAndVersionAndOKCloses()
        Dim program = GetType(Form1).Assembly
        WithForm(
            Sub(form)
                Dim shown As About = Nothing
                Dim captions = Dialogs(Sub() form.HelpToolStripMenuItem.PerformClick(),
                                       Sub(dialog)
                                           shown = CType(dialog, About)
                                           Assert.Same(form, shown.Owner)
                                           shown.OKButton.PerformClick()
                                       End Sub)
                Assert.Equal(1, captions.Count)
                ' The About box may be disposed or only hidden after OK, and either passes.
                Assert.True(shown.IsDisposed OrElse Not shown.Visible)
                ' Single fails unless the assembly has exactly one title attribute.
                Assert.Equal(program.GetCustomAttributes(GetType(Reflection.AssemblyTitleAttribute), False).Cast(Of Reflection.AssemblyTitleAttribute).Single().Title, shown.TitleLabel.Text)
                Assert.Equal("Version " & program.GetName().Version.ToString(), shown.VersionLabel.Text)
            End Sub)
    End Sub
    <Fact>
    Sub AWordIsShownWithItsOwnMeaning()
        WithForm(
            Sub(form)
                ' MeaningShownWith clicks the item up to 100000 times and returns "(not shown)" if
                ' the word never comes up, so a missing word fails as a mismatch.
                Assert.Equal("to speak in favor of", MeaningShownWith(form, form.ASVABToolStripMenuItem, "advocate"))
                Assert.Equal("an observable fact or event; an extraordinary thing or person", MeaningShownWith(form, form.GMATToolStripMenuItem, "phenomenon"))
                Assert.Equal("spreading unchecked; widespread", MeaningShownWith(form, form.GMATToolStripMenuItem, "rampant"))
                Assert.Equal("a fortified embankment; to defend; to shield", MeaningShownWith(form, form.GMATToolStripMenuItem, "rampart"))
                Assert.Equal("of the body; bodily; material", MeaningShownWith(form, form.GREToolStripMenuItem, "corporeal"))
                ' The GRE list must give rampant the same meaning as the GMAT list.
                Assert.Equal("spreading unchecked; widespread", MeaningShownWith(form, form.GREToolStripMenuItem, "rampant"))
            End Sub)
    End Sub
End Class
