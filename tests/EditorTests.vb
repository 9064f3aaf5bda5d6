Imports System.IO

Public Class EditorTests

    ''' <summary>Starts the editor as the program does: the main window's new-list button, which hides the main window.</summary>
    Private Shared Function OpenEditor() As dortaza.Form_VocabCreate
        Dim main = dortaza.My.MyProject.Forms.DortazaVocab
        main.Show()
        Ui.Pump()
        main.SBbt_NewCreateVocab.RaiseClick()
        Ui.Pump()
        Assert.False(main.Visible)
        Return dortaza.My.MyProject.Forms.Form_VocabCreate
    End Function

    Private Shared Function Entries(ByVal ed As dortaza.Form_VocabCreate) As List(Of dortaza.Vocab_Data)
        Return CType(Ui.Field(ed, "Vocab"), List(Of dortaza.Vocab_Data))
    End Function

    Private Shared Sub Add(ByVal ed As dortaza.Form_VocabCreate, ByVal ParamArray vocabs() As String)
        For Each v As String In vocabs
            ed.txt_Vocab.Text = v
            ed.txb_Word.Text = "noun"
            ed.txb_Meaning.Text = v & "-th"
            Click(ed.Button_Add)
        Next
    End Sub

    Private Shared Sub Click(ByVal b As DevComponents.DotNetBar.ButtonItem)
        Assert.True(b.Enabled, b.Name & " is disabled")
        b.RaiseClick()
    End Sub

    ''' <summary>Vocab, word, meaning and the two counters, as the editor shows them.</summary>
    Private Shared Function Shown(ByVal ed As dortaza.Form_VocabCreate) As String
        Return ed.txt_Vocab.Text & "/" & ed.txb_Word.Text & "/" & ed.txb_Meaning.Text & " No." & ed.Tool_No.Text & " of " & ed.Tool_VocabTotal.Text
    End Function

    Private Shared Function TempFile(ByVal name As String) As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dortaza-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return Path.Combine(folder, name)
    End Function

    ''' <summary>A 6 x 4 PNG file, as a person picks or drops one.</summary>
    Private Shared Function Picture() As String
        Dim png As String = TempFile("p.png")
        Using bmp As New Bitmap(6, 4)
            bmp.Save(png, Imaging.ImageFormat.Png)
        End Using
        Return png
    End Function

    ''' <summary>What the window system hands a control when a file is dragged onto it.</summary>
    Private Shared Function FileDrop(ByVal file As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {file}), 0, 10, 10, DragDropEffects.Copy Or DragDropEffects.Move, DragDropEffects.None)
    End Function

    ''' <summary>J21: vocab and word move on with Enter and are spoken; with the explanations and conversation typed, Add appends the entry, clears the boxes and counts it.</summary>
    <Fact>
    Public Sub TypeEntryWithEnterThenAddAppendsAndCounts()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Assert.Equal("// No.1 of 0", Shown(ed))
                ed.txt_Vocab.Text = "cat"
                Raise(ed.txt_Vocab, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.True(ed.txb_Word.Focused)
                ed.txb_Word.Text = "noun"
                Raise(ed.txb_Word, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.True(ed.txb_Meaning.Focused)
                Assert.Equal({"cat", "noun"}, Speech.Texts())
                ed.txb_Meaning.Text = "maew"
                ed.Txb_Explanations.Text = "a small pet"
                ed.Textbox_Conversation.Text = "I have a cat."
                Click(ed.Button_Add)
                Dim first = Entries(ed)(0)
                Assert.Equal({"cat", "noun", "maew", "a small pet", "I have a cat."}, {first.Vocab, first.Word, first.Meaning, first.Explanations, first.Conversation})
                Assert.Equal(2, Entries(ed).Count)
                Assert.Equal("// No.2 of 1", Shown(ed))
                Assert.Equal("", ed.Txb_Explanations.Text & ed.Textbox_Conversation.Text)
            End Sub)
    End Sub

    ''' <summary>Adding: Add is enabled only once vocab, word and meaning are all typed; then Enter in the meaning box adds the entry.</summary>
    <Fact>
    Public Sub AddNeedsVocabWordAndMeaningAndEnterInMeaningAdds()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                ed.txt_Vocab.Text = "cat"
                ed.txb_Meaning.Text = "maew"
                Assert.False(ed.Button_Add.Enabled)
                Raise(ed.txb_Meaning, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal(1, Entries(ed).Count)
                ed.txb_Word.Text = "noun"
                Assert.True(ed.Button_Add.Enabled)
                Raise(ed.txb_Meaning, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                Assert.Equal("cat", Entries(ed)(0).Vocab)
                Assert.Equal("// No.2 of 1", Shown(ed))
            End Sub)
    End Sub

    ''' <summary>J22: Back, First, Next, Last and Add New move through the entries with the counters following; Delete removes the shown entry.</summary>
    <Fact>
    Public Sub BackNextFirstLastAddNewAndDelete()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Add(ed, "cat", "dog", "bird")
                Click(ed.Button_Back)
                Assert.Equal("bird/noun/bird-th No.3 of 3", Shown(ed))
                Click(ed.Button_Frist)
                Assert.Equal("cat/noun/cat-th No.1 of 3", Shown(ed))
                Click(ed.Button_Next)
                Assert.Equal("dog/noun/dog-th No.2 of 3", Shown(ed))
                Click(ed.Button_Last)
                Assert.Equal("bird/noun/bird-th No.3 of 3", Shown(ed))
                Click(ed.Button_AddNewVocab)
                Assert.Equal("// No.4 of 3", Shown(ed))
                Click(ed.Button_Back)
                Click(ed.Button_Back)
                Click(ed.Button_Del)
                Assert.Equal("cat/noun/cat-th No.1 of 2", Shown(ed))
                Assert.Equal({"cat", "bird", Nothing}, Entries(ed).Select(Function(v) v.Vocab))
            End Sub)
    End Sub

    ''' <summary>Moving: an edit stays with its entry when the user leaves it by First, Last or Add New.</summary>
    <Fact>
    Public Sub EditKeptWhenLeavingByFirstLastOrAddNew()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Add(ed, "cat", "dog", "bird")
                Click(ed.Button_Back)
                ed.txt_Vocab.Text = "parrot"
                Click(ed.Button_Frist)
                ed.txt_Vocab.Text = "kitten"
                Click(ed.Button_Last)
                Assert.Equal("parrot/noun/bird-th No.3 of 3", Shown(ed))
                ed.txt_Vocab.Text = "crow"
                Click(ed.Button_AddNewVocab)
                Assert.Equal({"kitten", "dog", "crow", Nothing}, Entries(ed).Select(Function(v) v.Vocab))
            End Sub)
    End Sub

    ''' <summary>Deleting: at a later entry it shows the entry before; at the first (and last remaining) entry the list restarts with one blank entry.</summary>
    <Fact>
    Public Sub DeleteAtLaterEntryThenAtFirstEntry()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Add(ed, "cat", "dog")
                Click(ed.Button_Back)
                Click(ed.Button_Del)
                Assert.Equal("cat/noun/cat-th No.1 of 1", Shown(ed))
                Assert.Equal(2, Entries(ed).Count)
                Click(ed.Button_Del)
                Assert.Equal("//", ed.txt_Vocab.Text & "/" & ed.txb_Word.Text & "/" & ed.txb_Meaning.Text)
                Assert.Equal("0", ed.Tool_VocabTotal.Text)
                Assert.Null(Entries(ed).Single().Vocab)
                Assert.False(ed.Button_Del.Enabled Or ed.Button_Back.Enabled Or ed.Button_Next.Enabled)
            End Sub)
    End Sub

    ''' <summary>J23: a picture comes in by the Add Picture button, by a click on the picture and by a dropped file; Delete Picture takes it off.</summary>
    <Fact>
    Public Sub PictureByButtonClickAndDropThenDelete()
        Dim png As String = Picture()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Ui.Answer(png)
                Click(ed.Button_AddPicture)
                Assert.Equal(6, ed.PictureBox_picword.Image.Width)
                Assert.Equal(png, Entries(ed)(0).PictureName)
                ed.PictureBox_picword.ContextMenuStrip.Items("TSMI_PictureDel").PerformClick()
                Assert.Null(ed.PictureBox_picword.Image)
                Raise(ed.PictureBox_picword, "OnClick", EventArgs.Empty)
                Assert.NotNull(ed.PictureBox_picword.Image)
                Click(ed.ButtonItem4)
                Assert.Null(ed.PictureBox_picword.Image)
                Dim drop = FileDrop(png)
                Raise(ed.PictureBox_picword, "OnDragEnter", drop)
                Assert.Equal(DragDropEffects.Copy, drop.Effect)
                Raise(ed.PictureBox_picword, "OnDragDrop", drop)
                Assert.Equal(6, ed.PictureBox_picword.Image.Width)
            End Sub)
    End Sub

    ''' <summary>Pictures: a deleted picture leaves its entry, a dropped one joins it and a file that is not a picture changes nothing, through a move and a save.</summary>
    <Fact>
    Public Sub DeletedAndDroppedPicturesStayAsLeftInTheSavedFile()
        Dim png As String = Picture()
        Dim file As String = TempFile("pictures.pio")
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Ui.Answer(png)
                Click(ed.Button_AddPicture)
                Add(ed, "cat")
                Raise(ed.PictureBox_picword, "OnDragDrop", FileDrop(png))
                Add(ed, "dog")
                Click(ed.Button_Frist)
                Click(ed.ButtonItem4)
                Click(ed.Button_Next)
                Assert.Equal(6, ed.PictureBox_picword.Image.Width)
                ' A file that is not a picture is refused and the entry keeps its picture.
                Dim text As String = TempFile("text.png")
                System.IO.File.WriteAllText(text, "not a picture")
                Ui.Answer(text)
                Ui.Messages.Clear()
                Click(ed.Button_AddPicture)
                Ui.Pump()
                Assert.StartsWith("Error Storing Image|", Ui.Messages.Single())
                Click(ed.Button_Back)
                Click(ed.Button_Next)
                Assert.Equal(6, ed.PictureBox_picword.Image.Width)
                Ui.Answer(file)
                ed.ButtonItem2.RaiseClick()
                ed.ButtonItem18.RaiseClick()
                Ui.Pump()
                Assert.Null(ed.PictureBox_picword.Image)
                Assert.Equal({Nothing, png, Nothing}, Entries(ed).Select(Function(v) v.PictureName))
                Assert.Equal(System.IO.File.ReadAllBytes(png), Entries(ed)(1).Picture)
            End Sub)
    End Sub

    ''' <summary>J24: a list made in the editor is saved (Save As, then Save); closing with an unsaved entry asks, the main window comes back and opens the file; the editor opens it too.</summary>
    <Fact>
    Public Sub SaveAsSaveCloseThenOpenInMainWindowAndEditor()
        Dim file As String = TempFile("made.pio")
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Ui.Answer(file, "No")
                Add(ed, "cat")
                ed.ButtonItem1.RaiseClick()
                Add(ed, "dog")
                ed.ButtonItem2.RaiseClick()
                Add(ed, "bird")
                Ui.Messages.Clear()
                ed.ButtonItem23.RaiseClick()
                Ui.Pump()
                Assert.StartsWith("Save Dortaza Vocab File .pio|", Ui.Messages.Single())
                Dim main = dortaza.My.MyProject.Forms.DortazaVocab
                Assert.True(main.Visible)
                main.ButtonItem18.RaiseClick()
                Ui.Pump()
                Assert.Equal("cat", main.tbDataVocab.Text)
                Assert.Contains("Vocab :: 2", main.GroupPanel_dortaza.Text)
                ed = OpenEditor()
                ed.ButtonItem18.RaiseClick()
                Ui.Pump()
                Assert.Equal("cat/noun/cat-th No.1 of 2", Shown(ed))
                Assert.Equal("dog", Entries(ed)(1).Vocab)
            End Sub)
    End Sub

    ''' <summary>Files: Save As writes what is still in the boxes; opening a list while at a later entry starts it at its first entry.</summary>
    <Fact>
    Public Sub SaveAsKeepsBoxesAndOpenStartsAtFirstEntry()
        Dim file As String = TempFile("edited.pio")
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Ui.Answer(file)
                Add(ed, "cat", "dog", "bird")
                Click(ed.Button_Frist)
                ed.txt_Vocab.Text = "kitten"
                ed.ButtonItem1.RaiseClick()
                Click(ed.Button_Last)
                ed.ButtonItem18.RaiseClick()
                Ui.Pump()
                Application.OpenForms.OfType(Of dortaza.Form_DataWord)().Single().Close()
                Ui.Pump()
                Assert.Equal("kitten/noun/cat-th No.1 of 3", Shown(ed))
                Click(ed.Button_Next)
                Assert.Equal("dog/noun/dog-th No.2 of 3", Shown(ed))
            End Sub)
    End Sub

    ''' <summary>J25: the Vocab, Word and Meaning buttons, the boxes' context menu listen items and a double-click on the vocab box speak their text.</summary>
    <Fact>
    Public Sub ListenButtonsAndMenuItemsSpeak()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                ed.txt_Vocab.Text = "cat"
                ed.txb_Word.Text = "noun"
                ed.txb_Meaning.Text = "maew"
                ed.Txb_Explanations.Text = "a small pet"
                ed.Txb_Explanations.Select(8, 3)
                ed.Textbox_Conversation.Text = "I have a cat."
                ed.Textbox_Conversation.Select(2, 4)
                Click(ed.Button_VocabListen)
                Click(ed.Button_WordListen)
                Click(ed.ButtonMeaning)
                For Each item In {"txt_Vocab.TSMI_Vocab_VocabListen", "txb_Word.TSMI_Word_WordListen", "Txb_Explanations.TSMI_Explanations_SeletListen",
                                  "Txb_Explanations.TSMI_SelectListenAll", "Textbox_Conversation.TSMI_Conversation_SelectListen", "Textbox_Conversation.TSMI_ListenAll"}
                    Dim menu = Ui.RightClick(ed.Controls.Find(item.Split("."c)(0), True).Single())
                    menu.Items(item.Split("."c)(1)).PerformClick()
                    menu.Close()
                Next
                Raise(ed.txt_Vocab, "OnDoubleClick")
                Assert.Equal({"cat", "noun", "maew", "cat", "noun", "pet", "a small pet", "have", "I have a cat.", "cat"}, Speech.Texts())
            End Sub)
    End Sub

    ''' <summary>J26: Translate in the vocab box's context menu puts the glossary's translation in the meaning; a vocab it can't translate shows the error message.</summary>
    <Fact>
    Public Sub TranslateFillsMeaningOrShowsError()
        Dim glossary As String = TempFile("glossary.txt")
        System.IO.File.WriteAllText(glossary, "cat" & vbTab & "maew" & vbLf)
        Environment.SetEnvironmentVariable("TRANSLATE_GLOSSARY", glossary)
        Try
            Ui.Run(
                Sub()
                    Dim ed = OpenEditor()
                    ed.txt_Vocab.Text = "cat"
                    Dim translate = Ui.RightClick(ed.txt_Vocab).Items("TSMI_Vocab_Translate")
                    translate.PerformClick()
                    Assert.Equal("maew", ed.txb_Meaning.Text)
                    Ui.Messages.Clear()
                    Ui.Answer()
                    ed.txt_Vocab.Text = "zebra"
                    translate.PerformClick()
                    Assert.StartsWith("เกิดข้อผิดพลาด", Ui.Messages.Single())
                    Assert.Equal("maew", ed.txb_Meaning.Text)
                End Sub)
        Finally
            Environment.SetEnvironmentVariable("TRANSLATE_GLOSSARY", Nothing)
        End Try
    End Sub

    ''' <summary>J27: Show data opens the grid of all entries and disables the editor until the grid window closes; the counter stays on the shown entry, also on the blank entry that Add leaves.</summary>
    <Fact>
    Public Sub ShowDataDisablesEditorUntilGridCloses()
        Ui.Run(
            Sub()
                Dim ed = OpenEditor()
                Add(ed, "cat", "dog")
                Click(ed.Button_ShowDataVocab)
                Ui.Pump()
                Assert.Equal("// No.3 of 2", Shown(ed))
                Application.OpenForms.OfType(Of dortaza.Form_DataWord)().Single().Close()
                Ui.Pump()
                Click(ed.Button_Frist)
                Click(ed.Button_Next)
                Click(ed.Button_ShowDataVocab)
                Ui.Pump()
                Assert.Equal("dog/noun/dog-th No.2 of 2", Shown(ed))
                Dim grid = Application.OpenForms.OfType(Of dortaza.Form_DataWord)().Single()
                Assert.True(grid.Visible)
                Assert.Equal("cat", grid.DataVocabGridView.Rows(0).Cells(0).Value)
                Assert.False(ed.Enabled)
                Assert.Equal("2", ed.Tool_VocabTotal.Text)
                grid.Close()
                Ui.Pump()
                Assert.True(ed.Enabled)
                Click(ed.Button_Next)
                Assert.Equal("// No.3 of 2", Shown(ed))
            End Sub)
    End Sub
End Class
