Public Class MainWindowTests

    ''' <summary>Types as a person does: one letter at a time.</summary>
    Friend Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        For Each c As Char In text
            box.Text &= c
        Next
    End Sub

    Private Shared Sub PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal ms As Integer = 5000)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Not done() AndAlso Now < until
            Ui.Pump(20)
        Loop
    End Sub

    ''' <summary>J3: a right word moves on and counts right, Enter on a wrong one shows "Wrong" and counts wrong, and the end of the list reports the round and adds it to Statistics.</summary>
    <Fact>
    Public Sub TypingRoundCountsRightAndWrongAndReportsIt()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Ui.Messages.Clear()
                Type(main.TextBox1_Typing, "cat")
                Assert.Equal("dog", main.tbDataVocab.Text)
                Assert.Equal("1", main.Tlb_Correct.Text)
                Type(main.TextBox1_Typing, "d")
                Raise(main.TextBox1_Typing, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.StartsWith(" Wrong !! |Wrong d", Ui.Messages.Single())
                Assert.Equal("1", main.Tlb_Wrong.Text)
                Assert.Equal("extraordinarily", main.tbDataVocab.Text)
                Assert.Equal("3", main.Tlb_No.Text)
                Type(main.TextBox1_Typing, "extraordinarily")
                Dim score = dortaza.My.MyProject.Forms.Form_Score
                Assert.True(score.Visible)
                Assert.Contains("Round1 All no3", CStr(score.ListBox1_score.Items(score.ListBox1_score.Items.Count - 1)))
                Assert.Contains("Correct 2   Wrong 1 :: 66.67%", CStr(score.ListBox1_score.Items(score.ListBox1_score.Items.Count - 1)))
                Assert.Contains("Round1", Ui.Messages.Last())
                Assert.Equal("2", main.Tlb_Round.Text)
                Assert.Equal("cat", main.tbDataVocab.Text)
                Assert.Equal("00", main.Tlb_Correct.Text)
            End Sub)
    End Sub

    ''' <summary>J3: after Statistics' Close, a round's end (a right answer, or Enter on an empty answer) opens Statistics again with the new result; a wrong last answer is counted in it and the next round starts afresh.</summary>
    <Fact>
    Public Sub RoundEndReopensStatisticsAfterItsClose()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Dim score = dortaza.My.MyProject.Forms.Form_Score
                Ui.Answer()
                For Each round In {1, 2}
                    main.SBbt_Statistics.RaiseClick()
                    score.Button1.PerformClick()
                    Ui.Pump(400)
                    Assert.False(score.Visible)
                    Dim results As Integer = score.ListBox1_score.Items.Count
                    Type(main.TextBox1_Typing, "cat")
                    Type(main.TextBox1_Typing, "dog")
                    If round = 1 Then
                        Type(main.TextBox1_Typing, "extraordinarily")
                    Else
                        Raise(main.TextBox1_Typing, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                    End If
                    Ui.Pump(400)
                    Assert.True(score.Visible)
                    Assert.Equal(93, score.Height)
                    Assert.Equal(results + 1, score.ListBox1_score.Items.Count)
                Next
                ' The second round ended on a wrong Enter: it is counted, and the next round starts afresh.
                Dim last As String = CStr(score.ListBox1_score.Items(score.ListBox1_score.Items.Count - 1))
                Assert.Matches("Correct  2 \s+Wrong 1 \s+66\.67%", last)
                Assert.Equal({"1", "1", "00", "00", "3"}, {main.Label_No.Text, main.Tlb_No.Text, main.lbAllRight.Text, main.lbAllWrong.Text, main.lbRound.Text})
            End Sub)
    End Sub

    ''' <summary>J3: with delete-when-wrong on (the default), a wrong letter is wiped; its menu item turns that off in all three items.</summary>
    <Fact>
    Public Sub DeleteWhenWrongWipesAWrongLetterUntilTurnedOff()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Type(main.TextBox1_Typing, "a")
                Assert.Equal("", main.TextBox1_Typing.Text)
                ' The designer hides these items, so their click is raised directly.
                Raise(main.TSMI_RTB1_TypingWrongDelete, "OnClick")
                Assert.False(main.TSMI_AH_TypingWrongDelete.Checked)
                Type(main.TextBox1_Typing, "a")
                Assert.Equal("a", main.TextBox1_Typing.Text)
            End Sub)
    End Sub

    ''' <summary>J3: in playback the list is typed backwards; reaching the first entry reports the round's right and wrong counts and shows its line in Statistics, also after Statistics was closed.</summary>
    <Fact>
    Public Sub PlaybackStepsBackAndEndsTheRoundAtTheFirstEntry()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.bt_Next.RaiseClick()
                main.bt_Next.RaiseClick()
                main.bt_StopSlide.RaiseClick()
                main.CheckBox_Playback.Checked = True
                Dim score = dortaza.My.MyProject.Forms.Form_Score
                score.Show()
                score.Button1.PerformClick()
                Ui.Pump(400)
                Ui.Messages.Clear()
                Type(main.TextBox1_Typing, "extraordinarily")
                Assert.Equal("dog", main.tbDataVocab.Text)
                Assert.Equal("1", main.lbAllRight.Text)
                Type(main.TextBox1_Typing, "dog")
                Assert.Equal("cat", main.tbDataVocab.Text)
                Assert.False(main.CheckBox_Playback.Checked)
                Assert.EndsWith("ผิด 00 ข้อ", Ui.Messages.Single())
                Assert.Contains("ถูก 2 ข้อ", CStr(score.ListBox1_score.Items(score.ListBox1_score.Items.Count - 1)))
                Ui.Pump(400)
                Assert.True(score.Visible)
                Assert.Equal("2", main.lbRound.Text)
            End Sub)
    End Sub

    ''' <summary>J4: Next and Back step through the list (Next stops at the last entry), Begin and its menu item go back to the first.</summary>
    <Fact>
    Public Sub NextBackAndBeginStepThroughTheList()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.bt_Next.RaiseClick()
                main.bt_Next.RaiseClick()
                main.bt_Next.RaiseClick()
                Assert.Equal("extraordinarily", main.tbDataVocab.Text)
                Assert.Equal("3", main.Label_No.Text)
                main.bt_Back.RaiseClick()
                Assert.Equal("dog", main.tbDataVocab.Text)
                main.bt_Stop.RaiseClick()
                Assert.Equal("cat", main.tbDataVocab.Text)
                Assert.Equal("1", main.Label_No.Text)
                main.bt_Back.RaiseClick()
                Assert.Equal("1", main.Label_No.Text)
                main.bt_Next.RaiseClick()
                main.TSMI_AH_NewBeginVocab.PerformClick()
                Assert.Equal("cat", main.tbDataVocab.Text)
            End Sub)
    End Sub

    ''' <summary>J5: the slide show moves forwards with the delay, wraps at the end, stops, and moves backwards; typing is locked meanwhile.</summary>
    <Fact>
    Public Sub SlideShowMovesForwardsWrapsAndMovesBackwards()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.ComboTimeDelay.Text = "2"
                Dim shown As New List(Of String)
                AddHandler main.tbDataVocab.TextChanged, Sub() If shown.LastOrDefault() <> main.tbDataVocab.Text OrElse shown.Count = 0 Then shown.Add(main.tbDataVocab.Text)
                main.bt_NextSlide.RaiseClick()
                Assert.False(main.TextBox1_Typing.Enabled)
                PumpUntil(Function() shown.Count >= 5)
                Assert.Equal({"dog", "extraordinarily", "", "cat", "dog"}, shown.Take(5))
                main.bt_StopSlide.RaiseClick()
                Assert.True(main.TextBox1_Typing.Enabled)
                main.bt_BackSlide.RaiseClick()
                PumpUntil(Function() main.tbDataVocab.Text = "cat")
                Assert.Equal("cat", main.tbDataVocab.Text)
            End Sub)
    End Sub

    ''' <summary>J5: the slide waits its delay in tenths of a second before it moves.</summary>
    <Fact>
    Public Sub SlideWaitsItsDelayBeforeMoving()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.ComboTimeDelay.Text = "10"
                main.bt_NextSlide.RaiseClick()
                Ui.Pump(600)
                Assert.Equal("cat", main.tbDataVocab.Text)
                PumpUntil(Function() main.tbDataVocab.Text = "dog", 2000)
                Assert.Equal("dog", main.tbDataVocab.Text)
            End Sub)
    End Sub

    ''' <summary>J5: a delay that is not a number is flagged "Input number" and the slide does not move.</summary>
    <Fact>
    Public Sub SlideDelayThatIsNotANumberIsFlagged()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.ComboTimeDelay.Text = "x"
                main.bt_NextSlide.RaiseClick()
                Ui.Pump(500)
                Assert.Equal("Input number", main.ErrorProvider1.GetError(main.ComboTimeDelay))
                Assert.Equal("cat", main.tbDataVocab.Text)
                Assert.False(main.Timer3_NextSlideVocab.Enabled)
            End Sub)
    End Sub

    ''' <summary>J5: with Sound slide each entry is spoken as the slide leaves it, with Spell slide it is spelled.</summary>
    <Fact>
    Public Sub SlideSpeaksOrSpellsEachEntry()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.ComboTimeDelay.Text = "1"
                main.VRrd_SoundSlide.RaiseClick()
                main.bt_NextSlide.RaiseClick()
                PumpUntil(Function() main.tbDataVocab.Text = "dog")
                main.bt_StopSlide.RaiseClick()
                Assert.Equal({"cat"}, Speech.Texts())
                Speech.Record()
                main.VRrd_SpellSlide.RaiseClick()
                main.bt_NextSlide.RaiseClick()
                PumpUntil(Function() main.tbDataVocab.Text = "extraordinarily")
                main.bt_StopSlide.RaiseClick()
                Assert.Equal({"dog", "d", "o", "g"}, Speech.Texts())
            End Sub)
    End Sub

    ''' <summary>J7: Sound when correct enables the sound list; the chosen sound plays on a right answer (Sound Vocab speaks the word); No Sound unticks every sound.</summary>
    <Fact>
    Public Sub ChosenSoundPlaysOnARightAnswer()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.VRrd_Sound.RaiseClick()
                Assert.True(main.VRbt_SoundSelect.Enabled)
                main.Sound1.RaiseClick()
                Assert.Equal("Sound 1", main.VR_RibbonPlaySound.Text)
                Type(main.TextBox1_Typing, "cat")
                Assert.Empty(Speech.Texts())
                main.Sound6.RaiseClick()
                Type(main.TextBox1_Typing, "dog")
                Assert.Equal({"dog"}, Speech.Texts())
                main.Sound7.RaiseClick()
                Assert.Equal("Sound 6", main.VR_RibbonPlaySound.Text)
                main.VRrd_NoSoud.RaiseClick()
                Assert.False(main.VRbt_SoundSelect.Enabled)
                Assert.False(main.Sound6.Checked Or main.Sound7.Checked)
            End Sub)
    End Sub

    ''' <summary>J8: practise the word or the meaning instead of the vocab, hide the vocab, change the letter case and the font.</summary>
    <Fact>
    Public Sub ChooseWhatToPractiseHideCaseAndFont()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.VCrd_Word.RaiseClick()
                Assert.Equal("noun", main.RichTextBoxVocab.Text)
                main.VCrd_Meaning.RaiseClick()
                Assert.Equal("maew", main.RichTextBoxVocab.Text)
                main.VCrd_Vocab.RaiseClick()
                Assert.Equal("cat", main.RichTextBoxVocab.Text)
                main.VCcb_VocabHiden.RaiseClick()
                Assert.False(main.RichTextBoxVocab.Visible)
                main.VCcb_VocabHiden.RaiseClick()
                Assert.True(main.RichTextBoxVocab.Visible)
                main.VCcb_CharacterSelect.Text = "Uppercase        AAA"
                Assert.Equal("CAT", main.RichTextBoxVocab.Text)
                main.VCcb_CharacterSelect.Text = "Normal             AaA"
                Assert.Equal("cat", main.RichTextBoxVocab.Text)
                main.FontDialog1.Font = New Font(FontFamily.GenericSerif, 20)
                Ui.Answer()
                main.TSMI_AH_FontChang.PerformClick()
                Assert.Equal(20, CInt(main.RichTextBoxVocab.Font.Size))
            End Sub)
    End Sub

    ''' <summary>J9: each picture mode opens the picture panel with the picture and the chosen text; Close folds it back.</summary>
    <Fact>
    Public Sub PictureModesShowThePictureWithTheChosenText()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.bt_Next.RaiseClick()
                main.PTrd_Picture.RaiseClick()
                Assert.Equal(640, main.Height)
                Assert.True(main.PictureVocab.Visible)
                Assert.NotNull(main.PictureVocab.Image)
                main.PTrd_PictureVocab.RaiseClick()
                Assert.Equal("dog", main.RichTextBox1.Text)
                main.PTrd_PictureWord.RaiseClick()
                Assert.Equal("noun", main.RichTextBox1.Text)
                main.PTrd_PictureMeaning.RaiseClick()
                Assert.Equal("ma", main.RichTextBox1.Text)
                main.PTrd_VWM.RaiseClick()
                Assert.Equal("dog  noun  ma", main.RichTextBox1.Text)
                Assert.False(main.RibbonBar_select_V_W_M.Enabled)
                main.PTrd_PictureClose.RaiseClick()
                Assert.Equal(500, main.Height)
                Assert.False(main.ExpandablePanel1_VocabPicture.Expanded)
                Assert.True(main.RibbonBar_select_V_W_M.Enabled)
            End Sub)
    End Sub

    ''' <summary>J9: in the P + Word and P + Meaning modes the first right typing of the word or the meaning counts and moves on, entry after entry.</summary>
    <Fact>
    Public Sub PictureWordAndMeaningModesTakeTheFirstRightTyping()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.PTrd_PictureWord.RaiseClick()
                Type(main.TextBox1_Typing, "noun")
                Type(main.TextBox1_Typing, "noun")
                Assert.Equal("extraordinarily", main.tbDataVocab.Text)
                Assert.Equal("2", main.Tlb_Correct.Text)
                main.bt_Stop.RaiseClick()
                main.PTrd_PictureMeaning.RaiseClick()
                Type(main.TextBox1_Typing, "maew")
                Type(main.TextBox1_Typing, "ma")
                Assert.Equal("extraordinarily", main.tbDataVocab.Text)
                Assert.Equal("2", main.Tlb_Correct.Text)
            End Sub)
    End Sub

    ''' <summary>J10: the colour pickers colour the vocab, the typing, the correct letter and the background; the picture background takes the colour dialog's choice.</summary>
    <Fact>
    Public Sub ColourPickersColourTheirParts()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.CL_ColorVocab.SelectedColor = Color.Red
                Assert.Equal(Color.Red, main.RichTextBoxVocab.ForeColor)
                main.CL_ColorTypign.SelectedColor = Color.Blue
                Assert.Equal(Color.Blue, main.TextBox1_Typing.ForeColor)
                main.CL_ColorCorrect.SelectedColor = Color.Green
                Assert.Equal(Color.Green, main.Tlb_Character1.ForeColor)
                main.CL_ColorBackground.SelectedColor = Color.Yellow
                Assert.Equal(Color.Yellow, main.RichTextBox1.BackColor)
                main.ColorBlackpicbird.Color = Color.Orange
                Ui.Answer()
                main.TSMI_Pt_BackgroundColor.PerformClick()
                Assert.Equal(Color.Orange.ToArgb(), main.PictureVocab.BackColor.ToArgb())
            End Sub)
    End Sub

    ''' <summary>J11: top-most, the file name in the caption, the slide menu, the clock and the tray menu.</summary>
    <Fact>
    Public Sub WindowOptionsAndTrayMenu()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.CheckBox_TopMost.PerformClick()
                Assert.True(main.TopMost)
                Assert.True(main.FormTop2.Checked)
                main.FormTop2.PerformClick()
                Assert.False(main.TopMost)
                main.HideTool.PerformClick()
                Assert.Equal("", main.GroupPanel_dortaza.Text)
                main.ShowTool2.PerformClick()
                Assert.Contains("File Name ::", main.GroupPanel_dortaza.Text)
                main.TSMI_AH_HideMenuSlide.PerformClick()
                Assert.False(main.GroupPanel_menuSlide.Visible)
                main.TSMI_Pt_SlideMenuShow.PerformClick()
                Assert.True(main.GroupPanel_menuSlide.Visible)
                main.lb_timeNow.Text = ""
                PumpUntil(Function() main.lb_timeNow.Text <> "", 2000)
                Assert.Matches("^\d\d:\d\d:\d\d$", main.lb_timeNow.Text)
                main.TSMI_NI_Hide.PerformClick()
                Assert.False(main.Visible)
                main.TSMI_NI_Show.PerformClick()
                Assert.True(main.Visible)
                main.TSMI_NI_CloseProgram.PerformClick()
                Assert.True(main.IsDisposed OrElse Not main.Visible)
            End Sub)
    End Sub
End Class
