' Handles the main vocabulary form's menu, ribbon, tray icon and checkbox events, and defines the
' record type for one vocabulary entry. Text typed or loaded into the main form's labels and boxes
' is copied straight into the floating companion forms and the toolbar score labels through
' TextChanged handlers, so those forms always show the current entry. The picture-mode handlers
' resize the form and lock the mode-selection ribbon bars; only the picture-close handler unlocks
' them and returns to the vocab text view. Paired menu items for show/hide, top-most and
' wrong-typing deletion are kept in the same checked state by setting both of them in each
' handler. Vocab_Data carries the vocab, word, meaning, explanations, conversation, picture bytes
' and picture name for a single entry.
Imports System.Drawing.Printing
Imports System.Runtime.CompilerServices
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports System.Threading

Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    Private d As Integer

    ''' <summary>
    ''' Opens the explanations window and, if it is at its collapsed height of 25, grows it one
    ''' pixel per loop pass until it reaches 200; the group panel stays hidden while it grows and is
    ''' shown again afterwards.
    ''' </summary>
    Private Sub SBbt_Explanations_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SBbt_Explanations.Click
        Form_Explanations.Show()
        Form_Explanations.GroupPanel1.Hide()
        Form_Explanations.Timer1.Stop()
        Form_Explanations.TextBox1.Focus()
        ' Only a height of exactly 25 triggers the growth. From 25 the loop makes 175 passes (26,
        ' 27 … 200), and because it steps by 1 it lands exactly on 200, which the <> test needs in
        ' order to stop. Any other starting height leaves the window size unchanged.
        If Form_Explanations.Height = 25 Then
            While Form_Explanations.Height <> 200
                Form_Explanations.Height += 1
                Form_Explanations.ButtonColse.Text = "X"
                Form_Explanations.TextBox1.Focus()
            End While

        End If
        Form_Explanations.GroupPanel1.Show()
        Form_Explanations.TextBox1.Focus()
    End Sub

    Private Sub SBbt_Conversation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SBbt_Conversation.Click
        Form_Conversation.Show()
    End Sub

    ''' <summary>
    ''' Keeps the floating word window in step with the current word whenever lbWord changes.
    ''' </summary>
    Private Sub lbWord_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbWord.TextChanged
        Form_Word.la_Word.Text = lbWord.Text
    End Sub

    ''' <summary>
    ''' Builds the picture panel title from vocab, word and meaning joined by two spaces. For
    ''' example, "run", "ran" and "to move fast" give "run  ran  to move fast". The empty-meaning
    ''' check runs after that assignment, so the placeholder title overrides it.
    ''' </summary>
    Private Sub lbMeaning_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbMeaning.TextChanged
        Form_Meaning.lb_Meaning.Text = lbMeaning.Text
        Me.ExpandablePanel1_VocabPicture.TitleText = lbVocab.Text & "  " & lbWord.Text & "  " & lbMeaning.Text
        If lbMeaning.Text = String.Empty Then
            ExpandablePanel1_VocabPicture.TitleText = "Vocab : Word : Meaning"
        End If
    End Sub

    ''' <summary>
    ''' Both this handler and lbMeaning_TextChanged write to the same label on Form_Meaning, so
    ''' whichever source changed last is what that window shows.
    ''' </summary>
    Private Sub tbDadaMeaning_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDadaMeaning.TextChanged
        Form_Meaning.lb_Meaning.Text = tbDadaMeaning.Text
    End Sub

    Private Sub tbDataExplanations_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDataExplanations.TextChanged
        Form_Explanations.text4.Text = tbDataExplanations.Text
    End Sub

    Private Sub tbConversations_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbConversations.TextChanged
        Form_Conversation.TextBox1.Text = tbConversations.Text
    End Sub


    ''' <summary>
    ''' Shows the vocab rich text box only while the hide checkbox is unchecked.
    ''' </summary>
    Private Sub VCcb_VocabHiden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCcb_VocabHiden.Click
        If VCcb_VocabHiden.Checked Then
            RichTextBoxVocab.Visible = False
        Else
            RichTextBoxVocab.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Starts the sliding label text; clicks on the form or the typing box, or collapsing the start
    ''' button, stop it again.
    ''' </summary>
    Private Sub Office2007StartButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer_labelTextSlide.Start()
    End Sub

    ''' <summary>
    ''' One handler serves both the form and the typing box, so a click on either one stops the
    ''' label slide.
    ''' </summary>
    Private Sub DortazaVocab_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, TextBox1_Typing.Click
        Timer_labelTextSlide.Stop()
    End Sub

    ''' <summary>
    ''' Opens the product site in the default browser through shell execution.
    ''' </summary>
    Private Sub lb_sponser_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("http://vocabtrainer.example")
    End Sub

    ''' <summary>
    ''' Switches to picture mode. It hides both rich text boxes, disables the mode and vocab-hide
    ''' ribbon bars so the mode cannot change while the picture is shown, expands the picture panel
    ''' to 230 with a 202-high picture and a 640-high form, and then calls FormSizeChanged to lay
    ''' the controls out for the new size.
    ''' </summary>
    Private Sub PTrd_Picture_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTrd_Picture.Click
        RichTextBox1.Visible = False
        Me.RichTextBoxVocab.Hide()
        RibbonBar_select_V_W_M.Enabled = False
        RibbonBar_VocabHide.Enabled = False
        RichTextBox1.Hide()
        RichTextBoxVocab.Visible = False
        ExpandablePanel1_VocabPicture.Expanded = True
        Me.ExpandablePanel1_VocabPicture.Height = 230
        PictureVocab.Height = 202
        Me.Height = 640
        FormSizeChanged()
    End Sub


    ''' <summary>
    ''' Leaves every picture mode. It collapses the panel, restores the 500-high form, shows the
    ''' vocab box again, re-enables the ribbon bars and the hide checkbox, and selects the Vocab
    ''' radio button. None of the picture-mode handlers re-enable these bars themselves.
    ''' </summary>
    Private Sub PTrd_PictureClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTrd_PictureClose.Click
        ExpandablePanel1_VocabPicture.Expanded = False
        Me.Height = 500
        RichTextBoxVocab.Visible = True
        RibbonBar_VocabHide.Enabled = True
        VCcb_VocabHiden.Enabled = True




        Me.VCrd_Vocab.Checked = True

        RibbonBar_select_V_W_M.Enabled = True
    End Sub

    Private Sub Office2007StartButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Timer_labelTextSlide.Start()
    End Sub

    ''' <summary>
    ''' Picture-with-word mode. The form grows to 640 and is laid out before
    ''' PTrdCheck_ClassPictureWord runs, and the same two ribbon bars are locked as in the other
    ''' picture modes.
    ''' </summary>
    Private Sub PTrd_PictureWord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTrd_PictureWord.Click
        Me.Height = 640
        Me.RichTextBoxVocab.Hide()
        FormSizeChanged()
        Me.PTrdCheck_ClassPictureWord()
        RibbonBar_VocabHide.Enabled = False
        RibbonBar_select_V_W_M.Enabled = False
    End Sub

    ''' <summary>
    ''' Two buttons share this handler, which opens the download page.
    ''' </summary>
    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click, ButtonItem34.Click
        System.Diagnostics.Process.Start("http://www.vocabtrainer.example/index.php/download-menu")
    End Sub

    ''' <summary>
    ''' Opens the login page, passing the query string exactly as written, including its encoded
    ''' return parameter.
    ''' </summary>
    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        System.Diagnostics.Process.Start("http://www.vocabtrainer.example/index.php?option=com_users&view=login&return=aW5kZXgucGhwP29wdGlvbj1jb21fcGhvY2Fkb3dubG9hZCZ2aWV3PXVzZXImY29udHJvbGxlcj11c2VyJkl0ZW1pZD0xMTQ=")
    End Sub

    ''' <summary>
    ''' Four different controls open the same contact page.
    ''' </summary>
    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click, lb_sponser_open_file.Click, ButtonItem68.Click, ButtonItem69.Click
        System.Diagnostics.Process.Start("http://www.vocabtrainer.example/index.php/contact-menu")
    End Sub

    Private Sub ButtonItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem22.Click
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/vocab-trainer/100000000000000")
    End Sub

    Private Sub ButtonItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Picture-with-meaning mode. Unlike the picture-word mode, RichTextBox1 is made visible before
    ''' FormSizeChanged runs, so the layout includes it.
    ''' </summary>
    Private Sub PTrd_PictureMeaning_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTrd_PictureMeaning.Click
        Me.Height = 640
        RichTextBox1.Visible = True
        Me.FormSizeChanged()
        RichTextBoxVocab.Hide()
        Me.PTrdCheck_ClassPictureMeaning()
        RibbonBar_VocabHide.Enabled = False
        RibbonBar_select_V_W_M.Enabled = False
    End Sub

    ''' <summary>
    ''' Picture with vocab, word and meaning. RichTextBox1 is shown, and centring is applied after
    ''' PTrdCheck_ClassPVWM runs, so it acts on the paragraph at the current selection once that
    ''' method has finished.
    ''' </summary>
    Private Sub PTrd_VWM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PTrd_VWM.Click
        Me.Height = 640
        RichTextBoxVocab.Hide()
        FormSizeChanged()
        RibbonBar_VocabHide.Enabled = False
        RichTextBox1.Show()
        Me.PTrdCheck_ClassPVWM()
        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        RibbonBar_select_V_W_M.Enabled = False
    End Sub

    ''' <summary>
    ''' Clicking the display box sends focus back to the typing box, so the user can keep typing
    ''' without clicking into it.
    ''' </summary>
    Private Sub RichTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.Click
        Me.TextBox1_Typing.Focus()
    End Sub

    ''' <summary>
    ''' All three display radio buttons (vocab, word and meaning) go through CheckBox_slubtee, so
    ''' any change to their behaviour belongs in that one method.
    ''' </summary>
    Private Sub VCrd_Vocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCrd_Vocab.Click
        CheckBox_slubtee()
    End Sub

    Private Sub VCrd_Word_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCrd_Word.Click
        CheckBox_slubtee()
    End Sub

    Private Sub VCrd_Meaning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VCrd_Meaning.Click
        CheckBox_slubtee()
    End Sub


    ''' <summary>
    ''' Dims the main form and the seven companion forms to 30% opacity and shows the Welcome form
    ''' at the main form's position. If showing it throws, a message is displayed and every opacity
    ''' is set back to 1; on success the forms stay dimmed after this method returns.
    ''' </summary>
    Private Sub ButtonItem197_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_News.Click, DortaZaVocabNewsToolStripMenuItem.Click, _
        DortaZaVocabNewsToolStripMenuItem1.Click
        Me.Cursor = Cursors.Arrow
        Me.Opacity = 0.3
        Form_Conversation.Opacity = 0.3
        Form_Explanations.Opacity = 0.3
        Form_Meaning.Opacity = 0.3
        Form_Picture.Opacity = 0.3
        Form_Score.Opacity = 0.3
        Form_Vocab.Opacity = 0.3
        Form_Word.Opacity = 0.3
        Try

            ' The form shown is the default Welcome instance; the local f is not the one
            ' displayed.
            Dim f As New Welcome
            Welcome.Show()
            Welcome.Location = Me.Location


        Catch ex As Exception
            MessageBox.Show("Connot connect Internet")
            Me.Opacity = 1
            Form_Conversation.Opacity = 1
            Form_Explanations.Opacity = 1
            Form_Meaning.Opacity = 1
            Form_Picture.Opacity = 1
            Form_Score.Opacity = 1
            Form_Vocab.Opacity = 1
            Form_Word.Opacity = 1
        End Try

        If (bt_News.Enabled = True) Then
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    ''' <summary>
    ''' A double click on the tray icon hides the main form, and a single click shows it again in
    ''' the normal window state.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DORTAZA.MouseDoubleClick
        Me.Hide()
    End Sub

    Private Sub NotifyIcon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DORTAZA.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub NotifyIcon1_BalloonTipClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DORTAZA.BalloonTipClicked
        System.Diagnostics.Process.Start("http://vocabtrainer.example")
    End Sub

    ''' <summary>
    ''' Runs on every move of the form but reacts only to the minimized and maximized states; a move
    ''' in the normal state does nothing. A maximize also re-lays out the form before the two-second
    ''' balloon tip appears.
    ''' </summary>
    Private Sub DortazaVocab_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        If WindowState = FormWindowState.Minimized Then
            DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab : www.vocabtrainer.example ", "  V 1.0.3", ToolTipIcon.Info)
        ElseIf WindowState = FormWindowState.Maximized Then
            FormSizeChanged()
            DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab : www.vocabtrainer.example ", "  V 1.0.3", ToolTipIcon.Info)
        End If
    End Sub

    ''' <summary>
    ''' The tooltip uses tbDataVocab rather than lbVocab for the first part, followed by the word
    ''' and the meaning separated by spaces.
    ''' </summary>
    Private Sub RichTextBoxVocab_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RichTextBoxVocab.MouseHover
        ToolTip1_Voic.SetToolTip(RichTextBoxVocab, tbDataVocab.Text & " " & lbWord.Text & " " & lbMeaning.Text)
    End Sub

    Private Sub GroupPanel_dortaza_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupPanel_dortaza.MouseHover
        ToolTip1_Voic.SetToolTip(ExpandablePanel1_VocabPicture, tbDataVocab.Text & " " & lbWord.Text & " " & lbMeaning.Text)
    End Sub

    ''' <summary>
    ''' Keeps the three wrong-typing-delete menu items in the same checked state. Turning the option
    ''' on from this menu also clears the typing box and sets Label15 to the text "-1", converted
    ''' from the integer.
    ''' </summary>
    Private Sub TSMI_RTB1_TypingWrongDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_RTB1_TypingWrongDelete.Click
        If Me.TSMI_RTB1_TypingWrongDelete.Checked = True Then
            Me.TextBox1_Typing.Text = String.Empty
            Me.Label15.Text = -1
            TSMI_AH_TypingWrongDelete.Checked = True
            TSMI_RTB1_TypingWrongDelete.Checked = True
            TSMI_RTS2_DeleteWorngTyping.Checked = True
        Else
            TSMI_AH_TypingWrongDelete.Checked = False
            TSMI_RTB1_TypingWrongDelete.Checked = False
            TSMI_RTS2_DeleteWorngTyping.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Same synchronisation as the RTB1 menu item, except that turning the option on here does not
    ''' clear the typing box.
    ''' </summary>
    Private Sub TSMI_AH_TypingWrongDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_AH_TypingWrongDelete.Click
        If Me.TSMI_AH_TypingWrongDelete.Checked = True Then
            Me.Label15.Text = -1
            TSMI_AH_TypingWrongDelete.Checked = True
            TSMI_RTB1_TypingWrongDelete.Checked = True
            TSMI_RTS2_DeleteWorngTyping.Checked = True
        Else
            TSMI_AH_TypingWrongDelete.Checked = False
            TSMI_RTB1_TypingWrongDelete.Checked = False
            TSMI_RTS2_DeleteWorngTyping.Checked = False
        End If
    End Sub

    Private Sub TSMI_Pt_SlideMenuShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_AH_ShowMenuSlide.Click, TSMI_Pt_SlideMenuShow.Click
        Me.GroupPanel_menuSlide.Show()
    End Sub

    ''' <summary>
    ''' Shows the colour dialog and applies the selected Color to the picture background.
    ''' </summary>
    Private Sub TSMI_Pt_BackgroundColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Pt_BackgroundColor.Click
        ColorBlackpicbird.ShowDialog()
        If ColorBlackpicbird.Color = ColorBlackpicbird.Color Then
            PictureVocab.BackColor = ColorBlackpicbird.Color
        End If
    End Sub

    Private Sub bt_1_1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_1_1_1.Click
        System.Diagnostics.Process.Start("http://www.dhammathai.org/")
    End Sub

    Private Sub bt_1_2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_1_2_1.Click
        System.Diagnostics.Process.Start("http://www.fungdham.com/")
    End Sub

    Private Sub bt_1_3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_1_3_1.Click
        System.Diagnostics.Process.Start("http://www.dhammajak.net/")
    End Sub

    Private Sub bt_1_4_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_1_4_1.Click
        System.Diagnostics.Process.Start("http://www.vocabtrainer.example")
    End Sub

    ''' <summary>
    ''' Ties the label slide to the start button: it runs while the button is expanded and stops
    ''' when it collapses.
    ''' </summary>
    Private Sub Office2007StartButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Office2007StartButton3.Click
        If Office2007StartButton3.Expanded = True Then
            Timer_labelTextSlide.Start()
        Else
            Timer_labelTextSlide.Stop()
        End If
    End Sub

    ''' <summary>
    ''' Applies the font chosen in the dialog to both the vocab label and the vocab rich text box,
    ''' so the two always share one font.
    ''' </summary>
    Private Sub TSMI_AH_FontChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_AH_FontChang.Click
        FontDialog1.ShowDialog()
        lbVocab.Font = FontDialog1.Font
        RichTextBoxVocab.Font = FontDialog1.Font
    End Sub

    Private Sub TSMI_NI_Show_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_NI_Show.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Hides the main form to the tray and shows a two-second balloon tip from the tray icon.
    ''' </summary>
    Private Sub TSMI_NI_Hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_NI_Hide.Click
        Me.Hide()
        DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab V 1.0.3", " V 1.0.3", ToolTipIcon.None)
    End Sub

    Private Sub TSMI_NI_ContactDortaza_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_NI_ContactDortaza.Click, LabelItem5.Click
        System.Diagnostics.Process.Start("http://vocabtrainer.example/index.php/contact-menu")
    End Sub

    Private Sub TSMI_NI_CloseProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_NI_CloseProgram.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The font-change menu item is visible only while the picture-close (text view) option is
    ''' checked.
    ''' </summary>
    Private Sub PTrd_PictureClose_CheckedChanged(ByVal sender As System.Object, ByVal e As DevComponents.DotNetBar.CheckBoxChangeEventArgs) Handles PTrd_PictureClose.CheckedChanged
        If PTrd_PictureClose.Checked = True Then
            TSMI_AH_FontChang.Visible = True
        Else
            TSMI_AH_FontChang.Visible = False
        End If
    End Sub

    Private Sub PictureVocab_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ToolTip1_Voic.SetToolTip(PictureVocab, tbDataVocab.Text & " " & lbWord.Text & " " & lbMeaning.Text)
    End Sub

    ''' <summary>
    ''' Copies the correct count into the toolbar label; lbAllWrong and lbRound below are mirrored
    ''' the same way.
    ''' </summary>
    Private Sub lbAllRight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAllRight.TextChanged
        Tlb_Correct.Text = lbAllRight.Text
    End Sub

    Private Sub lbAllWrong_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbAllWrong.TextChanged
        Tlb_Wrong.Text = lbAllWrong.Text
    End Sub

    Private Sub ButtonItem23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem23.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any state other than Unchecked, including Indeterminate, counts as on. The matching FormTop2
    ''' checkbox is set to the same state so that both controls agree with Me.TopMost.
    ''' </summary>
    Private Sub CheckBox_TopMost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_TopMost.Click
        If CheckBox_TopMost.CheckState <> CheckState.Unchecked Then
            Me.TopMost = True
            FormTop2.CheckState = CheckState.Checked
        Else
            Me.TopMost = False
            FormTop2.CheckState = CheckState.Unchecked
        End If
    End Sub


    ''' <summary>
    ''' Mirror of CheckBox_TopMost_Click, so either checkbox can drive the top-most setting.
    ''' </summary>
    Private Sub FormTop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormTop2.Click
        If FormTop2.CheckState <> CheckState.Unchecked Then
            Me.TopMost = True
            CheckBox_TopMost.CheckState = CheckState.Checked
        Else
            Me.TopMost = False
            CheckBox_TopMost.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        Open()

    End Sub

    Private Sub lbRound_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbRound.TextChanged
        Tlb_Round.Text = lbRound.Text
    End Sub
    ''' <summary>
    ''' Reads only ShowTool.Checked to decide whether the group panel caption shows the file name or
    ''' stays empty. This works because the show/hide handlers keep all four menu items consistent.
    ''' </summary>
    Public Sub HideFileName()
        If ShowTool.Checked = True Then
            GroupPanel_dortaza.Text = Label_filename.Text
        Else
            GroupPanel_dortaza.Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' Always puts the file name in the caption. When ShowTool checks on click, it forces both Show
    ''' items on and both Hide items off, so the pairs behave like a radio choice.
    ''' </summary>
    Private Sub ShowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowTool.Click, ShowTool2.Click
        GroupPanel_dortaza.Text = Me.Label_filename.Text
        If ShowTool.CheckOnClick Then
            ShowTool.Checked = True
            ShowTool2.Checked = True
            HideTool.Checked = False
            HideTool2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Three menu items clear the caption. When HideTool checks on click, the checked states are
    ''' set the opposite way from the show handler.
    ''' </summary>
    Private Sub HideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideTool.Click, HideTool2.Click, HideToolStripMenuItem.Click
        GroupPanel_dortaza.Text = String.Empty
        If HideTool.CheckOnClick Then
            ShowTool.Checked = False
            ShowTool2.Checked = False
            HideTool.Checked = True
            HideTool2.Checked = True
        End If
    End Sub
End Class

''' <summary>
''' Holds one vocabulary entry. The Serializable attribute lets formatter-based serialization write
''' all of its private fields, including the Guid and the picture bytes.
''' </summary>
<Serializable()> Public Class Vocab_Data

    ''' <summary>
    ''' Each instance gets a fresh Guid when it is constructed, and no property here exposes it.
    ''' </summary>
    Private mId As Guid = Guid.NewGuid
    Private mBirdName As String
    Public Sub New()
    End Sub
    ''' <summary>
    ''' The untyped parameter arrives as Object and is converted to String when stored. It goes into
    ''' mBirdName, not the Vocab property's field, so Vocab stays Nothing until it is set.
    ''' </summary>
    Public Sub New(ByVal Vocab)
        Me.mBirdName = Vocab
    End Sub
    Private Wrold_Vocab As String
    Private Wrold_Wrold As String
    Private Wrold_Meaning As String
    Private Wrold_Explanations As String
    ''' <summary>
    ''' Raw image bytes kept inside the record, so the picture travels with the entry when it is
    ''' serialized; PictureName is stored separately.
    ''' </summary>
    Private Wrold_Picture As Byte()
    Private Wrold_PictureName As String
    Private Wrold_Conversation As String


    Public Property Vocab() As String
        Get
            Return Me.Wrold_Vocab
        End Get
        Set(ByVal value As String)
            Me.Wrold_Vocab = value
        End Set
    End Property
    Public Property Word() As String
        Get
            Return Me.Wrold_Wrold
        End Get
        Set(ByVal value As String)
            Me.Wrold_Wrold = value
        End Set
    End Property
    Public Property Meaning() As String
        Get
            Return Me.Wrold_Meaning
        End Get
        Set(ByVal value As String)
            Me.Wrold_Meaning = value
        End Set
    End Property
    Public Property Explanations() As String
        Get
            Return Me.Wrold_Explanations
        End Get
        Set(ByVal value As String)
            Me.Wrold_Explanations = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the stored array reference itself, so changing the elements of the
    ''' returned array changes this entry's picture.
    ''' </summary>
    Public Property Picture() As Byte()
        Get
            Return Me.Wrold_Picture
        End Get
        Set(ByVal value As Byte())
            Me.Wrold_Picture = value
        End Set
    End Property
    Public Property Conversation() As String
        Get
            Return Me.Wrold_Conversation
        End Get
        Set(ByVal value As String)
            Me.Wrold_Conversation = value
        End Set
    End Property
    Public Property PictureName() As String
        Get
            Return Me.Wrold_PictureName
        End Get
        Set(ByVal value As String)
            Me.Wrold_PictureName = value
        End Set
    End Property
End Class
