Imports System.IO

''' <summary>The companion windows (J12-J20), opened from the main window with a list open.</summary>
Public Class CompanionTests

    ''' <summary>The program's default windows, the ones its own code reaches as Form_Score, Form_Vocab ...</summary>
    Private Shared Function F() As dortaza.My.MyProject.MyForms
        Return dortaza.My.MyProject.Forms
    End Function

    ''' <summary>Picks a font in the dialog, runs the menu item and checks that the control took that font.</summary>
    Private Shared Sub AssertFontMenu(ByVal dialog As FontDialog, ByVal item As ToolStripItem, ByVal target As Control)
        dialog.Font = New Font(FontFamily.GenericSerif, 12)
        item.PerformClick()
        Assert.Same(dialog.Font, target.Font)
    End Sub

    ''' <summary>J12: Statistics lists a finished round; its menu sets opacity, top-most and colours and clears the list; Close collapses and hides it.</summary>
    <Fact>
    Public Sub StatisticsListsRoundsAndItsMenuWorks()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Dim score = F.Form_Score
                main.SBbt_Statistics.RaiseClick()
                For Each w In {"cat", "dog", "extraordinarily"}
                    main.TextBox1_Typing.Text = w
                    Ui.Pump(100)
                Next
                Assert.StartsWith("Round1 All no3", CStr(score.ListBox1_score.Items(0)))
                score.CheckBox_ShowMenu.Checked = True
                Assert.True(score.Bt_ClearList.Visible)
                score.Slider1.Value = 50
                score.CheckBoxTopForm.Checked = True
                score.Color_BackgroundList.SelectedColor = Color.Navy
                Assert.Equal(0.65, score.Opacity, 2)
                Assert.True(score.TopMost)
                Assert.Equal(Color.Navy, score.ListBox1_score.BackColor)
                score.Bt_ClearList.PerformClick()
                Assert.Empty(score.ListBox1_score.Items)
                score.Button1.PerformClick()
                Assert.Equal(18, score.Height)
                Ui.Pump(400)
                Assert.False(score.Visible)
            End Sub)
    End Sub

    ''' <summary>J13: the Picture window shows the current entry's picture and explanation; its menu speaks and spells the vocab.</summary>
    <Fact>
    Public Sub PictureShowsCurrentEntryAndSpeaksIt()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Dim pic = F.Form_Picture
                main.bt_Next.RaiseClick()
                main.SBbt_Picture.RaiseClick()
                Assert.True(pic.Visible)
                Assert.NotNull(pic.PictureBox1.Image)
                Assert.Same(main.PictureVocab.Image, pic.PictureBox1.Image)
                Assert.Equal("a loyal pet", pic.Showpic_คำอธิบาย.Text)
                pic.ToolStrip_VoicListen.PerformClick()
                pic.ToolStrip_VocabSpell.PerformClick()
                Assert.Equal({"dog", "dog", "d", "o", "g"}, Speech.Texts())
            End Sub)
    End Sub

    ''' <summary>J14: the Vocab, Word and Meaning windows follow the current entry and speak it on a click; their menus set font, alignment, colour, width, opacity and top-most; X collapses and hides them.</summary>
    <Fact>
    Public Sub VocabWordMeaningWindowsFollowEntryAndTheirMenusWork()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.SBbt_Vocab.RaiseClick()
                main.SBbt_Word.RaiseClick()
                main.SBbt_Meaning.RaiseClick()
                main.bt_Next.RaiseClick()
                Ui.Answer()
                Dim v = F.Form_Vocab, w = F.Form_Word, m = F.Form_Meaning
                Dim windows As Form() = {v, w, m}
                Dim labels As Label() = {v.lb_Vocab, w.la_Word, m.lb_Meaning}
                Assert.Equal({"dog", "noun", "ma"}, labels.Select(Function(l) l.Text))
                For Each l In labels
                    Raise(l, "OnClick")
                Next
                Assert.Equal({"dog", "noun", "ma"}, Speech.Texts())
                AssertFontMenu(v.FontDialog1, v.ToolStrip_FontChang, v.lb_Vocab)
                AssertFontMenu(w.FontDialog1, w.ToolStripMenu_FontChang, w.la_Word)
                AssertFontMenu(m.FontDialog1, m.ToolStrip_FontChang, m.lb_Meaning)
                For Each sort In {v.ToolStrip_Sort, w.ToolStripComboBox_SortText, m.ToolStrip_Sort}
                    sort.SelectedIndex = 1
                Next
                For Each c In {v.ColorPicker_FontColor, w.ColorPicker_FontColor, m.ColorPickerButton1}
                    c.SelectedColor = Color.Red
                Next
                For Each c In {v.CheckBox_Width, w.CheckBox_Width, m.CheckBoxX3, v.CheckBox_TopMost, w.CheckBox_TopMost, m.CheckBoxX1}
                    c.Checked = True
                Next
                For Each s In {v.Slider1, w.Slider1, m.Slider1}
                    s.Value = 50
                Next
                Assert.All(labels, Sub(l) Assert.Equal(ContentAlignment.MiddleRight, l.TextAlign))
                Assert.All(labels, Sub(l) Assert.Equal(Color.Red, l.ForeColor))
                Assert.All(windows, Sub(x) Assert.Equal(516, x.Width))
                Assert.All(windows, Sub(x) Assert.True(x.TopMost))
                Assert.All(windows, Sub(x) Assert.Equal(0.65, x.Opacity, 2))
                For Each x In {v.Button1, w.Button1, m.Button1}
                    x.PerformClick()
                Next
                Assert.All(windows, Sub(x) Assert.Equal(25, x.Height))
                Ui.Pump(400)
                Assert.All(windows, Sub(x) Assert.False(x.Visible))
            End Sub)
    End Sub

    ''' <summary>J15: the Explanations window shows the current explanation, reads all of it or the selection; its menu sets font, colours, opacity and top-most.</summary>
    <Fact>
    Public Sub ExplanationsShowsCurrentEntryReadsItAndItsMenuWorks()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Dim ex = F.Form_Explanations
                main.SBbt_Explanations.RaiseClick()
                main.bt_Next.RaiseClick()
                Ui.Answer()
                Assert.Equal("a loyal pet", ex.text4.Text)
                Dim menu = Ui.RightClick(ex.text4)
                ex.ToolStrip_VoicListen.PerformClick()
                menu.Close()
                ex.text4.Select(2, 5)
                Ui.RightClick(ex.text4)
                ex.ToolStrip_SelectListen.PerformClick()
                menu.Close()
                Assert.Equal({"a loyal pet", "loyal"}, Speech.Texts())
                AssertFontMenu(ex.FontDialog1, ex.ToolStripFontChang, ex.text4)
                ex.CheckBox_ShowMenu.Checked = True
                Assert.True(ex.Slider1.Visible)
                ex.ColorPicker_FontColor.SelectedColor = Color.Red
                ex.ColorPicker_GroundBorder.SelectedColor = Color.Blue
                ex.Slider1.Value = 30
                ex.CheckBox_TopForm.Checked = True
                Assert.Equal(Color.Red, ex.text4.ForeColor)
                Assert.Equal(Color.Blue, ex.BackColor)
                Assert.Equal(0.4, ex.Opacity, 2)
                Assert.True(ex.TopMost)
            End Sub)
    End Sub

    ''' <summary>J16: the Conversation window shows the current conversation and reads all of it or the selection; a double-click on a word shows its translation and speaks it; its menu sets font, colours, width and top-most, and a cancelled colour dialog changes nothing.</summary>
    <Fact>
    Public Sub ConversationReadsTranslatesDoubleClickedWordAndItsMenuWorks()
        Speech.Record()
        Dim glossary As String = Path.Combine(Path.GetTempPath(), "dortaza-tests-glossary-" & Guid.NewGuid().ToString("N") & ".txt")
        File.WriteAllText(glossary, "dog" & vbTab & "ma" & vbLf & "runs" & vbTab & "wing" & vbLf)
        Environment.SetEnvironmentVariable("TRANSLATE_GLOSSARY", glossary)
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                Dim conv = F.Form_Conversation
                main.SBbt_Conversation.RaiseClick()
                main.bt_Next.RaiseClick()
                Ui.Answer()
                Assert.Equal("The dog runs.", conv.TextBox1.Text)
                conv.ToolStrip_VocabListenAll.PerformClick()
                conv.TextBox1.Select(4, 3)
                conv.ToolStrip_VocabListenSelect.PerformClick()
                Raise(conv.TextBox1, "OnDoubleClick")
                Assert.Equal("ma", conv.Label2.Text)
                Assert.True(conv.Label2.Visible)
                ' Mono's double-click selects a word with the full stop after it.
                conv.TextBox1.Select(8, 5)
                Raise(conv.TextBox1, "OnDoubleClick")
                Assert.Equal("wing", conv.Label2.Text)
                Assert.Equal({"The dog runs.", "dog", "dog", "runs."}, Speech.Texts())
                AssertFontMenu(conv.FontDialog1, conv.ToolStrip_FontChang, conv.TextBox1)
                conv.CheckBox_ShowMenu.Checked = True
                conv.ColorPicker_FontColor.SelectedColor = Color.Red
                conv.CheckBox_Width.Checked = True
                conv.CheckBox_TopForm.Checked = True
                Ui.Answer(button:="Cancel")
                conv.ToolStrip_BackgroundColor.PerformClick()
                Assert.Equal(SystemColors.Control, conv.TextBox1.BackColor)
                Assert.Equal(Color.Red, conv.TextBox1.ForeColor)
                Assert.Equal(400, conv.Width)
                Assert.True(conv.TopMost)
            End Sub)
    End Sub

    ''' <summary>J17: Vocab data shows all entries in a grid; a click on a row, or moving to it, shows its vocab, word and meaning below and speaks the vocab; the sizing options and the grid's menu (the row in a message) work.</summary>
    <Fact>
    Public Sub VocabDataGridShowsAndSpeaksRows()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.SBbt_VocabData.RaiseClick()
                Dim data = Application.OpenForms.OfType(Of dortaza.Form_DataWord)().Single(Function(d) d.Visible)
                Dim grid = data.DataVocabGridView
                Assert.Equal({"cat", "dog", "extraordinarily", Nothing}, grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
                grid.CurrentCell = grid.Rows(1).Cells(0)
                Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(0, 1))
                Assert.Equal({"dog", "noun", "ma"}, {data.ToolStrip_vocab.Text, data.ToolStrip_word.Text, data.ToolStrip_meaning.Text})
                data.CheckBox1.Checked = True
                grid.CurrentCell = grid.Rows(2).Cells(0)
                Raise(grid, "OnKeyUp", New KeyEventArgs(Keys.Down))
                Assert.Equal("yang-mak", data.ToolStrip_meaning.Text)
                Assert.Equal({"dog", "extraordinarily"}, Speech.Texts())
                data.RadioButton1.PerformClick()
                Assert.Equal(DataGridViewAutoSizeColumnsMode.AllCells, grid.AutoSizeColumnsMode)
                Ui.Messages.Clear()
                grid.ContextMenuStrip.Items(0).PerformClick()
                Assert.Equal({"dortaza|extraordinarily  adverb  yang-mak"}, Ui.Messages)
            End Sub)
    End Sub

    ''' <summary>J18: News can't reach the banner's site here, so the Welcome window closes and the main window comes back enabled and opaque.</summary>
    <Fact>
    Public Sub NewsWithoutItsSiteGivesTheMainWindowBack()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.bt_News.RaiseClick()
                Ui.Pump()
                Assert.False(Application.OpenForms.OfType(Of dortaza.Welcome)().Any(Function(w) w.Visible))
                Assert.True(main.Enabled)
                Assert.Equal(1.0, main.Opacity)
            End Sub)
    End Sub

    ''' <summary>J19: a web link hands its address to Process.Start. Mono here starts the address as a program found
    ''' on PATH (it finds xdg-open but never runs it), so a recording program at PATH/address stands in for the browser.</summary>
    <Fact>
    Public Sub WebLinkHandsItsAddressToProcessStart()
        Const url As String = "http://www.vocabtrainer.example/index.php/contact-menu"
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dortaza-tests-open-" & Guid.NewGuid().ToString("N"))
        Dim browser As String = folder & "/" & url
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$0"" > """ & folder & "/opened""" & vbLf)
        Shell("chmod +x """ & browser & """", AppWinStyle.Hide, True)
        Environment.SetEnvironmentVariable("PATH", folder & ":" & Environment.GetEnvironmentVariable("PATH"))
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.ButtonItem21.RaiseClick()
                Dim until As Date = Now.AddSeconds(5)
                Do Until File.Exists(folder & "/opened") OrElse Now > until
                    Ui.Pump(50)
                Loop
            End Sub)
        Assert.Equal(browser, File.ReadAllText(folder & "/opened").Trim())
    End Sub

    ''' <summary>J20: each companion window follows the mouse while it is pressed: down at (10,5), moved to (30,20), it moves by (20,15), and no further once released.</summary>
    <Fact>
    Public Sub CompanionWindowsMoveWithTheMouse()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                For Each b In {main.SBbt_Statistics, main.SBbt_Picture, main.SBbt_Vocab, main.SBbt_Word, main.SBbt_Meaning, main.SBbt_Explanations, main.SBbt_Conversation}
                    b.RaiseClick()
                Next
                Ui.Pump()
                For Each win As Form In {F.Form_Score, F.Form_Picture, F.Form_Vocab, F.Form_Word, F.Form_Meaning, F.Form_Explanations, F.Form_Conversation}
                    Dim before As Point = win.Location
                    Raise(win, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 5, 0))
                    Raise(win, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 30, 20, 0))
                    Raise(win, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 30, 20, 0))
                    Raise(win, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 60, 60, 0))
                    Assert.Equal(before + New Size(20, 15), win.Location)
                Next
            End Sub)
    End Sub
End Class
