' Runs a vocabulary drill form in two modes: answers typed into a box and checked on Enter, and a
' timed slide show that moves forward or back through the Vocab list. Every move follows the same
' order: set currentPosition, set currentVocab = Vocab(currentPosition), call LoadCurrentVocab,
' then usually Configuration and PT_SelectV_W_M to refresh the display. Counters such as Label_No,
' Tlb_No, lbAllRight, lbAllWrong and Label15 live only as label text and rely on implicit
' string-to-number conversion, so "4" - 1 becomes "3". The slide buttons start Timer3 or Timer4 at
' 100 ms, and each tick counts toward the ComboTimeDelay value before the slide changes. An entry
' whose tbDataVocab is empty is treated as the end of a round, and the position wraps to 0.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports DevComponents.DotNetBar
Imports GoogleTranslateAPI.Compact

Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    Private Sub TextBox1_Typing_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1_Typing.KeyDown

        ' KeyDown fires before the pressed key reaches the box, so TypingCorrect sees the text as
        ' it was before this keystroke.
        Call TypingCorrect()
        ' Backspace steps the character-position counters back by one, for example "3" to 2; at 0
        ' this can give -1, which is only clamped on the next key that is not Backspace.
        If e.KeyCode = Keys.Back Then
            Dim fourVocab As String = lbVocab.Text

            Label15.Text = Label15.Text - 1
            Tlb_CharacterPosition.Text = Tlb_CharacterPosition.Text - 1
            RichTextBoxVocab.DeselectAll()
            RichTextBox1.DeselectAll()

        ElseIf Label15.Text <= 0 Then

            RichTextBoxVocab.DeselectAll()
            Label15.Text = 0
            Tlb_CharacterPosition.Text = 0
            Call TypingCorrect()
        End If


        ' Enter stops the automatic slide first, so a slide cannot change while the answer is
        ' being judged.
        If e.KeyCode = Keys.Enter Then

            Timer3_NextSlideVocab.Stop()

            ' With playback checked, the typed text must equal tbDataVocab exactly. A correct
            ' answer does nothing more here.
            If CheckBox_Playback.CheckState <> 0 Then

                If Me.TextBox1_Typing.Text <> Me.tbDataVocab.Text Then

                    MessageBox.Show("Wrong " & Me.TextBox1_Typing.Text & vbNewLine & "======================" & vbNewLine & "Correct is   " & Me.tbDataVocab.Text & "  :: " & Me.tbDataWord.Text & "  ::  " & Me.tbDadaMeaning.Text, " Wrong !! ")

                    ' A wrong answer steps back one entry and reloads it, then falls through to
                    ' position 0. The round starts over from the first entry, and one wrong is
                    ' counted. Label_No nets out unchanged while Tlb_No drops by one.
                    If currentPosition <> 0 Then
                        currentPosition = currentPosition - 1
                        currentVocab = Vocab(currentPosition)
                        Call LoadCurrentVocab()

                        Label_No.Text = Label_No.Text - 1
                        Tlb_No.Text = Tlb_No.Text - 1
                        lbAllWrong.Text = lbAllWrong.Text + 1
                        Label_No.Text = Label_No.Text + 1
                        Me.TextBox1_Typing.BackColor = Color.Red

                        TextBox1_Typing.Text = String.Empty
                        TextBox1_Typing.Clear()

                        currentPosition = 0
                        currentVocab = Vocab(currentPosition)
                        Call LoadCurrentVocab()

                        RichTextBox1.BackColor = ColorDialog4.Color
                    End If


                    Call Configuration()
                    Call PT_SelectV_W_M()

                End If

            Else
                ' Reached on every Enter while playback is unchecked. The message sets the typed
                ' text beside the entry's vocab, word and meaning.
                Dim sum As Double
                Me.TextBox1_Typing.BackColor = Color.Red
                Timer3_NextSlideVocab.Stop()

                MessageBox.Show("Wrong " & Me.TextBox1_Typing.Text & vbNewLine & "======================" & vbNewLine & "Correct    " & Me.tbDataVocab.Text & "  ::  " & Me.tbDataWord.Text & "  ::  " & Me.tbDadaMeaning.Text, " Wrong !! ")


                Dim fourVocab As String = lbVocab.Text

                ' Resets the character-position counters so the next entry is typed from its first
                ' character.
                Label15.Text = 0
                Tlb_CharacterPosition.Text = 0

                ' Runs whether or not the slide moves, so every wrong Enter counts as one wrong
                ' answer and one attempt. On the last entry the slide stays put.
                lbAllWrong.Text = lbAllWrong.Text + 1

                Label_No.Text = Label_No.Text + 1
                Tlb_No.Text = Tlb_No.Text + 1

                ' Advances only when a next entry exists. With Vocab.Count 10 and currentPosition
                ' 9, the position stays at 9.
                If currentPosition < Vocab.Count - 1 Then

                    currentPosition = currentPosition + 1
                    currentVocab = Vocab(currentPosition)

                    Call LoadCurrentVocab()

                    ' Both boxes are tested after loading. The typing box is only cleared further
                    ' down, so this branch runs when Enter was pressed on an empty box and the new
                    ' entry has no vocab text.
                    If TextBox1_Typing.Text = String.Empty And tbDataVocab.Text = String.Empty Then

                        Timer5_Stopwatch.Enabled = False
                        ' The number labels were already advanced onto the empty entry, so one is
                        ' taken off before scoring, as PlayEnd does.
                        Label_No.Text = Label_No.Text - 1
                        Tlb_No.Text = Tlb_No.Text - 1
                        sum = 100
                        ' Score is 100 × right / attempts in floating point, for example
                        ' lbAllRight "8" and Tlb_No "10" give 80, which FormatNumber turns into
                        ' "80.00".
                        lbPercent.Text = (sum * lbAllRight.Text) / Tlb_No.Text
                        lbPercent.Text = FormatNumber(lbPercent.Text, 2)

                        MessageBox.Show("No " & Label_No.Text & "  " & vbNewLine & "Times " & Time_Label.Text & " Min " & vbNewLine & "Correct  " & lbAllRight.Text & "  " & vbNewLine & "Wrong  " & lbAllWrong.Text & "   " & vbNewLine & lbPercent.Text & "%" & vbTab & VCcb_CharacterSelect.Text)

                        ' Statistics is shown and opened out of its Close state, as its button does.
                        SBbt_Statistics_Click(Me, New System.EventArgs)
                        ' Setting SelectedIndex to Count - 1 on an empty list gives -1, which only
                        ' clears the selection. The second assignment, after the Add, highlights
                        ' the score just added.
                        Form_Score.ListBox1_score.SelectedIndex = Form_Score.ListBox1_score.Items.Count - 1
                        Form_Score.ListBox1_score.Items.Add("All No " & Label_No.Text & "   " & vbNewLine & "  Times " & Time_Label.Text & " Min " & vbNewLine & "Correct  " & lbAllRight.Text & " " & vbNewLine & " Wrong " & lbAllWrong.Text & " " & vbNewLine & lbPercent.Text & "%" & vbTab & VCcb_CharacterSelect.Text)
                        Form_Score.ListBox1_score.SelectedIndex = Form_Score.ListBox1_score.Items.Count - 1

                        currentPosition = 0
                        currentVocab = Vocab(currentPosition)
                        Call LoadCurrentVocab()

                        ' The_time1 is the stopwatch's second count read by Timer5_Stopwatch_Tick,
                        ' so zeroing it restarts the shown time at 00:00.
                        The_time1 = 0

                        Timer1_TimeNow.Stop()
                        Timer2_Flashing.Stop()
                        Timer3_NextSlideVocab.Stop()
                        Timer4_BackSlideVocab.Stop()

                        ' The new round starts from the first entry, as after PlayEnd.
                        Label_No.Text = " 1"

                        Tlb_No.Text = "1"
                        The_time1 = 0
                        mistakes_Count = 0

                        Time_Label.Text = "00:00"
                        Tlb_UseTime.Text = "00:00"
                        lbAllWrong.Text = "00"
                        lbAllRight.Text = "00"
                        Label_No.Text = "1"
                        lbAllWrong.Text = "00"
                        TextBox1_Typing.Text = String.Empty
                        TextBox1_Typing.Clear()
                        ' lbRound holds text, but adding the number 1 makes VB add numerically, so
                        ' "3" becomes 4 rather than "31".
                        lbRound.Text += 1
                    End If

                    Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor
                    Call Configuration()
                    Call PT_SelectV_W_M()

                End If

                ' The box is emptied after every Enter in this mode, ready for the next entry.
                TextBox1_Typing.Text = String.Empty
                TextBox1_Typing.Clear()

            End If

        End If

        ' Re-enabled after every key, so the next Timer2 tick puts back the normal typing colours
        ' and ends the red background set for a wrong answer.
        Timer2_Flashing.Enabled = True

    End Sub
    ''' <summary>
    ''' Restores the chosen typing and vocab colours, undoing any red set by the typing handler.
    ''' </summary>
    Private Sub Timer2_Flashing_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2_Flashing.Tick
        TextBox1_Typing.ForeColor = CL_ColorTypign.SelectedColor
        TextBox1_Typing.BackColor = Color.WhiteSmoke

        Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor

        RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor

    End Sub
    Private Sub Timer3_NextSlideVocab_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3_NextSlideVocab.Tick

        Timer4_BackSlideVocab.Stop()

        ' Static, so the count survives between ticks and across Stop and Start; a resumed slide
        ' show goes on from the leftover count.
        Static Counter_timeSlideVocab As Integer = 0

        Counter_timeSlideVocab += 1

        Try
            ' With the 100 ms interval set by bt_NextSlide_Click and a delay of 20, the slide
            ' changes on the 21st tick, about 2.1 seconds. Until then Tlb_Delay shows the count
            ' reached. Text that CLng cannot convert throws and lands in the Catch.
            If Counter_timeSlideVocab <= CLng(ComboTimeDelay.Text) Then
                Me.ErrorProvider1.Clear()

                Tlb_Delay.Text = Counter_timeSlideVocab.ToString

            Else
                If currentPosition < Vocab.Count - 1 Then

                    ' Called while currentPosition still points at the entry being left.
                    Call CheckState_VocabSoundOrSpell()


                    currentPosition = currentPosition + 1
                    currentVocab = Vocab(currentPosition)
                    Call LoadCurrentVocab()

                End If

                Call CheckBox_slubtee()

                Me.RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
                Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor

                Call Configuration()
                Call PT_SelectV_W_M()
                RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

                Call FormSizeChanged()

                ' Restarts the count for the next slide. The number labels below go up on every
                ' change, even when the last entry was reached and the position did not move.
                Counter_timeSlideVocab = 0

                Label_No.Text = Label_No.Text + 1
                Tlb_No.Text = Tlb_No.Text + 1

            End If
        Catch ex As Exception
            ' Any exception in the Try, including ones raised by the called routines, halts the
            ' stopwatch and the slide timers.
            Timer1_TimeNow.Stop()
            Timer2_Flashing.Stop()
            Timer3_NextSlideVocab.Stop()
            Timer3_NextSlideVocab.Stop()
            Timer5_Stopwatch.Stop()

            If String.IsNullOrEmpty(Me.ComboTimeDelay.Text) = True Then

                My.Computer.Audio.Play(My.Resources.whoods, AudioPlayMode.Background)
                ErrorProvider1.SetError(ComboTimeDelay, "Input number")

            ElseIf IsNumeric(Me.ComboTimeDelay.Text) = False Then

                My.Computer.Audio.Play(My.Resources.whoods, AudioPlayMode.Background)
                ErrorProvider1.SetError(ComboTimeDelay, "Input number")
            Else
                ' Reached when the delay text is numeric, so the exception came from elsewhere in
                ' the Try.
                MessageBox.Show("OK", "Output", MessageBoxButtons.OK)
            End If

        End Try

        ' Runs after every tick, so a blank entry reached by the slide show sends it back to
        ' position 0 and sets the numbers back to 1.
        If tbDataVocab.Text = "" And TextBox1_Typing.Text = "" Then

            If currentPosition <> 0 Then
                currentPosition = 0
                currentVocab = Vocab(currentPosition)
                Call LoadCurrentVocab()

            End If


            Me.RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
            Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor
            Call Configuration()
            Call PT_SelectV_W_M()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

            Call FormSizeChanged()

            Label_No.Text = 1
            Tlb_No.Text = 1

        End If
    End Sub
    Private Sub Timer4_BackSlideVocab_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4_BackSlideVocab.Tick
        ' Kept apart from the forward counter, so each direction has its own leftover count.
        Static Counter_BackSlideVocab As Integer = 0

        Counter_BackSlideVocab += 1
        ' Same tick count as Timer3: with a delay of 20 at 100 ms, the slide steps back on the
        ' 21st tick.
        If Counter_BackSlideVocab <= CLng(ComboTimeDelay.Text) Then

            Tlb_Delay.Text = Counter_BackSlideVocab.ToString
        Else

            Label_No.Text = Label_No.Text - 1
            Tlb_No.Text = Tlb_No.Text - 1

            ' Copies the loaded entry's fields into the display labels before moving.
            Me.lbVocab.Text = Me.tbDataVocab.Text
            Me.lbWord.Text = Me.tbDataWord.Text
            Me.lbMeaning.Text = Me.tbDadaMeaning.Text
            Form_Explanations.text4.Text = Me.tbDataExplanations.Text
            Call PT_SelectV_W_M()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

            Call CheckBox_slubtee()
            If VCcb_VocabHiden.CheckState <> 0 Then : lbVocab.Hide() : Else : lbVocab.Show() : End If


            Try
                ' From position 0 this steps to -1 before indexing Vocab. Any exception from the
                ' indexing or loading goes to the Catch, which resets the number label and calls
                ' bt_Stop_Click.
                If currentPosition <> -1 Then

                    Call CheckState_VocabSoundOrSpell()

                    currentPosition = currentPosition - 1
                    currentVocab = Vocab(currentPosition)
                    Call LoadCurrentVocab()
                    Call FormSizeChanged()

                End If
            Catch ex As Exception

                Label_No.Text = 1
                bt_Stop_Click(Me, New EventArgs())

            End Try

            Me.RichTextBox1.ForeColor = CL_ColorVocab.SelectedColor
            Me.RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
            Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor

            ' After LoadCurrentVocab the data fields hold the new entry, so they are copied again
            ' into the picture form, the labels and the explanations form.
            Form_Picture.Showpic_คำอธิบาย.Text = Me.tbDataExplanations.Text
            Form_Picture.PictureBox1.Image = PictureVocab.Image
            Me.lbVocab.Text = Me.tbDataVocab.Text
            Me.lbVocab.Text = Me.tbDataVocab.Text
            Me.lbWord.Text = Me.tbDataWord.Text
            Me.lbMeaning.Text = Me.tbDadaMeaning.Text
            Form_Explanations.text4.Text = Me.tbDataExplanations.Text
            Call FormSizeChanged()
            Call PT_SelectV_W_M()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center


            Call CheckBox_slubtee()
            If VCcb_VocabHiden.CheckState <> 0 Then : lbVocab.Hide() : Else : lbVocab.Show() : End If



            ' Restarts the count for the next backward step.
            Counter_BackSlideVocab = 0

            ' Once the position has reached -1 there is nothing earlier to show, so the backward
            ' slide stops.
            If currentPosition = -1 Then

                Timer4_BackSlideVocab.Stop()

            End If

            Me.RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
            Me.lbVocab.ForeColor = CL_ColorVocab.SelectedColor

            Form_Picture.Showpic_คำอธิบาย.Text = Me.tbDataExplanations.Text
            Form_Picture.PictureBox1.Image = PictureVocab.Image
            Me.lbVocab.Text = Me.tbDataVocab.Text
            Me.lbVocab.Text = Me.tbDataVocab.Text
            Me.lbWord.Text = Me.tbDataWord.Text
            Me.lbMeaning.Text = Me.tbDadaMeaning.Text
            Form_Explanations.text4.Text = Me.tbDataExplanations.Text
            Call PT_SelectV_W_M()
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center


            Call CheckBox_slubtee()

            If VCcb_VocabHiden.CheckState <> 0 Then : lbVocab.Hide() : Else : lbVocab.Show() : End If


        End If

        Call FormSizeChanged()
    End Sub
    Private Sub Timer5_Stopwatch_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5_Stopwatch.Tick

        ' The_time1 counts seconds: 125 gives Int(125/60) = 2 and 125 Mod 60 = 5, shown as
        ' "02:05". The time is shown before incrementing, so the first tick shows 00:00.
        Dim intMinutes As Integer = CInt(Int(The_time1 / 60))
        Dim intSeconds As Integer = The_time1 Mod 60
        Time_Label.Text = Format(intMinutes, "00") & ":" & Format(intSeconds, "00")
        Tlb_UseTime.Text = Format(intMinutes, "00") & ":" & Format(intSeconds, "00")
        The_time1 = The_time1 + 1

    End Sub
    Private Sub TSMI_AH_HideMenuSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSMI_AH_HideMenuSlide.Click
        Me.GroupPanel_menuSlide.Visible = False
    End Sub
    ''' <summary>
    ''' Each change of lbVocab is mirrored into RichTextBoxVocab and Form_Vocab, refreshes both
    ''' tooltips from the data fields, and stores the character count in Tlb_AllCharacter.
    ''' </summary>
    Private Sub lbVocab_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbVocab.TextChanged
        Me.RichTextBoxVocab.SelectionAlignment = HorizontalAlignment.Center
        Me.RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        Me.RichTextBoxVocab.Text = Me.lbVocab.Text
        Me.RichTextBoxVocab.Font = FontDialog1.Font

        Me.ToolTip1_Voic.SetToolTip(lbVocab, Me.tbDataVocab.Text & " " & Me.lbWord.Text & " " & Me.lbMeaning.Text)
        Me.ToolTip1_Voic.SetToolTip(PictureVocab, Me.tbDataVocab.Text & " " & Me.lbWord.Text & " " & Me.lbMeaning.Text)

        Dim linehVocab As String = Me.lbVocab.Text
        Me.Tlb_AllCharacter.Text = linehVocab.Length

        RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
        RichTextBox1.ForeColor = CL_ColorVocab.SelectedColor

        RichTextBoxVocab.Text = lbVocab.Text
        Form_Vocab.lb_Vocab.Text = lbVocab.Text

    End Sub
    ''' <summary>
    ''' Turns sound on and checks Sound6 as the default choice. If spell slide is selected, sound
    ''' slide is checked in its place.
    ''' </summary>
    Private Sub VRrd_Sound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VRrd_Sound.Click

        Me.VR_RibbonPlaySound.Text = "Sound Vocab"
        Me.VRbt_SoundSelect.Enabled = True
        Sound6.Checked = True

        Me.VRrd_Sound.TextColor = Color.Green
        Me.VRrd_NoSoud.TextColor = Color.Black

        If VRrd_SpellSlide.Checked = True Then

            Me.VRrd_SoundSlide.Checked = True

        End If


    End Sub

    ''' <summary>
    ''' Turns sound off and unchecks all ten Sound options, so none stays selected while sound
    ''' selection is disabled.
    ''' </summary>
    Private Sub VRrd_NoSoud_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VRrd_NoSoud.Click

        Me.VRbt_SoundSelect.Enabled = False

        Me.VRrd_NoSoud.TextColor = Color.FromArgb(192, 0, 0)
        Me.VRrd_Sound.TextColor = Color.Black

        Sound1.Checked = False
        Sound2.Checked = False
        Sound3.Checked = False
        Sound4.Checked = False
        Sound5.Checked = False
        Sound6.Checked = False
        Sound7.Checked = False
        Sound8.Checked = False
        Sound9.Checked = False
        Sound10.Checked = False

        Me.VR_RibbonPlaySound.Text = "Sound when correct typing"

    End Sub

    ''' <summary>
    ''' Each change moves focus to the typing box and mirrors the text into Tlb_Delay; empty text is
    ''' left as it is with no error shown.
    ''' </summary>
    Private Sub ComboTimeDelay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboTimeDelay.TextChanged
        TextBox1_Typing.Focus()
        Me.ErrorProvider1.Clear()
        Tlb_Delay.Text = ComboTimeDelay.Text
        If ComboTimeDelay.Text = "" Then
        Else
            If IsNumeric(Me.ComboTimeDelay.Text) = False Then
                ' Clearing the text raises this handler again with "", which takes the empty
                ' branch. Back in the outer call the text is now empty, so typing "5a" ends with a
                ' beep and the "Input number" error.
                ComboTimeDelay.Text = String.Empty : ComboTimeDelay.Focus()
            End If
            If String.IsNullOrEmpty(Me.ComboTimeDelay.Text) = True Then

                Beep()
                ErrorProvider1.SetError(ComboTimeDelay, "Input number")

            ElseIf IsNumeric(Me.ComboTimeDelay.Text) = False Then
                Beep()
                ErrorProvider1.SetError(ComboTimeDelay, "Input number")
            Else

            End If
        End If
    End Sub

    ''' <summary>
    ''' Stops every timer and turns off typing and manual navigation while the slide show runs.
    ''' </summary>
    Private Sub bt_NextSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_NextSlide.Click, TSMI_AH_SlideNext.Click, TSMI_Pt_SlideNext.Click

        Call FormSizeChanged()
        ComboTimeDelay.Focus()

        Timer4_BackSlideVocab.Stop()
        Timer1_TimeNow.Stop()
        Timer5_Stopwatch.Stop()
        Timer3_NextSlideVocab.Stop()

        CheckBox_Playback.Enabled = False
        TextBox1_Typing.Text = String.Empty
        TextBox1_Typing.Enabled = False

        bt_Next.Enabled = False
        bt_Back.Enabled = False

        ' The typing box was just cleared, so this only tests whether the current entry has no
        ' vocab text. A blank current entry sends the show back to position 0 before it starts.
        If TextBox1_Typing.Text = String.Empty And tbDataVocab.Text = String.Empty Then

            If currentPosition <> 0 Then

                currentPosition = 0
                currentVocab = Vocab(currentPosition)
                Call LoadCurrentVocab()
                Call FormSizeChanged()
                Call CheckState_VocabSoundOrSpell()
            End If

            Call Configuration()
            Call PT_SelectV_W_M()
            Call FormSizeChanged()
        End If

        ' The 100 ms interval is the unit of the delay counted in Timer3_NextSlideVocab_Tick.
        Timer3_NextSlideVocab.Interval = 100
        Timer3_NextSlideVocab.Enabled = True

    End Sub

    ''' <summary>
    ''' Stops both slide directions, then restarts flashing and the stopwatch and re-enables typing.
    ''' The static tick counters are not reset here.
    ''' </summary>
    Private Sub bt_StopSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_StopSlide.Click, TSMI_AH_SlideStop.Click, TSMI_Pt_SlideStop.Click

        Call FormSizeChanged()
        Tlb_Delay.Text = ComboTimeDelay.Text

        TextBox1_Typing.Focus()

        Timer3_NextSlideVocab.Stop()
        Timer4_BackSlideVocab.Stop()

        Timer2_Flashing.Start()
        Timer5_Stopwatch.Start()

        Form_Explanations.text4.Text = Me.tbDataExplanations.Text

        bt_Next.Enabled = True
        bt_Back.Enabled = True

        TextBox1_Typing.Enabled = True
        TextBox1_Typing.Text = String.Empty
        TextBox1_Typing.Focus()
        TextBox1_Typing.Enabled = True
        TextBox1_Typing.Focus()

        CheckBox_Playback.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirror of bt_NextSlide_Click for going backward. A blank current entry sends the show to
    ''' position 0 first, and Timer4 is started at the same 100 ms unit.
    ''' </summary>
    Private Sub bt_BackSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bt_BackSlide.Click, TSMI_AH_SlideBack.Click, TSMI_Pt_SlideBack.Click

        Call FormSizeChanged()
        ComboTimeDelay.Focus()

        Timer3_NextSlideVocab.Stop()
        TextBox1_Typing.Text = String.Empty

        Timer1_TimeNow.Stop()
        Timer5_Stopwatch.Stop()

        bt_Next.Enabled = False
        bt_Back.Enabled = False

        TextBox1_Typing.Text = String.Empty
        TextBox1_Typing.Enabled = False

        CheckBox_Playback.Enabled = False

        Form_Explanations.text4.Text = Me.tbDataExplanations.Text

        ' The typing box was cleared above, so the condition depends only on tbDataVocab.
        If TextBox1_Typing.Text = "" And tbDataVocab.Text = "" Then
            If currentPosition <> 0 Then

                currentPosition = 0
                currentVocab = Vocab(currentPosition)
                Call LoadCurrentVocab()

                Call FormSizeChanged()

            End If

            Form_Picture.Showpic_คำอธิบาย.Text = Me.tbDataExplanations.Text
            Form_Picture.PictureBox1.Image = PictureVocab.Image
            Form_Explanations.text4.Text = Me.tbDataExplanations.Text
            Call PT_SelectV_W_M()
            Call FormSizeChanged()

        End If

        Timer4_BackSlideVocab.Interval = 100
        Timer4_BackSlideVocab.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirrors the key-code label into its ribbon item.
    ''' </summary>
    Private Sub lb_KeyCode_Char1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_KeyCode_Char1.TextChanged
        Ribbon_Char1.Text = lb_KeyCode_Char1.Text
    End Sub

    Private Sub lb_KeyCode_Char2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb_KeyCode_Char2.TextChanged
        Ribbon_Char2.Text = lb_KeyCode_Char2.Text
    End Sub

    Private Sub TimerTimeNow_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerTimeNow.Tick

        ' "hh" gives the hour on a 12-hour clock with no AM/PM marker.
        Me.lb_timeNow.Text = Format(Now, "hh:mm:ss")

    End Sub

    ''' <summary>
    ''' Rotates each label's text left by one character each tick, for example "ABCD" to "BCDA";
    ''' empty text stays empty.
    ''' </summary>
    Private Sub Timer_labelTextSlide_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_labelTextSlide.Tick

        Me.Label2.Text = Mid(Me.Label2.Text, 2, Len(Me.Label2.Text)) + Mid(Me.Label2.Text, 1, 1)
        Me.lb_sponser_open_file.Text = Mid(Me.lb_sponser_open_file.Text, 2, Len(Me.lb_sponser_open_file.Text)) + Mid(Me.lb_sponser_open_file.Text, 1, 1)

    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click
        Timer_labelTextSlide.Start()
        ' A single space rotates into itself, so the marquee is stopped only for that text.
        If Label2.Text = " " Then
            Timer_labelTextSlide.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Choosing spell slide forces the no-sound option and disables sound selection.
    ''' </summary>
    Private Sub VRrd_SpellSlide_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VRrd_SpellSlide.Click

        If VRrd_SpellSlide.Checked = True Then

            VRrd_NoSoud.Checked = True
            Me.VRrd_NoSoud.TextColor = Color.FromArgb(192, 0, 0)
            Me.VRrd_Sound.TextColor = Color.Black

            Me.VRbt_SoundSelect.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' When the no-sound option becomes unchecked, it takes the same red-and-black text colours
    ''' used when it is chosen.
    ''' </summary>
    Private Sub VRrd_NoSoud_CheckedChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.CheckBoxChangeEventArgs) Handles VRrd_NoSoud.CheckedChanged
        If VRrd_NoSoud.Checked = False Then

            Me.VRrd_NoSoud.TextColor = Color.FromArgb(192, 0, 0)
            Me.VRrd_Sound.TextColor = Color.Black

        End If


    End Sub


End Class
