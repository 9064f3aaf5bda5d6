' Runs the typing drill of the vocabulary form. The picture-mode options decide which field of the
' current entry (vocab, word or meaning) becomes the target text. Each keystroke in
' TextBox1_Typing is checked character by character and colored in the rich text boxes, and a full
' match loads the next entry. The navigation buttons move currentPosition through Vocab and reload
' the entry, the stop handler resets timers and score labels, and PlayEnd writes a round summary
' to the score form when the list runs out. Counters live in label texts (Label_No, Tlb_No,
' Label15, Tlb_CharacterPosition) and change through implicit string-number conversion, so those
' labels must hold numbers.
Imports DevComponents.DotNetBar
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb

Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set from Tlb_No minus one in bt_Back_Click; moving between entries itself goes through
    ''' currentPosition.
    ''' </summary>
    Dim backNumber As Integer
    Dim spareNumber As Integer

#Region "เชื่อฟอร์มระบบพิมพ์ดีด"

    ''' <summary>
    ''' Applies the meaning-only picture mode: it opens the picture panel at a fixed 300/202 height,
    ''' puts the meaning into lbVocab and RichTextBox1, and through selectword and VCrd_Meaning
    ''' keeps the vocab-card option in step. Unchecking only clears Label1 and the card option.
    ''' </summary>
    Public Sub PTrdCheck_ClassPictureMeaning()
        If PTrd_PictureMeaning.Checked Then
            ExpandablePanel1_VocabPicture.Expanded = True
            ExpandablePanel1_VocabPicture.Height = 300
            PictureVocab.Height = 202
            lbVocab.Text = tbDadaMeaning.Text
            RichTextBox1.Text = lbVocab.Text
            Label1.Hide()
            lb_PVWM.Hide()
            RibbonBar14.Enabled = True
            selectword()
            RibbonBar3.Enabled = False
            VCrd_Meaning.Checked = True
        Else
            Label1.Text = ""
            VCrd_Meaning.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' In the combined mode RichTextBox1 shows vocab, word and meaning joined with the aa
    ''' separator, but selectword then sets lbVocab to the vocab alone, so the
    ''' character-by-character target is shorter than what RichTextBox1 shows.
    ''' </summary>
    Public Sub PTrdCheck_ClassPVWM()
        If PTrd_VWM.Checked Then
            ExpandablePanel1_VocabPicture.Expanded = True
            ExpandablePanel1_VocabPicture.Height = 300
            PictureVocab.Height = 202
            lb_PVWM.Text = tbDataVocab.Text & " " & aa & " " & tbDataWord.Text & " " & aa & " " & tbDadaMeaning.Text
            RichTextBox1.Text = lb_PVWM.Text
            Label1.Hide()
            RibbonBar14.Enabled = True
            selectword()
            RibbonBar3.Enabled = False
        Else
            lb_PVWM.Hide()
            Label1.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Maps the checked picture option to the text in lbVocab and to the matching VCrd option. The
    ''' first checked option in this order wins, VWM falls back to the vocab, and with none checked
    ''' nothing changes, font_select included.
    ''' </summary>
    Public Sub selectword()
        If PTrd_PictureVocab.Checked Then
            VCrd_Vocab.Checked = True
            lbVocab.Text = tbDataVocab.Text
            font_select()
        ElseIf PTrd_PictureWord.Checked Then
            VCrd_Word.Checked = True
            lbVocab.Text = tbDataWord.Text
            font_select()
        ElseIf PTrd_PictureMeaning.Checked Then
            VCrd_Meaning.Checked = True
            lbVocab.Text = tbDadaMeaning.Text
            font_select()

        ElseIf PTrd_VWM.Checked Then
            VCrd_Vocab.Checked = True
            lbVocab.Text = tbDataVocab.Text
            font_select()
        End If
    End Sub
#End Region

#Region "เชื่อปุ้ม ระบบพิมพ์ดีก"
    ''' <summary>
    ''' Resets a drill; it is shared by the stop button and two menu items, and PlayEnd also calls
    ''' it after a round.
    ''' </summary>
    Private Sub bt_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Stop.Click, TSMI_AH_NewBeginVocab.Click, TSMI_Pt_NewBeginVocab.Click
        bt_Next.Enabled = True
        bt_Back.Enabled = True
        Timer1_TimeNow.Stop()
        Timer2_Flashing.Enabled = False
        Timer3_NextSlideVocab.Stop()
        Timer4_BackSlideVocab.Stop()
        Timer5_Stopwatch.Enabled = False
        lbPercent.Text = ""
        Tlb_No.Text = "1"
        The_time1 = 0
        mistakes_Count = 0
        Time_Label.Text = "00:00"
        Tlb_UseTime.Text = "00:00"
        lbAllWrong.Text = "00"
        lbAllRight.Text = "00"
        lbAllWrong.Text = "00"
        TextBox1_Typing.Focus()
        ' Emptying a box that held text raises TextChanged, which re-enables Timer5_Stopwatch and
        ' can re-enable Timer1_TimeNow; the second round of stops below runs after that handler
        ' and turns them off again.
        TextBox1_Typing.Text = String.Empty
        TextBox1_Typing.Enabled = True
        ' The box was just emptied, so the Else branch is the one taken and the slide buttons end
        ' up enabled.
        If TextBox1_Typing.Text <> String.Empty Then
            bt_NextSlide.Enabled = False
            bt_BackSlide.Enabled = False
            bt_StopSlide.Enabled = False
        Else
            bt_NextSlide.Enabled = True
            bt_BackSlide.Enabled = True
            bt_StopSlide.Enabled = True
        End If
        lbVocab.Text = String.Empty
        Label_No.Text = "1"
        Tlb_No.Text = "1"

        ' Goes back to the first entry; when already at 0 the loaded entry is kept.
        If currentPosition <> 0 Then
            currentPosition = 0
            currentVocab = Vocab(currentPosition)
            LoadCurrentVocab()
        End If
        Timer1_TimeNow.Stop()
        Timer2_Flashing.Enabled = False
        Timer3_NextSlideVocab.Stop()
        Timer4_BackSlideVocab.Stop()
        Timer5_Stopwatch.Enabled = False
        lbPercent.Text = String.Empty
        Tlb_No.Text = "1"
        The_time1 = 0
        mistakes_Count = 0
        Time_Label.Text = "00:00"
        Tlb_UseTime.Text = "00:00"
        lbAllWrong.Text = "00"
        lbAllRight.Text = "00"
        lbAllWrong.Text = "00"

        lbVocab.ForeColor = CL_ColorVocab.SelectedColor
        Configuration()
        PT_SelectV_W_M()
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        FormSizeChanged()
        TextBox1_Typing.Focus()
    End Sub

    ''' <summary>
    ''' Steps back one entry. The counters are decremented even at position 0, so the check after
    ''' Configuration puts them back: at the first entry Tlb_No goes from 1 to 0 and is reset to 1.
    ''' </summary>
    Private Sub bt_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Back.Click
        FormSizeChanged()
        ComboTimeDelay.Focus()
        Timer3_NextSlideVocab.Stop()
        Timer4_BackSlideVocab.Stop()
        backNumber = Label_No.Text
        backNumber = Tlb_No.Text
        backNumber = backNumber - 1
        CheckBox_slubtee()
        If currentPosition <> 0 Then
            CheckState_VocabSoundOrSpell()
            currentPosition = currentPosition - 1
            currentVocab = Vocab(currentPosition)
            LoadCurrentVocab()
            FormSizeChanged()
        End If
        ' Text -= 1 relies on implicit string-to-number conversion, so a non-numeric label text
        ' throws here.
        Label_No.Text -= 1
        Tlb_No.Text -= 1
        Configuration()
        PT_SelectV_W_M()
        If currentPosition = 0 Then
            Label_No.Text = 1
            Tlb_No.Text = 1
            FormSizeChanged()
        End If
        ' Keeps the separate picture form showing the explanation and image of the entry just
        ' loaded.
        My.Forms.Form_Picture.Showpic_คำอธิบาย.Text = tbDataExplanations.Text
        My.Forms.Form_Picture.PictureBox1.Image = PictureVocab.Image
        FormSizeChanged()
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    ''' <summary>
    ''' Steps forward one entry; an exception anywhere in the Try sets Label_No to "00", and the
    ''' refresh calls after it still run.
    ''' </summary>
    Private Sub bt_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Next.Click

        FormSizeChanged()
        Try
            ComboTimeDelay.Focus()
            CheckBox_slubtee()
            ' Empty vocab and word mean no usable entry is loaded, so the drill wraps to position
            ' 0, resets both counters to 1 and beeps.
            If tbDataVocab.Text = String.Empty And tbDataWord.Text = String.Empty Then
                Label_No.Text -= 1
                Tlb_No.Text -= 1
                currentPosition = 0
                currentVocab = Vocab(currentPosition)
                LoadCurrentVocab()
                FormSizeChanged()
                Timer6_VocabSpell.Stop()
                Configuration()
                lbVocab.Text = String.Empty
                Label_No.Text = "1"
                Tlb_No.Text = "1"
                PT_SelectV_W_M()
                Beep()
                Configuration()
                PT_SelectV_W_M()
            End If
            Timer3_NextSlideVocab.Stop()
            Timer4_BackSlideVocab.Stop()

            ' Advancing stops one short of the last index: with 10 entries, Next moves up to
            ' position 8 and no further. After a wrap above, position 0 passes this test, so with
            ' at least three entries the same click moves on to position 1 and the counters show
            ' 2.
            If currentPosition < Vocab.Count - 2 Then
                CheckState_VocabSoundOrSpell()
                currentPosition = currentPosition + 1
                currentVocab = Vocab(currentPosition)
                LoadCurrentVocab()
                Label_No.Text += 1
                Tlb_No.Text += 1
                FormSizeChanged()
            End If

        Catch ex As Exception
            Label_No.Text = "00"
        End Try
        Configuration()
        PT_SelectV_W_M()
        FormSizeChanged()
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

    End Sub

#End Region

    ''' <summary>
    ''' Ends a round when both the typing box and the loaded vocab are empty. The counters drop by
    ''' one, then the score is 100 × right ÷ Tlb_No: 8 right out of 10 gives 80, shown as 80.00. The
    ''' summary goes to a message box and into Form_Score's list, then bt_Stop_Click resets the
    ''' drill and lbRound goes up by one.
    ''' </summary>
    Public Sub PlayEnd()
        If TextBox1_Typing.Text = String.Empty And tbDataVocab.Text = String.Empty Then
            Label_No.Text -= 1
            Tlb_No.Text -= 1
            Dim allpercent As Double = 100
            lbPercent.Text = (allpercent * lbAllRight.Text) / Tlb_No.Text
            lbPercent.Text = FormatNumber(lbPercent.Text, 2)

            ExpandablePanel1_VocabPicture.TitleText = String.Empty
            MessageBox.Show("Round" & lbRound.Text & " All no" & Label_No.Text & "  Time   " _
             & Time_Label.Text & " Min Correct " & lbAllRight.Text & "   Wrong " & lbAllWrong.Text & "  :: " & lbPercent.Text & "%   " & VCcb_CharacterSelect.Text)
            ' Statistics is opened out of its Close state first, as its button does.
            SBbt_Statistics_Click(Me, New System.EventArgs)
            My.Forms.Form_Score.ListBox1_score.SelectedIndex = My.Forms.Form_Score.ListBox1_score.Items.Count - 1
            My.Forms.Form_Score.ListBox1_score.Items.Add("Round" & lbRound.Text & " All no" & Label_No.Text & "  Time   " _
              & Time_Label.Text & " Min Correct " & lbAllRight.Text & "   Wrong " & lbAllWrong.Text & " :: " & lbPercent.Text & "%   " & VCcb_CharacterSelect.Text)
            ' Selecting again after Add moves the selection onto the summary line just added.
            My.Forms.Form_Score.ListBox1_score.SelectedIndex = My.Forms.Form_Score.ListBox1_score.Items.Count - 1
            My.Forms.Form_Score.Show()

            bt_Stop_Click(Me, New System.EventArgs)
            lbRound.Text += 1
        End If
    End Sub

    ''' <summary>
    ''' Compares the newly typed character with the target one and colors the matching prefix.
    ''' Tlb_CharacterPosition still holds the length from the previous TextChanged, which for an
    ''' appended key is that key's index: after "c", typing "ca" compares lbVocab(1) with the box's
    ''' character 1. Label15 counts how many leading characters are painted in the correct color.
    ''' </summary>
    Public Sub ChangColorCorrect()
        Try
            Dim sVocab As String = lbVocab.Text 'รับค่าประโยคจาก lbVocab
            Dim cKeyVocab As Char()
            cKeyVocab = sVocab.ToCharArray
            ' Indexing past the end of either string, for example after a deletion or after typing
            ' beyond the target, throws, and the Catch clears both character labels and skips the
            ' coloring.
            Tlb_Character1.Text = cKeyVocab(Tlb_CharacterPosition.Text)

            Dim sVocabKey As String = TextBox1_Typing.Text
            Dim cKeyVocab2 As Char()
            cKeyVocab2 = sVocabKey.ToCharArray
            Tlb_Character2.Text = cKeyVocab2(Tlb_CharacterPosition.Text)


            Dim KeyCode1 As Integer
            Dim KeyCode2 As Integer
            'แปลงตัวอักษรเป็นรหัสคีย์บอร์ด
            Dim vCharacter1 As String = Tlb_Character1.Text
            KeyCode1 = Asc(vCharacter1)
            lb_KeyCode_Char1.Text = KeyCode1

            Dim vCharacter2 As String = Tlb_Character2.Text
            KeyCode2 = Asc(vCharacter2)
            lb_KeyCode_Char2.Text = KeyCode2

            ' The TextChanged handler overwrites Tlb_CharacterPosition with the text length after
            ' this method returns.
            Label15.Text += 1
            Tlb_CharacterPosition.Text += 1
            CheckBox_slubtee()

            ' Reloads the target from the data field of the active mode. VWM is not listed, so
            ' lbVocab keeps the vocab that selectword gave it.
            If PTrd_PictureVocab.Checked Or PTrd_PictureVocab.Checked Then
                lbVocab.Text = tbDataVocab.Text
                RichTextBox1.Text = lbVocab.Text
            ElseIf PTrd_PictureWord.Checked Or PTrd_PictureWord.Checked Then
                lbVocab.Text = tbDataWord.Text
                RichTextBox1.Text = lbVocab.Text
            ElseIf PTrd_PictureMeaning.Checked Or PTrd_PictureMeaning.Checked Then
                lbVocab.Text = tbDadaMeaning.Text
                RichTextBox1.Text = lbVocab.Text
            End If

            Dim target As String = lbVocab.Text

            ' Close mode paints only RichTextBoxVocab: all of it in the vocab color, then its
            ' first Label15 characters in the correct color.
            If PTrd_PictureClose.Checked Then
                RichTextBoxVocab.ReadOnly = True
                RichTextBoxVocab.Enabled = False
                RichTextBoxVocab.SelectAll()
                RichTextBoxVocab.SelectionColor = CL_ColorVocab.SelectedColor

                ' Contains tests for a substring anywhere in the target, not only a prefix.
                If target.Contains(TextBox1_Typing.Text) Then
                    RichTextBoxVocab.Select(0, Label15.Text)
                    RichTextBoxVocab.SelectionColor = CL_ColorCorrect.SelectedColor
                    Refresh()
                ElseIf target <> TextBox1_Typing.Text Then
                    RichTextBox1.Select(0, Label15.Text)
                    Label15.Text = -1
                    RichTextBoxVocab.SelectAll()
                    RichTextBox1.SelectAll()
                    TextBox1_Typing.Clear()
                    If TSMI_AH_TypingWrongDelete.Checked Or TSMI_RTB1_TypingWrongDelete.Checked _
                    Or TSMI_RTS2_DeleteWorngTyping.Checked Then
                        TextBox1_Typing.Text = String.Empty
                        Label15.Text = -1
                    End If
                    RichTextBoxVocab.DeselectAll()
                End If
                ' On a mismatched character with a wrong-typing-delete menu option checked, the
                ' whole typed text is thrown away.
                If Tlb_Character1.Text = Tlb_Character2.Text Then
                    Refresh()
                Else
                    If TSMI_AH_TypingWrongDelete.Checked Or TSMI_RTB1_TypingWrongDelete.Checked _
                Or TSMI_RTS2_DeleteWorngTyping.Checked Then
                        TypingCorrect()
                        TextBox1_Typing.Text = String.Empty
                        TextBox1_Typing.Clear()
                        RichTextBoxVocab.DeselectAll()
                    End If
                End If
            End If

            ' The picture modes repeat the Close logic on both RichTextBox1 and RichTextBoxVocab.
            If PTrd_Picture.Checked Or PTrd_PictureVocab.Checked Or PTrd_PictureWord.Checked _
                Or PTrd_PictureMeaning.Checked Or PTrd_VWM.Checked Then
                RichTextBoxVocab.ReadOnly = True
                RichTextBoxVocab.Enabled = False
                RichTextBox1.SelectAll()
                RichTextBoxVocab.SelectAll()
                RichTextBoxVocab.SelectionColor = CL_ColorVocab.SelectedColor
                RichTextBox1.SelectionColor = CL_ColorVocab.SelectedColor

                If target.Contains(TextBox1_Typing.Text) Then
                    RichTextBox1.Select(0, Label15.Text)
                    RichTextBoxVocab.Select(0, Label15.Text)
                    RichTextBox1.SelectionColor = CL_ColorCorrect.SelectedColor
                    RichTextBoxVocab.SelectionColor = CL_ColorCorrect.SelectedColor
                    Refresh()
                ElseIf target <> TextBox1_Typing.Text Then

                    TextBox1_Typing.Clear()
                    RichTextBox1.Select(0, Label15.Text)
                    Label15.Text = -1
                    RichTextBoxVocab.SelectAll()
                    RichTextBox1.SelectAll()
                    TextBox1_Typing.Clear()
                    If TSMI_AH_TypingWrongDelete.Checked Or TSMI_RTB1_TypingWrongDelete.Checked _
                    Or TSMI_RTS2_DeleteWorngTyping.Checked Then
                        TextBox1_Typing.Text = String.Empty
                        Label15.Text = -1
                    End If
                    RichTextBox1.DeselectAll()
                    RichTextBoxVocab.DeselectAll()

                End If
                If Tlb_Character1.Text = Tlb_Character2.Text Then
                    Refresh()
                Else
                    If TSMI_AH_TypingWrongDelete.Checked Or TSMI_RTB1_TypingWrongDelete.Checked _
                Or TSMI_RTS2_DeleteWorngTyping.Checked Then
                        TypingCorrect()
                        Label15.Text = -1
                        TextBox1_Typing.Text = String.Empty
                        TextBox1_Typing.Clear()
                    End If
                End If
            End If

        Catch ex As Exception
            ' Any failure, such as an index past the end or a non-numeric label, leaves both
            ' character labels empty.
            Tlb_Character1.Text = String.Empty
            Tlb_Character2.Text = String.Empty
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every change of the typing box, including changes made in code, so clearing the box
    ''' here or in ChangColorCorrect re-enters it. Order matters: ChangColorCorrect reads the
    ''' previous position before it is set to the new length below.
    ''' </summary>
    Private Sub TextBox1_Typing_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1_Typing.TextChanged
        TypingCorrect()
        RichTextBoxVocab.Font = FontDialog1.Font
        ChangColorCorrect()
        Timer5_Stopwatch.Interval = 1000 '1 วินาที'

        Timer5_Stopwatch.Enabled = True

        ' Navigation is locked while a word is partly typed and unlocked once the box is empty.
        If TextBox1_Typing.Text <> String.Empty Then
            bt_NextSlide.Enabled = False
            bt_BackSlide.Enabled = False
            bt_StopSlide.Enabled = False
            bt_Next.Enabled = False
            bt_Back.Enabled = False
        Else
            bt_NextSlide.Enabled = True
            bt_BackSlide.Enabled = True
            bt_StopSlide.Enabled = True
            bt_Next.Enabled = True
            bt_Back.Enabled = True
        End If
        Tlb_CharacterPosition.Text = TextBox1_Typing.Text.Length()
        PlayEnd()
        PlayBack()
        lbVocab.ForeColor = CL_ColorVocab.SelectedColor
        TextBox1_Typing.ForeColor = CL_ColorTypign.SelectedColor
        If Timer1_TimeNow.Enabled = False Then Timer1_TimeNow.Enabled = True
        ' A full match against any of the three data fields completes the entry, whatever mode is
        ' active. Character state is reset, the correct sound plays, and the next entry is loaded,
        ' with Label_No, Tlb_No and lbAllRight each raised by one.
        If tbDataVocab.Text = TextBox1_Typing.Text Or tbDataWord.Text = TextBox1_Typing.Text _
        Or tbDadaMeaning.Text = TextBox1_Typing.Text Then
            Label15.Text = 0
            intTime = 0
            Timer1_TimeNow.Enabled = False
            Curent_Char = 1
            Tlb_CharacterPosition.Text = 0
            Tlb_Character1.Text = "    "
            SoundCorrect()

            ' Here the bound is Count - 1, so typing can reach the last index that Next cannot. At
            ' the end the position holds and only the display is refreshed.
            If currentPosition < Vocab.Count - 1 Then
                CheckBox_slubtee()
                currentPosition = currentPosition + 1
                currentVocab = Vocab(currentPosition)
                LoadCurrentVocab()
                Label_No.Text += 1
                Tlb_No.Text += 1
                lbAllRight.Text += 1
            End If
            Configuration()
            PT_SelectV_W_M()
            FormSizeChanged()
            ' Clearing re-enters this handler with an empty box, where PlayEnd checks for the end
            ' of the list.
            TextBox1_Typing.Text = String.Empty
        Else
            ' Any partial or wrong text keeps Timer2_Flashing running.
            Timer2_Flashing.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Clicking the picture, the word box or any of the listed listen controls plays the current
    ''' entry through Vocab_Listen.
    ''' </summary>
    Private Sub TSbt_VocabListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel_dortaza.Click, RichTextBoxVocab.Click, TSbt_VocabListen.Click, CL_VocabListen.Click, ButtonItem15.Click, VCbt_VocabSound.Click, TSMI_AH_VocabListen.Click, TSMI_Pt_VocabListen.Click, PictureVocab.Click
        Vocab_Listen()
    End Sub

    ''' <summary>
    ''' The listed spell buttons and menu items all call VocabSpell_Listen.
    ''' </summary>
    Private Sub TSbt_VocabSpell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSbt_VocabSpell.Click, CL_VocabSpell.Click, ButtonItem14.Click, VCbt_VocabSpell.Click, TSMI_AM_VocabSpell.Click, TSMI_Pt_VocabSpell.Click
        VocabSpell_Listen()
    End Sub
End Class
