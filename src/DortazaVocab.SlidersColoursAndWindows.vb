' Event handlers for the main vocabulary form's ribbon sliders, colour pickers, case selector and
' side-bar buttons. The two speed sliders both write the shared voic_value field, so the slider
' moved last sets the value, and each slider also rewrites its own ribbon caption. The volume
' slider only changes a caption. The colour pickers push a chosen colour onto the labels and text
' boxes they govern. The case combo re-renders the current vocab text in RichTextBox1 and then
' calls bt_Stop_Click, while the button handlers show companion forms, growing some of them from a
' collapsed height after stopping their timers.
Imports System.Resources
Imports System.Media
Imports System.Windows.Forms
Imports System.Drawing.Text
Imports System.Drawing
Imports GoogleTranslateAPI
Imports System.Drawing.Color

Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the slider position, in steps of 5, onto voic_value from -10 to 10, i.e. Value / 5 -
    ''' 10: position 35 gives -3.0 and position 100 gives 10.0. A position that is not a multiple of
    ''' 5 matches no branch and leaves voic_value and both captions as they were. voic_value is
    ''' shared with the spell slider, so the last slider moved wins.
    ''' </summary>
    Private Sub TS_SliderSpeedListen_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_SliderSpeedListen.ValueChanged
        If TS_SliderSpeedListen.Value = 0 Then
            voic_value = -10.0
            ' Assigning the Double to Text converts it to a string, so -10.0 shows as "-10" and
            ' the ribbon caption becomes "Read Slow -10".
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 5 Then
            voic_value = -9.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 10 Then
            voic_value = -8.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 15 Then
            voic_value = -7.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 20 Then
            voic_value = -6.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 25 Then
            voic_value = -5.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 30 Then
            voic_value = -4.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 35 Then
            voic_value = -3.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 40 Then
            voic_value = -2.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 45 Then
            voic_value = -1.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Slow " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 50 Then
            ' Position 50 is the only one that yields 0.0 and the only one with its own caption
            ' word; 0 through 45 read "Slow" and 55 through 100 share a third prefix.
            voic_value = 0.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Nornal " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 55 Then
            voic_value = 1.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 60 Then
            voic_value = 2.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 65 Then
            voic_value = 3.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 70 Then
            voic_value = 4.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 75 Then
            voic_value = 5.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 80 Then
            voic_value = 6.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 85 Then
            voic_value = 7.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 90 Then
            voic_value = 8.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 95 Then
            voic_value = 9.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        ElseIf TS_SliderSpeedListen.Value = 100 Then
            voic_value = 10.0
            TS_SliderSpeedListen.Text = voic_value
            RibbonBar_VocabListen.Text = "Read Quite " & TS_SliderSpeedListen.Text
        End If
        ' Hands focus back to the typing box so the user can keep typing after moving the slider
        ' without clicking back into it.
        TextBox1_Typing.Focus()
    End Sub

    ''' <summary>
    ''' Same mapping as the listen slider (position 20 gives -8.0, caption "Spell Slow -8"), but it
    ''' labels the spell ribbon. It writes the same voic_value field, so moving it replaces whatever
    ''' rate the listen slider last set.
    ''' </summary>
    Private Sub TS_SliderVocabSpell_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_SliderVocabSpell.ValueChanged
        If TS_SliderVocabSpell.Value = 0 Then
            voic_value = -10.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 5 Then
            voic_value = -9.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 10 Then
            voic_value = -8.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 15 Then
            voic_value = -7.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 20 Then
            voic_value = -6.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 25 Then
            voic_value = -5.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 30 Then
            voic_value = -4.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 35 Then
            voic_value = -3.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 40 Then
            voic_value = -2.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 45 Then
            voic_value = -1.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Slow " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 50 Then
            voic_value = 0.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Nornal " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 55 Then
            voic_value = 1.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 60 Then
            voic_value = 2.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 65 Then
            voic_value = 3.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 70 Then
            voic_value = 4.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 75 Then
            voic_value = 5.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 80 Then
            voic_value = 6.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 85 Then
            voic_value = 7.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 90 Then
            voic_value = 8.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 95 Then
            voic_value = 9.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        ElseIf TS_SliderVocabSpell.Value = 100 Then
            voic_value = 10.0
            TS_SliderVocabSpell.Text = voic_value
            RibbonBar_VocabSpell.Text = "Spell Quite " & TS_SliderVocabSpell.Text
        End If
        TextBox1_Typing.Focus()
    End Sub
    ''' <summary>
    ''' Only relabels the sound ribbon: multiples of 10 from 10 to 100 become captions "Volume 1" to
    ''' "Volume 10", e.g. 60 gives "Volume  6". Position 0 and any other value leave the caption
    ''' unchanged, and no playback level is set here.
    ''' </summary>
    Private Sub TS_Volume_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS_Volume.ValueChanged
        If TS_Volume.Value = 100 Then
            TS_RibbonSound.Text = "Volume 10"
        ElseIf TS_Volume.Value = 90 Then
            TS_RibbonSound.Text = "Volume  9"
        ElseIf TS_Volume.Value = 80 Then
            TS_RibbonSound.Text = "Volume  8"
        ElseIf TS_Volume.Value = 70 Then
            TS_RibbonSound.Text = "Volume 7"
        ElseIf TS_Volume.Value = 60 Then
            TS_RibbonSound.Text = "Volume  6"
        ElseIf TS_Volume.Value = 50 Then
            TS_RibbonSound.Text = "Volume  5"
        ElseIf TS_Volume.Value = 40 Then
            TS_RibbonSound.Text = "Volume  4"
        ElseIf TS_Volume.Value = 30 Then
            TS_RibbonSound.Text = "Volume  3"
        ElseIf TS_Volume.Value = 20 Then
            TS_RibbonSound.Text = "Volume  2"
        ElseIf TS_Volume.Value = 10 Then
            TS_RibbonSound.Text = "Volume 1"
        End If

    End Sub
    ''' <summary>
    ''' Re-renders the vocab text in RichTextBox1 in the case picked in the combo, but only while
    ''' VCrd_Vocab is checked and PTrd_VWM is not; otherwise no branch runs. Each branch is chosen
    ''' by exact comparison with the combo's full item text, padding spaces and sample letters
    ''' included, so renaming an item stops its branch from matching.
    ''' </summary>
    Private Sub VCcb_CharacterSelect_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCcb_CharacterSelect.TextChanged
        ' font_select runs first on every change, whatever the combo holds and whether or not a
        ' branch below matches.
        font_select()
        Try
            ' Snapshot of tbDataVocab; the three case branches convert only this copy and write it
            ' to RichTextBox1, leaving tbDataVocab itself as it was.
            Dim Msgtemp As String = tbDataVocab.Text
            If VCcb_CharacterSelect.Text = "Uppercase        AAA" And VCrd_Vocab.Checked = True And PTrd_VWM.Checked = False Then
                RichTextBox1.Text = StrConv(Msgtemp, VbStrConv.Uppercase) 'vocab
                If PTrd_VWM.Checked = True Then
                    lb_PVWM.Text = tbDataVocab.Text & " " & aa & " " & tbDataWord.Text & " " & aa & " " & tbDadaMeaning.Text
                    lb_PVWM.Text = StrConv(Msgtemp, VbStrConv.Uppercase)
                    RichTextBox1.Text = lb_PVWM.Text
                End If
            ElseIf VCcb_CharacterSelect.Text = "Lowercase        aaa" And VCrd_Vocab.Checked = True And PTrd_VWM.Checked = False Then
                RichTextBox1.Text = StrConv(Msgtemp, VbStrConv.Lowercase) 'vocab
                If PTrd_VWM.Checked = True Then
                    lb_PVWM.Text = tbDataVocab.Text & " " & aa & " " & tbDataWord.Text & " " & aa & " " & tbDadaMeaning.Text
                    lb_PVWM.Text = StrConv(Msgtemp, VbStrConv.Lowercase)
                    RichTextBox1.Text = lb_PVWM.Text
                End If
            ElseIf VCcb_CharacterSelect.Text = "Propercase       Aaa" And VCrd_Vocab.Checked = True And PTrd_VWM.Checked = False Then
                ' ProperCase capitalises the first letter of each word and lowercases the rest, so
                ' "hELLO world" becomes "Hello World".
                RichTextBox1.Text = StrConv(Msgtemp, VbStrConv.ProperCase) 'vocab
                If PTrd_VWM.Checked = True Then
                    lb_PVWM.Text = tbDataVocab.Text & " " & aa & " " & tbDataWord.Text & " " & aa & " " & tbDadaMeaning.Text
                    lb_PVWM.Text = StrConv(Msgtemp, VbStrConv.ProperCase)
                    RichTextBox1.Text = lb_PVWM.Text
                End If

            ElseIf VCcb_CharacterSelect.Text = "Normal             AaA" And VCrd_Vocab.CheckState() = CheckState.Checked And PTrd_VWM.Checked = False Then
                ' Normal reloads tbDataVocab from currentVocab.Vocab instead of using the
                ' snapshot, which restores the stored text after earlier conversions; if
                ' currentVocab is Nothing the resulting exception is caught below.
                tbDataVocab.Text = currentVocab.Vocab
                RichTextBox1.Text = tbDataVocab.Text 'vocab
                If PTrd_VWM.Checked = True Then
                    lb_PVWM.Text = tbDataVocab.Text & " " & aa & " " & tbDataWord.Text & " " & aa & " " & tbDadaMeaning.Text
                    RichTextBox1.Text = lb_PVWM.Text

                End If
            End If
        Catch ex As Exception
        End Try
        ' bt_Stop_Click is invoked directly, with this form as sender, after every case change
        ' whether or not a branch ran, and then the form is repainted.
        bt_Stop_Click(Me, New EventArgs)
        Refresh()
    End Sub

    ''' <summary>
    ''' Applies the colour picked in CL_ColorCorrect to Tlb_Character1 and tints the picker's own
    ''' text with it, so the picker displays the current choice.
    ''' </summary>
    Private Sub CL_ColorCorrect_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL_ColorCorrect.SelectedColorChanged

        TextBox1_Typing.Focus()
        Tlb_Character1.ForeColor = CL_ColorCorrect.SelectedColor
        CL_ColorCorrect.ForeColor = (CL_ColorCorrect.SelectedColor)
    End Sub

    ''' <summary>
    ''' Enables RichTextBox1 before setting its background, and copies the same colour into
    ''' Colorbackpicword.Color so both hold the chosen background.
    ''' </summary>
    Private Sub CL_ColorBackground_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL_ColorBackground.SelectedColorChanged

        RichTextBox1.Enabled = True
        RichTextBox1.BackColor = CL_ColorBackground.SelectedColor
        CL_ColorBackground.ForeColor = (CL_ColorBackground.SelectedColor)
        Colorbackpicword.Color = CL_ColorBackground.SelectedColor
    End Sub

    ''' <summary>
    ''' The colour goes both to Tlb_Character2 and to the typing box, so typed text and that label
    ''' match after each pick.
    ''' </summary>
    Private Sub CL_ColorTypign_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL_ColorTypign.SelectedColorChanged

        TextBox1_Typing.Focus()
        Tlb_Character2.ForeColor = CL_ColorTypign.SelectedColor
        TextBox1_Typing.ForeColor = CL_ColorTypign.SelectedColor
        CL_ColorTypign.ForeColor = (CL_ColorTypign.SelectedColor)
    End Sub

    ''' <summary>
    ''' One colour is spread over every label and rich text box that shows vocab text, including
    ''' lb_PVWM and RichTextBox1, which the case selector above writes into.
    ''' </summary>
    Private Sub CL_ColorVocab_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CL_ColorVocab.SelectedColorChanged
        TextBox1_Typing.Focus()
        lbVocab.ForeColor = CL_ColorVocab.SelectedColor
        Label1.ForeColor = CL_ColorVocab.SelectedColor
        lb_PVWM.ForeColor = CL_ColorVocab.SelectedColor
        CL_ColorVocab.ForeColor = (CL_ColorVocab.SelectedColor)
        RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
        RichTextBox1.ForeColor = CL_ColorVocab.SelectedColor
    End Sub

    ''' <summary>
    ''' Shared by the side-bar button and ButtonItem25. Timer1 on the score form is stopped before
    ''' the resize, and the form grows only when it is at its collapsed height of 18.
    ''' </summary>
    Private Sub SBbt_Statistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Statistics.Click, ButtonItem25.Click
        Form_Score.Show()
        Form_Score.Timer1.Stop()
        If Form_Score.Height = 18 Then
            ' Grows one pixel per pass; the exact <> test relies on starting at 18 and stepping by
            ' 1, reaching 93 after 75 passes, with Button1 left reading "Close".
            While Form_Score.Height <> 93
                Form_Score.Height += 1
                Form_Score.Button1.Text = "Close"
            End While

        End If

    End Sub

    Private Sub SBbt_Picture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Picture.Click
        ' The picture form receives the same Image object PictureVocab holds, assigned before Show
        ' so the window opens with the image already in place.
        Form_Picture.PictureBox1.Image = PictureVocab.Image
        TextBox1_Typing.Focus()
        Form_Picture.Show()

    End Sub

    ''' <summary>
    ''' Unlike the other buttons, this builds a new Form_DataWord on every click, passing the Vocab
    ''' field to its constructor, so several data windows can be open at once.
    ''' </summary>
    Private Sub SBbt_VocabData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_VocabData.Click, ButtonItem26.Click
        Dim mdiForm As Form_DataWord

        mdiForm = New Form_DataWord(Vocab)

        mdiForm.Show()
        ' Location is set after Show, placing the new window at this form's top-left corner; its
        ' title is copied from Label_filename.
        mdiForm.Location = Me.Location
        mdiForm.Text = Label_filename.Text
    End Sub
    ''' <summary>
    ''' Shows the creation form and hides this form and the picture form rather than closing them,
    ''' so both keep their state until shown again.
    ''' </summary>
    Private Sub SBbt_NewCreateVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_NewCreateVocab.Click, ButtonItem27.Click
        Form_VocabCreate.Show()
        Me.Hide()
        Form_Picture.Hide()
    End Sub

    ''' <summary>
    ''' GroupPanel1 is hidden while the form grows from its collapsed height of 25 to 100 in
    ''' one-pixel steps, then shown again; it is shown even when the form was not at 25 and no
    ''' resizing took place.
    ''' </summary>
    Private Sub SBbt_Vocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Vocab.Click, ButtonItem28.Click
        Form_Vocab.Show()
        Form_Vocab.GroupPanel1.Hide()
        Form_Vocab.Timer1.Stop()
        If Form_Vocab.Height = 25 Then

            While Form_Vocab.Height <> 100
                Form_Vocab.Height += 1
                Form_Vocab.Button1.Text = "X"
            End While
        End If
        Form_Vocab.GroupPanel1.Show()
    End Sub
    ''' <summary>
    ''' Same expand sequence as the vocab button, applied to Form_Word: stop Timer1, grow from 25 to
    ''' 100 only if collapsed, set Button1 to "X", then show GroupPanel1.
    ''' </summary>
    Private Sub SBbt_Word_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Word.Click, ButtonItem29.Click
        Form_Word.Show()
        Form_Word.GroupPanel1.Hide()
        Form_Word.Timer1.Stop()
        If Form_Word.Height = 25 Then

            While Form_Word.Height <> 100
                Form_Word.Height += 1
                Form_Word.Button1.Text = "X"
            End While
        End If
        Form_Word.GroupPanel1.Show()

    End Sub

    ''' <summary>
    ''' Form_Meaning gets the identical sequence; the loop starts only at exactly 25, so a form at
    ''' any other height keeps its size and only has its timer stopped and panel shown.
    ''' </summary>
    Private Sub SBbt_Meaning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Meaning.Click, ButtonItem30.Click
        Form_Meaning.Show()
        Form_Meaning.GroupPanel1.Hide()
        Form_Meaning.Timer1.Stop()
        If Form_Meaning.Height = 25 Then

            While Form_Meaning.Height <> 100
                Form_Meaning.Height += 1
                Form_Meaning.Button1.Text = "X"
            End While
        End If
        Form_Meaning.GroupPanel1.Show()
    End Sub

End Class
