' Handles the buttons, menu items and key presses of the vocabulary editing form. The handlers
' share the list Vocab, the entry currentVocab at index currentPosition, and the dirtyForm flag.
' Navigation handlers save the shown entry with SaveCurrentVocab, move currentPosition, then show
' the new entry with LoadCurrentVocab. The counters are stored as text in Label_No, Tool_No and
' Tool_VocabTotal and are converted to numbers implicitly. Pressing Enter moves focus from the
' vocab box to the word box to the meaning box, speaking or adding along the way. Other handlers
' speak text through a SAPI voice, set fonts, attach or remove a picture, translate, and open web
' pages.
Imports System.Drawing.Image
Imports System.IO
Imports DevComponents.DotNetBar
Imports System.Media
Partial Public Class Form_VocabCreate
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Removes the entry at currentPosition, then either resets the list to one blank entry or
    ''' steps back to the previous entry and shows it. At this point currentVocab still refers to
    ''' the removed entry, so the checks below test the deleted item's text and not the text of a
    ''' remaining one.
    ''' </summary>
    Private Sub Button_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Del.Click
        Try
            ' RemoveAt throws if currentPosition is outside the list. The Catch below only handles
            ' that when currentPosition is 0 and the entry has text; any other exception passes on
            ' after Finally runs.
            Vocab.RemoveAt(currentPosition)


            If currentVocab.Vocab <> String.Empty Then
                Me.Button_Next.Enabled = True
                Me.Button_Del.Enabled = True

            Else
                Me.Button_Del.Enabled = False

            End If

            ' Deleting the first entry while it has text starts over with a new list holding a
            ' single blank Vocab_Data. The buttons are disabled because there is nothing to move
            ' to or delete.
            If currentPosition = 0 And currentVocab.Vocab <> String.Empty Then


                Vocab = New List(Of Vocab_Data)
                currentVocab = New Vocab_Data()
                Vocab.Add(currentVocab)
                Me.txb_Word.Text = String.Empty
                Me.txb_Meaning.Text = String.Empty
                Me.txt_Vocab.Text = String.Empty
                Me.Txb_Explanations.Text = String.Empty
                Me.Textbox_Conversation.Text = String.Empty
                Me.PictureBox_picword.Image = Nothing

                Me.Button_Del.Enabled = False
                Me.Button_Back.Enabled = False
                Me.Button_Next.Enabled = False

                VWM_empty()

            Else

                ' Any other case moves one step back, marks the form as changed and reloads the
                ' text boxes from the now-current entry.
                currentPosition = currentPosition - 1
                currentVocab = Vocab(currentPosition)

                LoadCurrentVocab()
                dirtyForm = True
                Me.RibbonBar6.Enabled = True
                Me.Button_Del.Enabled = True


                If currentVocab.Vocab <> String.Empty Then

                    Me.Button_Next.Enabled = True
                    Me.Button_Del.Enabled = True


                Else
                    Me.Button_Del.Enabled = False


                End If

            End If
        Catch When currentPosition = 0 And currentVocab.Vocab <> String.Empty

            ' Same reset as the first-entry branch, for when the removal itself failed in that
            ' state. Unlike that branch, it leaves the picture box as it is.
            Vocab = New List(Of Vocab_Data)
            currentVocab = New Vocab_Data()
            Vocab.Add(currentVocab)
            Me.txb_Word.Text = String.Empty
            Me.txb_Meaning.Text = String.Empty
            Me.txt_Vocab.Text = String.Empty
            Me.Txb_Explanations.Text = String.Empty
            Me.Textbox_Conversation.Text = String.Empty

            VWM_empty()

        Finally

            ' Finally runs after both branches, so the delete button always ends disabled,
            ' overriding the enables above.
            Me.Button_Del.Enabled = False
        End Try
        VWM_empty()
        ' The label text is converted to a number, decremented and stored back as text. For
        ' example, "5" becomes "4", and Label_No_TextChanged then sets Tool_VocabTotal to 3.
        Label_No.Text -= 1
        Tool_No.Text -= 1

    End Sub
    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim f As New Form_DataWord(Vocab)
        f.Show()
    End Sub


    ''' <summary>
    ''' Enter here starts the keyboard chain: focus moves to the word box and the vocab text is
    ''' spoken.
    ''' </summary>
    Private Sub txt_Vocab_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Vocab.KeyDown

        ' เมื่อกดปุ่ม enter ใน txt_Vocab ให้เชื่อม txb_word
        If e.KeyCode = Keys.Enter Then

            txb_Word.Focus()

            voic_word()

        End If


    End Sub

    ''' <summary>
    ''' Enter in the word box moves focus to the meaning box and speaks the word through the
    ''' word-listen handler.
    ''' </summary>
    Private Sub txb_Word_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txb_Word.KeyDown
        If e.KeyCode = Keys.Enter Then
            txb_Meaning.Focus()
            Button_WordListen_Click(Me, New EventArgs)
        End If


    End Sub

    Private Sub txb_Meaning_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txb_Meaning.KeyDown

        ' The add step runs only while Button_Add is enabled. Focus moves to the explanations box
        ' first, then the add handler is invoked as if clicked.
        If e.KeyCode = Keys.Enter And Me.Button_Add.Enabled = True Then


            Txb_Explanations.Focus()
            Button_Add_Click(Me, New EventArgs)

        End If


    End Sub


    ''' <summary>
    ''' Each of these TextChanged handlers calls VWM_empty and mirrors the box's text into its
    ''' status strip item.
    ''' </summary>
    Private Sub txt_Vocab_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Vocab.TextChanged
        VWM_empty()
        Me.ToolStrip_Vocab.Text = txt_Vocab.Text
    End Sub
    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Process.Start("http://vocab-site.example")
    End Sub
    Private Sub txb_Word_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txb_Word.TextChanged
        VWM_empty()
        Me.ToolStrip_Word.Text = txb_Word.Text
    End Sub
    Private Sub txb_Meaning_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txb_Meaning.TextChanged
        VWM_empty()
        Me.ToolStrip_Meaning.Text = txb_Meaning.Text
    End Sub


    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click
        Me.Refresh()

    End Sub


    ''' <summary>
    ''' The dialog result is not checked, so the dialog's Font is applied after both OK and Cancel;
    ''' on Cancel it keeps its earlier value.
    ''' </summary>
    Private Sub TSMI_Vocab_FongChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Vocab_FongChang.Click
        FontDialog1.ShowDialog()
        txt_Vocab.Font = FontDialog1.Font

    End Sub
    Private Sub TSMI_Word_FontChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Word_FontChang.Click
        FontDialog2.ShowDialog()
        txb_Word.Font = FontDialog2.Font
    End Sub
    Private Sub TSMI_Meaning_FongChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Meaning_FongChang.Click
        FontDialog3.ShowDialog()
        txb_Meaning.Font = FontDialog3.Font
    End Sub
    ''' <summary>
    ''' These link handlers open the project's web pages in the default browser through shell
    ''' execution.
    ''' </summary>
    Private Sub NaoNic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NaoNic.Click

        Process.Start("http://vocab-site.example")
    End Sub
    Private Sub ButtonShareFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://www.vocab-site.example/index.php?option=com_users&view=login")
    End Sub

    Private Sub ButtonContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonContact.Click
        Process.Start("http://www.vocab-site.example/index.php/contact-menu")
    End Sub

    ''' <summary>
    ''' Loads an image file chosen by the user into the picture box and stores its raw bytes and
    ''' full path on currentVocab.
    ''' </summary>
    Private Sub Button_AddPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AddPicture.Click

        Refresh()
        Try
            ' dirtyForm is set before the dialog opens, so it stays true even if the user cancels
            ' or picks no file.
            dirtyForm = True

            Dim imagebytes As Byte()
            Dim s As String = String.Empty

            Dim dlgAddPicture As New OpenFileDialog()
            dlgAddPicture.Title = "Open Image File : jpg : gif : png  ( Can not add animation.gif  ! )"
            dlgAddPicture.Filter = "JPEG : jpg : gif : png Documents (*.jpg,*.gif,*.png)|*.jpg;*.gif;*.png"


            If dlgAddPicture.ShowDialog() = DialogResult.Cancel Then
                'When user hits "Cancel", ends this function
                Return
            End If

            s = dlgAddPicture.FileName

            If String.IsNullOrEmpty(s) Then
                Return
            End If

            If Not File.Exists(s) Then
                Return
            End If

            Dim fListen As System.IO.FileStream
            fListen = Nothing

            ' The whole file is read into a byte array, and the same bytes back both the displayed
            ' image and currentVocab.Picture.
            fListen = File.Open(s, FileMode.Open, FileAccess.Read)
            ReDim imagebytes(CInt(fListen.Length))
            fListen.Read(imagebytes, 0, Convert.ToInt32(fListen.Length))
            fListen.Close()

            Dim memStream As System.IO.MemoryStream
            memStream = New MemoryStream(imagebytes)

            Me.PictureBox_picword.Image = System.Drawing.Image.FromStream(memStream)
            currentVocab.Picture = imagebytes
            currentVocab.PictureName = s
            memStream.Dispose()

        Catch ex As Exception
            ' Any failure while opening, reading or decoding the file is reported in a message
            ' box, and the entry keeps its previous picture fields.
            MessageBox.Show(ex.Message, "Error Storing Image")
        End Try
        Return

    End Sub
    Private Sub ButtonShowDataVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim f As New Form_DataWord(Vocab)
        f.Show()
        Me.Enabled = False
    End Sub
    Private Sub PictureBox_picword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_picword.Click

        Button_AddPicture_Click(Me, New EventArgs)


    End Sub
    ''' <summary>
    ''' Opens the data view over the same Vocab list and disables this form. Label_No is set from
    ''' that view's label plus one, which in turn updates Tool_VocabTotal. Tool_No shows the
    ''' one-based position, so index 2 is shown as 3.
    ''' </summary>
    Private Sub Button_ShowDataVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ShowDataVocab.Click
        Dim f As New Form_DataWord(Vocab)
        f.Show()
        Label_No.Text = f.Label1.Text + 1
        Tool_No.Text = currentPosition + 1
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' Speaks the vocab box through a new SAPI voice at rate -1, slightly slower than the default
    ''' of 0. Speak waits until playback ends by default, so the wait cursor stays visible while the
    ''' text is read.
    ''' </summary>
    Public Sub voic_word()

        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(txt_Vocab.Text)

        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร

    End Sub
    Private Sub Button_VocabListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_VocabListen.Click

        voic_word()

    End Sub
    ''' <summary>
    ''' Same speech pattern as voic_word, reading the word box instead.
    ''' </summary>
    Private Sub Button_WordListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_WordListen.Click

        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(txb_Word.Text)

        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร

    End Sub

    Private Sub ButtonMeaning_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMeaning.Click


        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(txb_Meaning.Text)

        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร
    End Sub


    ''' <summary>
    ''' These two handlers read only the selected text of the conversation or explanations box; an
    ''' empty selection gives nothing to say.
    ''' </summary>
    Private Sub TSMI_Conversation_SelectListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Conversation_SelectListen.Click

        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 


        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(Textbox_Conversation.SelectedText)


        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร

    End Sub
    Private Sub TSMI_Explanations_SeletListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Explanations_SeletListen.Click
        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 


        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(Txb_Explanations.SelectedText)


        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร
    End Sub
    ''' <summary>
    ''' Reads the whole conversation box without changing the cursor.
    ''' </summary>
    Private Sub TSMI_ListenAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_ListenAll.Click

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(Textbox_Conversation.Text)

    End Sub
    Private Sub TSMI_SelectListenAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_SelectListenAll.Click
        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -1
        Doy.speak(Txb_Explanations.Text)

        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร
    End Sub
    Private Sub TSMI_Vocab_VocabListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Vocab_VocabListen.Click

        voic_word()

    End Sub
    Private Sub TSMI_Word_WordListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Word_WordListen.Click

        Button_WordListen_Click(Me, New EventArgs)

    End Sub
    ''' <summary>
    ''' Sends the vocab text to the translation client with Thai as the target language and writes
    ''' the result into the meaning box, replacing what was there.
    ''' </summary>
    Private Sub TSMI_Vocab_Translate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_Vocab_Translate.Click
        Try


            Me.Cursor = Cursors.WaitCursor

            If Not String.IsNullOrEmpty(txt_Vocab.Text) Then

                Dim client As New Google.API.Translate.TranslateClient("")
                txb_Meaning.Text = client.TranslateAndDetect(txt_Vocab.Text, "th", "")

                Me.Cursor = Cursors.Arrow

            End If
        Catch ex As Exception
            ' Any exception, not only a network failure, leads to the same internet-connection
            ' error box.
            Beep()
            MessageBox.Show("  ต้องทำการเชื่อมชื่ออินเตอร์เน็ตก่อนแปล", "เกิดข้อผิดพลาด ไม่เชื่อมต่ออินเตอร์เน็ต", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    ''' <summary>
    ''' A double-click speaks the vocab at rate -3, slower than the -1 used by the listen buttons.
    ''' </summary>
    Private Sub txt_Vocab_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Vocab.DoubleClick
        Me.Cursor = Cursors.WaitCursor ' เปลี่ยน cursorเป็น สัญลักษณ์ รอคอย

        'Doy Declaration 

        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = -3
        Doy.speak(txt_Vocab.Text)



        Me.Cursor = Cursors.Arrow 'เปลี่ยน cursorเป็น สัญลักษณ์ หัวลูกศร
    End Sub

    ''' <summary>
    ''' Keeps the form's TopMost setting in step with the checkbox.
    ''' </summary>
    Private Sub CheckBox_TopForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_TopForm.Click

        If CheckBox_TopForm.Checked = True Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

    End Sub

    ''' <summary>
    ''' After the warning, OK appends a new blank entry and clears the form; Cancel leaves the list
    ''' unchanged.
    ''' </summary>
    Private Sub ButtonItem16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Const msg As String = "ให้เพื่อเมื่อแถวรายการแสดงคำศัพท์ไม่เหลือแถวว่างเท่านั้น"

        Const style As MsgBoxStyle = MsgBoxStyle.OkCancel Or MsgBoxStyle.Information ' Define combined constants.
        Const title As String = "คำเตือน รายการแสดงคำศัพท์ต้องมีแถวว่างหนึ่งแถว" ' Define title
        Dim responce As MsgBoxResult = MsgBox(msg, style, title)


        If responce = vbOK Then ' user choose YES

            currentVocab = New Vocab_Data()
            ClearForm()
            Vocab.Add(currentVocab)
        Else
            ' user choose no
            currentVocab = currentVocab
            Exit Sub
        End If


    End Sub
    ''' <summary>
    ''' Clears the picture from both the display and the current entry, and marks the form as
    ''' changed. The same handler also serves ButtonItem4.
    ''' </summary>
    Private Sub TSMI_PictureDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSMI_PictureDel.Click, ButtonItem4.Click
        Me.PictureBox_picword.Image = Nothing
        currentVocab.Picture = Nothing
        currentVocab.PictureName = Nothing
        dirtyForm = True
    End Sub

    ''' <summary>
    ''' These ribbon items route to the open, save-as, save and close actions of the form.
    ''' </summary>
    Private Sub ButtonItem18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        Open()

    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        Process.Start("http://www.vocab-site.example/index.php/download-menu")
    End Sub

    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        Process.Start("http://www.vocab-site.example/index.php?option=com_users&view=login")
    End Sub

    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click
        Process.Start("http://www.vocab-site.example/")
    End Sub

    Private Sub ButtonItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem22.Click
        Process.Start("http://social.example/pages/vocab-page")
    End Sub

    Private Sub ButtonItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem23.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ButtonSaveAs_Click(Me, New EventArgs)
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        saveToolStripMenuItem_Click(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Tool_VocabTotal is always one less than Label_No. Both are text, so a non-numeric label
    ''' makes the implicit conversion throw.
    ''' </summary>
    Private Sub Label_No_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_No.TextChanged
        Tool_VocabTotal.Text = Label_No.Text - 1
    End Sub
    ''' <summary>
    ''' The shown entry is saved before moving, so edits made to it are kept. The handler then jumps
    ''' to index 0 and shows 1 as the position.
    ''' </summary>
    Private Sub Button_Frist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Frist.Click

        SaveCurrentVocab() ' save current file
        currentPosition = 0
        Tool_No.Text = 1
        currentVocab = Vocab(currentPosition)
        LoadCurrentVocab()
        Button_Back.Enabled = False

    End Sub
    ''' <summary>
    ''' Moves to the last counted entry. With Tool_VocabTotal at "3", currentPosition becomes 2 and
    ''' Tool_No shows 3.
    ''' </summary>
    Private Sub Button_Last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Last.Click

        SaveCurrentVocab() ' save current file
        Button_AddNewVocab.Enabled = True
        currentPosition = Tool_VocabTotal.Text - 1
        Tool_No.Text = Tool_VocabTotal.Text
        currentVocab = Vocab(currentPosition)
        LoadCurrentVocab()


    End Sub
    ''' <summary>
    ''' Moves to the index equal to Tool_VocabTotal, one past the counted entries. With "3", it
    ''' loads Vocab(3) and shows 4, so the list must already hold an entry at that index, such as
    ''' the trailing blank row.
    ''' </summary>
    Private Sub Button_AddNewVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AddNewVocab.Click
        SaveCurrentVocab() ' save current file
        Button_Next.Enabled = False
        currentPosition = Tool_VocabTotal.Text
        Tool_No.Text = Tool_VocabTotal.Text + 1
        currentVocab = Vocab(currentPosition)
        LoadCurrentVocab()
        txt_Vocab.Focus()
        Button_Del.Enabled = False
    End Sub

    Private Sub ButtonItem69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem68.Click, ButtonItem69.Click
        Process.Start("http://www.vocab-site.example/index.php/contact-menu")
    End Sub

End Class
