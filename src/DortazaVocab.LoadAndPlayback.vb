' Loads the current vocabulary record into the form's hidden data boxes and picture box, prepares
' the typing-practice screen when the form loads, lays out controls by form height and the chosen
' picture mode, and steps backward through Vocab during playback. DortazaVocab_Load resets
' counters, timers and colours, then calls FormSizeChanged. The SizeChanged handler and
' PTrd_PictureVocab_Click use the same layout method. PlayBack moves currentPosition, sets
' currentVocab from Vocab and only then calls LoadCurrentVocab, which reads currentVocab.
' dirtyForm is set by ClearForm and the key-press and CloseUp handlers, and cleared near the end
' of loading.
Imports DevComponents.DotNetBar.Metro
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Media
Imports ExtensionMethods

Partial Public Class DortazaVocab
    Inherits System.Windows.Forms.Form

    ''เมธอด
    Public Sub TypingCorrect()
        ' Runs only when the wrong-delete menu option is checked and the two character labels
        ' differ; it then clears the typed text and steps Label15 and the character position back
        ' by one.
        If TSMI_AH_TypingWrongDelete.Checked And Not Tlb_Character1.Text = Tlb_Character2.Text Then

            TextBox1_Typing.Text = String.Empty
            ' The label text is converted to a number, decremented and written back as text, so
            ' "5" becomes "4"; non-numeric text throws an InvalidCastException.
            Label15.Text -= 1
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
            Tlb_CharacterPosition.Text -= 1
            RichTextBoxVocab.DeselectAll()
            RichTextBox1.DeselectAll()
        End If
    End Sub
    Private Sub LoadCurrentVocab()

        ' The layout is recalculated before the fields are filled, so positions depend only on
        ' height and picture mode.
        FormSizeChanged()

        ' All five text assignments share one Try, so an exception in one skips the rest of the
        ' block. Word has its own Try and still loads.
        Try
            tbDataVocab.Text = currentVocab.Vocab
            tbDadaMeaning.Text = currentVocab.Meaning
            tbDataExplanations.Text = currentVocab.Explanations
            tbConversations.Text = currentVocab.Conversation
            Form_Conversation.TextBox1.Text = currentVocab.Conversation

        Catch ex As Exception

        End Try

        Try

            tbDataWord.Text = currentVocab.Word
        Catch ex As Exception

        End Try
        Try
            ' Picture holds encoded image bytes. New Bitmap(img) copies the decoded image, so the
            ' stream and the temporary image can be disposed while the picture box keeps a usable
            ' bitmap.
            If Not currentVocab.Picture Is Nothing Then
                Dim p As System.IO.MemoryStream = New System.IO.MemoryStream(currentVocab.Picture)
                Using img As Image = Bitmap.FromStream(p)
                    PictureVocab.Image = New Bitmap(img)
                End Using
                p.Dispose()
            Else
                PictureVocab.Image = Nothing
            End If
        Catch
            ' Any decode failure leaves the picture box empty instead of keeping the previous
            ' record's image.
            PictureVocab.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the vocab, meaning, word and explanation boxes and the picture, but not the
    ''' conversation box, and marks the form dirty.
    ''' </summary>
    Public Sub ClearForm()
        dirtyForm = True

        tbDataVocab.Text = String.Empty
        tbDadaMeaning.Text = String.Empty
        tbDataWord.Text = String.Empty
        tbDataExplanations.Text = String.Empty


        PictureVocab.Image = Nothing

    End Sub
    ''' <summary>
    ''' These five handlers do nothing but mark the form as changed.
    ''' </summary>
    Private Sub txtBirdName_KeyPress(
        ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        dirtyForm = True
    End Sub

    Private Sub txtLocation_KeyPress(
        ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        dirtyForm = True
    End Sub

    Private Sub txtBehavior_KeyPress(
        ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        dirtyForm = True
    End Sub

    Private Sub dtpDate_CloseUp(sender As System.Object, e As System.EventArgs)
        dirtyForm = True
    End Sub

    Private Sub dtpTime_CloseUp(sender As System.Object, e As System.EventArgs)
        dirtyForm = True
    End Sub
    Private Sub DortazaVocab_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = Cursors.WaitCursor
        Dim X, Y As Integer
        ' Centres the form on its screen. "/" gives a Double that is rounded on assignment to
        ' Integer, e.g. (1366 − 801) / 2 = 282.5 becomes 282.
        X = (Screen.GetBounds(Me).Width - Me.Width) / 2
        Y = (Screen.GetBounds(Me).Height - Me.Height) / 2


        Me.SetBounds(X, Y, Me.Width, Me.Height, BoundsSpecified.Location)

        DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab : www.dortaza.example ", "  V 1.0.3", ToolTipIcon.Info)
        Try
            Me.Cursor = Cursors.WaitCursor
            DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab : www.dortaza.example ", "  V 1.0.3", ToolTipIcon.Info)
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            Me.Cursor = Cursors.WaitCursor
            Me.Show()
            Me.Height = 500
            WindowState = FormWindowState.Normal
            DORTAZA.ShowBalloonTip(2000, "Dortaza Vocab : www.dortaza.example ", "  V 1.0.3", ToolTipIcon.Info)
            Me.Cursor = Cursors.Arrow
        End Try

        RichTextBox1.SendToBack()
        ExpandablePanel1_VocabPicture.Dock = DockStyle.Top


        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
        FormSizeChanged()

        ' Setting Height raises SizeChanged when the value changes, so FormSizeChanged runs again
        ' with height 500.
        Me.Height = 500

        label_display_W.Text = Screen.PrimaryScreen.WorkingArea.Width.ToString
        Labe_distplay_H.Text = Screen.PrimaryScreen.WorkingArea.Height.ToString
        Ribbon_Distplay.Text = label_display_W.Text + " x " + Labe_distplay_H.Text
        Ribbon_Char1.Text = String.Empty
        Ribbon_Char2.Text = String.Empty
        ' "hh" is the 12-hour clock format.
        lb_timeNow.Text = Format(Now, "hh:mm:ss")
        RibbonBar3.Enabled = False

        ToolTip1_Voic.SetToolTip(Me.lbVocab, tbDataVocab.Text + " " + lbWord.Text + " " + lbMeaning.Text)
        Tlb_CharacterPosition.Text = "0"
        VRbt_SoundSelect.Enabled = False

        Sound6.Checked = False

        ' Typing and RibbonBar5 are enabled only when a vocabulary text is present.
        If Not tbDataVocab.Text = "" Then
            TextBox1_Typing.Enabled = True
            TextBox1_Typing.Focus()
            RibbonBar5.Enabled = True
        Else
            TextBox1_Typing.Enabled = False

            RibbonBar5.Enabled = False
        End If

        ' All timers are stopped, so nothing ticks until the user starts a session.
        Timer1_TimeNow.Stop()
        Timer2_Flashing.Stop()
        Timer3_NextSlideVocab.Stop()
        Timer4_BackSlideVocab.Stop()

        Timer5_Stopwatch.Stop()
        Label11.Hide()
        Label12.Hide()
        lb_KeyCode_Char1.Hide()
        lb_KeyCode_Char2.Hide()
        PictureVocab.Hide()

        RichTextBoxVocab.Text = lbVocab.Text
        RichTextBoxVocab.BorderStyle = BorderStyle.None

        RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        Form_Score.ListBox1_score.Items.Add("                       [  ::  Welcome to Dortaza Vocab  www.dortaza.example  ::  ]")
        The_Text = TextBox1_Typing.Text
        tbDadaMeaning.Text = TextBox1_Typing.Text

        ' Counters start as "00" or 0; later code changes them with implicit numeric conversion.
        Label_No.Text = "00"
        Tlb_AllCharacter.Text = "00"
        Label15.Text = 0
        Tlb_Delay.Text = ComboTimeDelay.Text
        lbVocab.Text = tbDataVocab.Text
        lbVocab.Hide()
        lbWord.Hide()
        lbMeaning.Hide()
        tbDadaMeaning.Hide()
        tbDataVocab.Hide()
        tbDataExplanations.Hide()
        tbDataWord.Hide()

        ' These colours are applied before the picker defaults below are set, so they use the
        ' picker's earlier colour.
        lbVocab.ForeColor = CL_ColorVocab.SelectedColor

        Form_Picture.Showpic_คำอธิบาย.Text = tbDataExplanations.Text
        Form_Picture.PictureBox1.Image = PictureVocab.Image

        Curent_Char = 1

        lbVocab.Text = tbDataVocab.Text
        lbWord.Text = tbDataWord.Text
        lbMeaning.Text = tbDadaMeaning.Text
        The_Text2 = lbVocab.Text
        The_Text2 = tbDataVocab.Text
        currentPosition = 0

        ' Cleared after all the programmatic text assignments above, which would otherwise count
        ' as edits.
        dirtyForm = False
        RichTextBoxVocab.Text = lbVocab.Text
        RichTextBox1.Text = lbVocab.Text


        RichTextBoxVocab.ReadOnly = True
        RichTextBoxVocab.Enabled = False
        RichTextBoxVocab.BorderStyle = BorderStyle.None


        RichTextBoxVocab.SelectAll()

        RichTextBox1.ReadOnly = True
        RichTextBox1.SelectAll()
        RichTextBox1.SelectionColor = CL_ColorVocab.SelectedColor


        ' These become the default correct, vocab and typing colours for later calls.
        CL_ColorCorrect.SelectedColor = Color.Black
        CL_ColorVocab.SelectedColor = Color.Gray
        CL_ColorTypign.SelectedColor = Color.DimGray
        Tlb_No.Text = Label_No.Text

        GroupPanel_dortaza.Enabled = False

        GroupPanel_menuSlide.Enabled = False

        Me.Cursor = Cursors.Arrow
    End Sub
    ''' <summary>
    ''' hei_M is the height above a baseline and hei_L the shortfall below one. Each branch is keyed
    ''' on the 640, 565, 500 or 363 thresholds and on which picture-mode item is checked.
    ''' </summary>
    Public Sub FormSizeChanged()

        RichTextBox1.SendToBack()


        Me_Height.Text = Me.Height
        Me_Width.Text = Me.Width

        If Me.Height >= 640 And (PTrd_PictureVocab.Checked Or PTrd_PictureWord.Checked Or PTrd_PictureMeaning.Checked Or PTrd_VWM.Checked) Then

            hei_M = Me.Height - 640
            ' Example: height 700 in a picture-text mode gives hei_M = 60, so the typing box moves
            ' to y = 366.
            TextBox1_Typing.Location = New Point(0, 306 + hei_M)
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        ElseIf Me.Height > 640 And PTrd_Picture.Checked Then

            hei_M = Me.Height - 640
            ExpandablePanel1_VocabPicture.Height = 230 + hei_L

        ElseIf Me.Height <= 640 And Me.Height > 565 Then

            hei_L = 640 - Me.Height
            TextBox1_Typing.Location = New Point(0, 306 - hei_L)
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        End If

        If Me.Height <= 500 Then

            hei_L = 500 - Me.Height

            RichTextBoxVocab.Location = New Point(0, 40 - hei_L)
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        ElseIf Me.Height >= 500 Then

            hei_M = Me.Height - 500
            ' At height 700, hei_M = 200 puts RichTextBoxVocab at y = 240. Later blocks reuse and
            ' overwrite hei_M.
            RichTextBoxVocab.Location = New Point(0, 40 + hei_M)
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center

        End If

        ' In full-picture mode the height is pinned to 640 and the panel to 300. The assignment
        ' can raise SizeChanged and run this method again; at 640 that second pass changes
        ' nothing.
        If Me.Height <= 640 And Me.Height > 363 And PTrd_Picture.Checked Then

            Me.Height = 640
            ExpandablePanel1_VocabPicture.Height = 300

        ElseIf Me.Height >= 640 And PTrd_Picture.Checked Then

            Me.Height = 640
            ExpandablePanel1_VocabPicture.Height = 300

        End If

        ' With the picture closed, the typing box moves by the distance from 640, e.g. height 600
        ' puts it at y = 266.
        If Me.Height >= 640 And PTrd_PictureClose.Checked Then

            RichTextBoxVocab.Visible = True
            hei_M = Me.Height - 640
            TextBox1_Typing.Location = New Point(0, 306 + hei_M)

        ElseIf Me.Height < 640 And PTrd_PictureClose.Checked Then

            hei_M = 640 - Me.Height
            TextBox1_Typing.Location = New Point(0, 306 - hei_M)

        End If

        ' Picture-text modes hide the vocab box and let the picture panel take the extra height:
        ' at 700 the panel becomes 360.
        If Me.Height >= 640 And (PTrd_PictureVocab.Checked Or PTrd_PictureWord.Checked Or PTrd_PictureMeaning.Checked Or PTrd_VWM.Checked) Then

            RichTextBoxVocab.Visible = False
            hei_M = Me.Height - 640
            ExpandablePanel1_VocabPicture.Height = 300 + hei_M
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center
            TextBox1_Typing.Location = New Point(0, 306 + hei_M)

        ElseIf Me.Height <= 640 And (PTrd_PictureVocab.Checked Or PTrd_PictureWord.Checked Or PTrd_PictureMeaning.Checked Or PTrd_VWM.Checked) Then

            ' Picture-text modes never go below height 640.
            Me.Height = 640
            hei_L = 640 - Me.Height
            TextBox1_Typing.Location = New Point(0, 306 - hei_L)
            RichTextBox1.SelectionAlignment = HorizontalAlignment.Center


        End If

        ' A closed picture panel shrinks to 26 regardless of height.
        If PTrd_PictureClose.Checked Then

            ExpandablePanel1_VocabPicture.Height = 26

        End If

    End Sub
    Private Sub DortazaVocab_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        FormSizeChanged()
    End Sub
    ''' <summary>
    ''' Forces the height first so that FormSizeChanged lays out for the picture-vocab mode, then
    ''' hides the vocab text and disables the options that conflict with it.
    ''' </summary>
    Private Sub PTrd_PictureVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PTrd_PictureVocab.Click
        Me.Height = 640
        FormSizeChanged()
        RichTextBoxVocab.Hide()
        VCcb_VocabHiden.Enabled = False
        PTrdCheck_ClassPictureVocab()
        RibbonBar_select_V_W_M.Enabled = False

    End Sub


    Public Sub PlayBack()
        ' CheckState is converted to Boolean, so only Unchecked (0) skips playback.
        If CheckBox_Playback.CheckState Then

            ChangColorCorrect()
            ' Playback advances only when the typed text equals the current vocab, meaning or
            ' word.
            If TextBox1_Typing.Text = tbDataVocab.Text Or TextBox1_Typing.Text = tbDadaMeaning.Text Or TextBox1_Typing.Text = tbDataWord.Text Then
                Label15.Text = 0
                intTime1 = 0
                Timer1_TimeNow.Enabled = False
                Curent_Char = 1
                Tlb_CharacterPosition.Text = 0
                mistakes_Count = 0
                RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
                ' Steps one record back: from currentPosition 3, Vocab(2) is loaded. Both number
                ' labels drop by one and lbAllRight rises by one.
                If Not currentPosition = 0 Then

                    currentPosition -= 1
                    currentVocab = Vocab(currentPosition)
                    LoadCurrentVocab()
                    select_playVoid()
                    Form_Picture.PictureBox1.Image = PictureVocab.Image
                    TextBox1_Typing.Text = String.Empty
                    Label_No.Text -= 1
                    Tlb_No.Text -= 1
                    lbAllRight.Text += 1

                    RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
                End If
                TextBox1_Typing.ForeColor = CL_ColorTypign.SelectedColor


                Configuration()
                PT_SelectV_W_M()


                ' Reached after stepping back to the first record, or when already there. It ends
                ' the round by reloading record 0, stopping the stopwatch and slide timers and
                ' unchecking playback.
                If currentPosition = 0 Then
                    currentPosition = 0
                    currentVocab = Vocab(currentPosition)
                    LoadCurrentVocab()

                    RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor
                    Timer5_Stopwatch.Enabled = False
                    TextBox1_Typing.Text = String.Empty
                    TextBox1_Typing.Focus()
                    CheckBox_Playback.Checked = False
                    Form_Picture.PictureBox1.Image = PictureVocab.Image

                    Timer6_SliceDown.Enabled = False
                    Timer6_SlideDownVocab.Enabled = False


                    Form_Picture.Showpic_คำอธิบาย.Text = tbDataExplanations.Text

                    TextBox1_Typing.ForeColor = CL_ColorTypign.SelectedColor

                    ' The summary joins the round, time, right and wrong label texts. The same
                    ' line is then appended to Form_Score's list.
                    MessageBox.Show("รอบที่  " + lbRound.Text + vbTab + "เวลา " + Time_Label.Text + " นาที " + vbTab + " ถูก " + lbAllRight.Text + " ข้อ" + vbTab + "ผิด " + lbAllWrong.Text + " ข้อ")

                    Form_Score.Show()
                    TextBox1_Typing.Focus()

                    Form_Picture.Showpic_คำอธิบาย.Text = tbDataExplanations.Text
                    Form_Score.ListBox1_score.Items.Add("รอบที่ " + lbRound.Text + vbTab + "เวลา " + Time_Label.Text + " นาที ถูก " + lbAllRight.Text + " ข้อ" + vbTab + "ผิด " + lbAllWrong.Text + " ข้อ")
                    Form_Picture.Showpic_คำอธิบาย.Text = tbDataExplanations.Text
                    RichTextBoxVocab.ForeColor = CL_ColorVocab.SelectedColor

                    ' The round number goes up, the timing and right and wrong counters reset, and
                    ' Label_No restarts at 1 for the next round.
                    lbRound.Text += 1
                    The_time1 = 0
                    mistakes_Count = 0
                    Time_Label.Text = "00:00"
                    Tlb_UseTime.Text = "00:00"

                    lbAllWrong.Text = 0
                    lbAllRight.Text = 0
                    lbAllWrong.Text = 0
                    Label_No.Text = 1

                    Configuration()
                    PT_SelectV_W_M()



                End If

            End If
        End If
        ' Runs on every call, even when playback is off or the typed text does not match.
        intTime1 = 0

    End Sub


End Class
