' Speaks the current vocabulary entry through the Windows SAPI voice, plays feedback sounds, loads
' a .pio vocabulary file and switches which field (vocab, word or meaning) and which picture
' layout the form shows. Radio buttons drive most of it: CheckBox_slubtee writes "Vocab", "Word"
' or "Meaning" into VRrd_SoundFrom, and Vocab_Listen later reads that text to pick which text box
' to speak. Open fills the form from the file, then calls Configuration, which calls
' CheckBox_slubtee and font_select, and then PT_SelectV_W_M to apply the picture layout. The field
' plus is shared by VocabSpell_Listen and persists between calls, so spelling resumes from its
' stored index.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports DevComponents.DotNetBar
Imports GoogleTranslateAPI.Compact


Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    'iVoc_Listen
    Public Sub Vocab_Listen()
        ' The same combined "vocab word meaning" tooltip goes on all five display controls, so
        ' hovering over any of them shows the whole entry.
        ToolTip1_Voic.SetToolTip(PictureVocab, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)
        ToolTip1_Voic.SetToolTip(lbVocab, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)
        ToolTip1_Voic.SetToolTip(RichTextBoxVocab, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)
        ToolTip1_Voic.SetToolTip(RichTextBox1, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)
        ToolTip1_Voic.SetToolTip(ExpandablePanel1_VocabPicture, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)

        Dim vocabtxt As String = "Vocab Emply"
        ' In spell mode nothing is spoken here; only the spelling timer is switched on. Otherwise
        ' the timer is switched off and one field is spoken.
        If VRrd_SpellSlide.Checked = True Then
            Timer6_VocabSpell.Enabled = True
        Else
            Timer6_VocabSpell.Enabled = False
            ' The branch is chosen by the text CheckBox_slubtee last wrote into VRrd_SoundFrom;
            ' any other text speaks nothing.
            If VRrd_SoundFrom.Text = "Vocab" Then
                HideFileName()
                Me.Cursor = Cursors.WaitCursor
                ' A new SAPI voice is created for each call. Speak with default flags returns only
                ' after speaking ends, which is why the wait cursor is shown around it.
                Doy_Sound = CreateObject("SAPI.spvoice")
                Doy_Sound.Volume = TS_Volume.Value
                ' The slider text is passed as the SAPI rate through late binding, so it must hold
                ' a number the voice accepts.
                Doy_Sound.rate = TS_SliderSpeedListen.Text
                Doy_Sound.speak(tbDataVocab.Text)
                Void_W = Nothing
                Me.Cursor = Cursors.Arrow
                TextBox1_Typing.Focus()
                Me.ExpandablePanel1_VocabPicture.Text = vocabtxt
                HideFileName()
            ElseIf VRrd_SoundFrom.Text = "Word" Then
                Me.Cursor = Cursors.WaitCursor
                Doy_Sound = CreateObject("SAPI.spvoice")
                Doy_Sound.Volume = TS_Volume.Value
                Doy_Sound.rate = TS_SliderSpeedListen.Text
                Doy_Sound.speak(tbDataWord.Text)
                Void_W = Nothing
                Me.Cursor = Cursors.Arrow
                Me.ExpandablePanel1_VocabPicture.Text = vocabtxt
                HideFileName()
            ElseIf VRrd_SoundFrom.Text = "Meaning" Then
                Me.Cursor = Cursors.WaitCursor
                Doy_Sound = CreateObject("SAPI.spvoice")
                Doy_Sound.Volume = TS_Volume.Value
                Doy_Sound.rate = TS_SliderSpeedListen.Text
                Doy_Sound.speak(tbDadaMeaning.Text)
                Void_W = Nothing
                Me.Cursor = Cursors.Arrow
                Me.ExpandablePanel1_VocabPicture.Text = vocabtxt
                HideFileName()
            End If
        End If
    End Sub

    'Vocab_Spell
    Public Sub VocabSpell_Listen()
        ' Speaks the whole entry once, then spells it one character at a time, using the separate
        ' spelling-speed slider for the letters.
        Me.Cursor = Cursors.WaitCursor
        Doy_Sound = CreateObject("SAPI.spvoice")
        Doy_Sound.Volume = TS_Volume.Value
        Doy_Sound.rate = TS_SliderSpeedListen.Text
        Doy_Sound.speak(tbDataVocab.Text)
        HideFileName()
        Try


            ' Do…Loop Until runs the body at least once. Example: for "cat" with Tlb_AllCharacter
            ' at "3" and plus at 0, it speaks 'c' with nothing selected, then 'a' with "c"
            ' selected, then 't' with "ca" selected; plus reaches 3 and the loop stops.
            Do

                Dim beat As String = tbDataVocab.Text
                Void_W = Nothing
                Dim VocabSPELL = beat.ToCharArray()
                ' Indexing the character array with plus raises an exception once plus passes the
                ' last character. The Catch below then restores the cursor.
                Tlb_Character1.Text = VocabSPELL(plus)
                ' Highlights the characters already spelled, not counting the one being spoken.
                tbDataVocab.Select(0, plus)
                Doy_Sound = CreateObject("SAPI.spvoice")
                Doy_Sound.Volume = TS_Volume.Value
                Doy_Sound.rate = TS_SliderVocabSpell.Text
                Doy_Sound.speak(Tlb_Character1.Text)
                Void_W = Nothing
                plus = plus + 1

            Loop Until plus >= Tlb_AllCharacter.Text

            TextBox1_Typing.Focus()
            HideFileName()
            ' Puts the label text back into both rich text boxes after the selection-based
            ' highlighting.
            RichTextBoxVocab.Text = lbVocab.Text
            RichTextBox1.Text = lbVocab.Text

            ' Reset only on the normal exit path, so the next spelling starts at the first
            ' character.
            plus = 0

            Me.Cursor = Cursors.Arrow

        Catch ex As Exception
            HideFileName()
            Me.Cursor = Cursors.Arrow
        End Try

    End Sub

    Public Sub select_playVoid()
        ' Feedback plays only while VRrd_Sound is checked.
        If VRrd_Sound.Checked = True Then
            SoundCorrect()
        End If
    End Sub
    ' on off
    Public Sub SoundCorrect()
        ' The first checked option in this order wins. Resources play in the background so the UI
        ' keeps running, but option 6 speaks the entry through Vocab_Listen, which blocks until
        ' speech ends.
        If Sound1.Checked = True Then
            My.Computer.Audio.Play(My.Resources.soundcorrect, AudioPlayMode.Background)

        ElseIf Sound2.Checked = True Then
            My.Computer.Audio.Play(My.Resources.trok, AudioPlayMode.Background)

        ElseIf Sound3.Checked = True Then
            My.Computer.Audio.Play(My.Resources.click, AudioPlayMode.Background)

        ElseIf Sound4.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Blip, AudioPlayMode.Background)

        ElseIf Sound5.Checked = True Then
            My.Computer.Audio.Play(My.Resources.whoods, AudioPlayMode.Background)

        ElseIf Sound6.Checked = True Then
            Vocab_Listen()

        ElseIf Sound7.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Teen, AudioPlayMode.Background)

        ElseIf Sound8.Checked = True Then
            My.Computer.Audio.Play(My.Resources.HeeYa, AudioPlayMode.Background)

        ElseIf Sound9.Checked = True Then

            My.Computer.Audio.Play(My.Resources.Yahoo, AudioPlayMode.Background)

        ElseIf Sound10.Checked = True Then
            My.Computer.Audio.Play(My.Resources.OK, AudioPlayMode.Background)

        End If
    End Sub
    ''' <summary>
    ''' Each click handler only updates the ribbon caption; the sound itself is chosen later in
    ''' SoundCorrect by testing the Checked state. The caption numbers skip the speech option, so
    ''' Sound7 and Sound8 show "Sound 6" and "Sound 7".
    ''' </summary>
    Private Sub Sound6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound6.Click
        Me.VR_RibbonPlaySound.Text = "Sound Vocab"
    End Sub

    Private Sub Sound1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound1.Click
        Me.VR_RibbonPlaySound.Text = "Sound 1"

    End Sub

    Private Sub Sound2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound2.Click
        Me.VR_RibbonPlaySound.Text = "Sound 2"

    End Sub

    Private Sub Sound3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound3.Click
        Me.VR_RibbonPlaySound.Text = "Sound 3"

    End Sub

    Private Sub Sound4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound4.Click
        Me.VR_RibbonPlaySound.Text = "Sound 4"

    End Sub

    Private Sub Sound5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound5.Click
        Me.VR_RibbonPlaySound.Text = "Sound 5"

    End Sub

    Private Sub Sound7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound7.Click
        Me.VR_RibbonPlaySound.Text = "Sound 6"
    End Sub

    Private Sub Sound8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound8.Click
        Me.VR_RibbonPlaySound.Text = "Sound 7"
    End Sub

    Private Sub Sound9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound9.Click
        Me.VR_RibbonPlaySound.Text = "Sound Yahoo!"
    End Sub

    Private Sub Sound10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sound10.Click
        Me.VR_RibbonPlaySound.Text = "OK"
    End Sub
    Public Sub CheckState_VocabSoundOrSpell()
        ' Sound mode takes precedence; if neither radio is checked, nothing happens.
        If VRrd_SoundSlide.Checked = True Then
            Vocab_Listen()

        ElseIf VRrd_SpellSlide.Checked = True Then
            VocabSpell_Listen()

        End If
    End Sub
    ''' <summary>
    ''' Copies the loaded text boxes into the display labels and the picture, explanation and
    ''' conversation forms. Any exception is swallowed, so a missing companion form leaves the rest
    ''' of the refresh undone.
    ''' </summary>
    Public Sub Configuration()

        Try
            Form_Picture.Showpic_คำอธิบาย.Text = Me.tbDataExplanations.Text
            Form_Picture.PictureBox1.Image = PictureVocab.Image
            Me.lbVocab.Text = tbDataVocab.Text

            Me.lbVocab.Text = tbDataVocab.Text
            Me.lbWord.Text = tbDataWord.Text
            Me.lbMeaning.Text = tbDadaMeaning.Text


            Form_Explanations.text4.Text = Me.tbDataExplanations.Text


            Form_Conversation.TextBox1.Text = currentVocab.Conversation


            ' CheckState is used as a Boolean, so Checked or Indeterminate counts as true. The
            ' text set here is overwritten by CheckBox_slubtee right after, so only the
            ' RibbonBar10 enabling lasts.
            If VCrd_Vocab.CheckState Then
                Me.lbVocab.Text = tbDadaMeaning.Text
                Me.RibbonBar10.Enabled = True
            Else
                Me.lbVocab.Text = tbDataVocab.Text
            End If


            ' Must run after the labels are filled, because it chooses the final lbVocab text and
            ' the SAPI source field.
            Call CheckBox_slubtee()


            If VCcb_VocabHiden.CheckState Then
                Me.lbVocab.Hide()
            Else
                Me.lbVocab.Show()
            End If

            ' Sets the picture again at the end so the picture form matches even if the earlier
            ' steps changed PictureVocab.
            Form_Picture.PictureBox1.Image = PictureVocab.Image
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Each branch pairs a text radio with its picture counterpart, so either one selects the same
    ''' field. The first matching pair wins, and when none match, lbVocab and VRrd_SoundFrom keep
    ''' their previous values.
    ''' </summary>
    Public Sub CheckBox_slubtee()
        If VCrd_Vocab.CheckState Or PTrd_PictureVocab.Checked Then
            Me.lbVocab.Text = tbDataVocab.Text
            Me.VRrd_SoundFrom.Text = "Vocab"
            Call font_select()
        ElseIf VCrd_Word.CheckState Or PTrd_PictureWord.Checked Then
            Me.lbVocab.Text = tbDataWord.Text
            Me.VRrd_SoundFrom.Text = "Word"
            Call font_select()
        ElseIf VCrd_Meaning.Checked Or PTrd_PictureMeaning.Checked Then
            Me.lbVocab.Text = tbDadaMeaning.Text
            Me.VRrd_SoundFrom.Text = "Meaning"
            Call font_select()
        End If
    End Sub
    ''' <summary>
    ''' Case conversion applies only to the vocab field and only when VCrd_Vocab is checked. The
    ''' combo text must match exactly, including its padding spaces. Errors are swallowed.
    ''' </summary>
    Public Sub font_select()
        Try
            ' Captured before tbDataVocab is overwritten, so the text box and the label both get
            ' the conversion of the same original text.
            Dim ValueVocab As String = tbDataVocab.Text
            If VCcb_CharacterSelect.Text = "Uppercase        AAA" And VCrd_Vocab.Checked = True Then
                ' Upper, lower and proper case overwrite tbDataVocab itself. Example: "hello
                ' world" under Propercase becomes "Hello World" in both controls.
                tbDataVocab.Text = StrConv(ValueVocab, VbStrConv.Uppercase)
                lbVocab.Text = StrConv(ValueVocab, VbStrConv.Uppercase)
                Me.Label1.Text = RichTextBoxVocab.Text


                ' Builds the combined line of vocab, word and meaning, separated by the aa field
                ' between spaces.
                lb_PVWM.Text = tbDataVocab.Text + " " + aa + " " + tbDataWord.Text + " " + aa + " " + tbDadaMeaning.Text


            ElseIf VCcb_CharacterSelect.Text = "Lowercase        aaa" And VCrd_Vocab.Checked = True Then
                tbDataVocab.Text = StrConv(ValueVocab, VbStrConv.Lowercase)
                lbVocab.Text = StrConv(ValueVocab, VbStrConv.Lowercase)


                lb_PVWM.Text = tbDataVocab.Text + " " + aa + " " + tbDataWord.Text + " " + aa + " " + tbDadaMeaning.Text


            ElseIf VCcb_CharacterSelect.Text = "Propercase       Aaa" And VCrd_Vocab.Checked = True Then
                tbDataVocab.Text = StrConv(ValueVocab, VbStrConv.ProperCase)
                lbVocab.Text = StrConv(ValueVocab, VbStrConv.ProperCase)

                lb_PVWM.Text = tbDataVocab.Text + " " + aa + " " + tbDataWord.Text + " " + aa + " " + tbDadaMeaning.Text


            ElseIf VCcb_CharacterSelect.Text = "Normal             AaA" And VCrd_Vocab.CheckState = CheckState.Checked Then

                ' Normal restores the stored entry text, because the other modes overwrote the
                ' text box and the original casing cannot be recovered from it.
                tbDataVocab.Text = currentVocab.Vocab
                lbVocab.Text = tbDataVocab.Text
                Me.Label1.Text = tbDataVocab.Text

                lb_PVWM.Text = tbDataVocab.Text + " " + aa + " " + tbDataWord.Text + " " + aa + " " + tbDadaMeaning.Text

            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads a .pio file, shows its first entry, resets the round and score counters and enables
    ''' the lesson panels. Any exception is reported in an error box titled after the dialog.
    ''' </summary>
    Public Sub Open()
        Try
            Dim ofd As New OpenFileDialog
            ofd.Title = "Open .pio Document"
            ofd.Filter = "PIO Documents (*.pio)|*.pio"

            ' Cancelling leaves the previous file and form state untouched.
            If ofd.ShowDialog() = DialogResult.Cancel Then
                Exit Sub
            Else
                currentFilePath = ofd.FileName
            End If

            If String.IsNullOrEmpty(currentFilePath) Then
                Exit Sub
            End If

            If Not File.Exists(currentFilePath) Then
                Exit Sub
            End If

            Vocab = FileSerializer.Deserialize(currentFilePath)
            ' With an empty list, loading and clearing dirtyForm are skipped.
            If Not Vocab.Count = 0 Then
                currentVocab = Vocab.ElementAt(0)
                LoadCurrentVocab()
                dirtyForm = False
            End If

            Me.RibbonBar23.Enabled = True
            ' Typing and the related ribbons are enabled only when the first entry has vocab text.
            If tbDataVocab.Text <> "" Then
                Me.TextBox1_Typing.Enabled = True
                Me.TextBox1_Typing.Focus()
                Me.RibbonBar5.Enabled = True
                Me.RibbonBar10.Enabled = True
            Else
                Me.TextBox1_Typing.Enabled = False
                Me.RibbonBar5.Enabled = False
                Me.RibbonBar10.Enabled = False
            End If


            Me.TextBox1_Typing.Text = String.Empty

            Me.Refresh()


            If VCrd_Vocab.CheckState Then
                Me.lbVocab.Text = tbDadaMeaning.Text
            Else
                Me.lbVocab.Text = tbDataVocab.Text
            End If

            Form_Score.ListBox1_score.Items.Clear()
            ' lbRound, Label_No and Tlb_No are reset to 1 for the first entry, and the correct and
            ' wrong counters are reset to "00".
            Me.lbRound.Text = 1
            Me.lbRound.Text = "1"
            Me.lbVocab.Text = tbDataVocab.Text

            Call Configuration()
            Call PT_SelectV_W_M()
            Me.Label_No.Text = 1
            Me.Tlb_No.Text = 1
            Me.Tlb_Correct.Text = "00"
            Me.lbAllRight.Text = "00"
            Me.Tlb_Wrong.Text = "00"
            Me.lbAllWrong.Text = "00"

            ' Calls the stop button's handler directly so any running slide or timer stops with
            ' the same logic the button uses.
            Call bt_Stop_Click(Me, New EventArgs())

            Form_Picture.Showpic_คำอธิบาย.Text = Me.tbDataExplanations.Text
            Form_Picture.PictureBox1.Image = PictureVocab.Image
            Form_Conversation.TextBox1.Text = currentVocab.Conversation

            ' Re-selects entry 0 and reloads it after Configuration, so the displayed fields come
            ' from a fresh load rather than from the earlier label edits.
            currentPosition = 0
            currentVocab = Vocab(currentPosition)
            LoadCurrentVocab()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
            Call FormSizeChanged()

            ' The data form is shown only long enough to read the count text it puts in Label1,
            ' then closed.
            Dim ofm As New Form_DataWord(Vocab)
            ofm.Show()
            Me.Label_NoVocab.Text = ofm.Label1.Text
            ofm.Close()
            namefile = ofd.SafeFileName
            Me.Label_filename.Text = "          File Name ::  " + namefile + "    Vocab :: " + Me.Label_NoVocab.Text + "          ."
            Call HideFileName()

            Me.GroupPanel_dortaza.Enabled = True
            Me.GroupPanel_menuSlide.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Open .pio Document", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Applies the layout of the first checked picture radio; only the picture-only mode refreshes
    ''' the form here.
    ''' </summary>
    Public Sub PT_SelectV_W_M()
        If PTrd_PictureVocab.Checked Then
            Call PTrdCheck_ClassPictureVocab()
        ElseIf PTrd_PictureWord.Checked Then
            Call PTrdCheck_ClassPictureWord()
        ElseIf PTrd_PictureMeaning.Checked Then
            Call PTrdCheck_ClassPictureMeaning()
        ElseIf PTrd_VWM.Checked Then
            Call PTrdCheck_ClassPVWM()
        ElseIf PTrd_Picture.Checked Then
            Call PTrdCheck_ClassPicture()
            Me.Refresh()
        End If
    End Sub
    Public Sub PTrdCheck_ClassPictureClose()
        ' CheckState is compared with False, which converts to Unchecked, so the body runs when
        ' the box is Checked or Indeterminate.
        If PTrd_Picture.CheckState <> False Then
            Me.Refresh()
            Call selectword()
            Me.lbVocab.Text = tbDataVocab.Text
            Me.VCrd_Vocab.Checked = True
            Me.RibbonBar1.Enabled = False
            Me.RibbonBar3.Enabled = False

            Me.RichTextBox1.Hide()
            Label1.Hide()
            Me.lb_PVWM.Hide()
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Picture-only layout: the picture takes 274 of the panel's 300 pixels, and both rich text
    ''' boxes are hidden.
    ''' </summary>
    Public Sub PTrdCheck_ClassPicture()

        Me.ExpandablePanel1_VocabPicture.Expanded = True
        Me.ExpandablePanel1_VocabPicture.Height = 300
        Me.PictureVocab.Height = 274
        Me.RichTextBox1.Visible = False
        Me.RichTextBox1.Hide()
        Me.RichTextBoxVocab.Visible = False


    End Sub
    ''' <summary>
    ''' With a vocab picture, the picture shrinks to 202 so RichTextBox1 fits below it showing the
    ''' vocab. Unchecked, it clears Label1 and releases VCrd_Vocab.
    ''' </summary>
    Public Sub PTrdCheck_ClassPictureVocab()
        If PTrd_PictureVocab.Checked Then

            Me.ExpandablePanel1_VocabPicture.Expanded = True
            Me.ExpandablePanel1_VocabPicture.Height = 300
            Me.PictureVocab.Height = 202

            RichTextBox1.Text = lbVocab.Text
            Me.RichTextBox1.Show()
            Me.RichTextBoxVocab.Visible = False
            Me.lbVocab.Text = tbDataVocab.Text
            Me.RichTextBox1.Text = lbVocab.Text
            Me.Label1.Hide()
            Me.lb_PVWM.Hide()
            Me.RibbonBar14.Enabled = True
            Call selectword()
            Me.RibbonBar3.Enabled = False
            Me.VCrd_Vocab.Checked = True
            Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        Else
            Me.Label1.Text = ""
            Me.Label1.Hide()
            VCrd_Vocab.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same layout as the vocab picture mode but shows the word field and calls font_select first.
    ''' VCrd_Word is checked at the end of the branch, after font_select and selectword have run.
    ''' </summary>
    Public Sub PTrdCheck_ClassPictureWord()
        If PTrd_PictureWord.Checked Then

            Me.ExpandablePanel1_VocabPicture.Expanded = True
            Me.ExpandablePanel1_VocabPicture.Height = 300
            Me.PictureVocab.Height = 202
            lbVocab.Text = tbDataWord.Text
            RichTextBox1.Text = lbVocab.Text
            Me.RichTextBox1.Show()
            Call font_select()
            Me.Label1.Hide()
            Me.lb_PVWM.Hide()
            Me.RibbonBar14.Enabled = True
            Call selectword()
            Me.RibbonBar3.Enabled = False
            Me.VCrd_Word.Checked = True
        Else
            Me.Label1.Text = ""
            Me.VCrd_Word.Checked = False
        End If

    End Sub
End Class
