Imports System.IO
Partial Public Class Form_VocabCreate
    Inherits System.Windows.Forms.Form

#Region " Variables and Declarations"

    'list of Vocab objects; this is what will actually be serialized.

#End Region

#Region "Form Events"

    ''' <summary>
    ''' The close is never cancelled here, so answering No drops unsaved entries; DortazaVocab is
    ''' shown again whatever the answer.
    ''' </summary>
    Private Sub Form_VocabCreate_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If dirtyForm Then 'if not saved
            If MessageBox.Show(Me, "You have not saved the Dortaza Vocab File .pio ; would you like to save before exiting?", "Save Dortaza Vocab File .pio", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                saveToolStripMenuItem_Click(Me, New EventArgs)
            End If
        Else
            DortazaVocab.Show()
        End If
        DortazaVocab.Show()
    End Sub

    ''' <summary>
    ''' Navigation indexes Vocab by currentPosition, so the list gets one blank entry before any
    ''' index is used.
    ''' </summary>
    Private Sub Form_VocabCreate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox_picword.AllowDrop = True
        Vocab = New List(Of Vocab_Data) 'create a new list
        currentVocab = New Vocab_Data() ' If the program is loaded first
        Vocab.Add(currentVocab) ' add a data to list
        Button_Del.Enabled = False
        Button_Add.Enabled = False
        Button_Frist.Enabled = False
        Button_Last.Enabled = False
        Button_AddNewVocab.Enabled = False

        ' VB's = treats Nothing and an empty string as equal, so a field that was never set also
        ' counts as empty here and in the other checks.
        If currentVocab.Vocab = String.Empty Then ' disabled buttons if data is empty
            Button_Del.Enabled = False 'disabled button
            Button_Next.Enabled = False
            Button_Back.Enabled = False
        Else
            Button_Next.Enabled = True ' allowed buttons
            Button_Back.Enabled = True
            Button_Del.Enabled = True
        End If
        ' Position 0 points at the single blank entry added above.
        currentPosition = 0 'set a position to 0
        dirtyForm = False 'ฟอร์มยังไม่ถูกเปลี่ยนแปลง
    End Sub

#End Region

#Region "Clear,Exit"

    Private Sub exitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' if file not save ,allowed to save and save file
        If dirtyForm Then
            If MessageBox.Show(Me, "You have not saved the Dortaza Vocab File .pio; would you like to save before exiting?", "Save Dortaza Vocab File .pio", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                saveToolStripMenuItem_Click(Me, New EventArgs)
            End If
        End If
        Application.Exit()
    End Sub

    Private Sub tsbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        exitToolStripMenuItem_Click(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Only the controls are cleared; Vocab and currentVocab stay as they are, so callers replace
    ''' or add entries themselves.
    ''' </summary>
    Public Sub ClearForm()
        dirtyForm = True
        txt_Vocab.Text = String.Empty
        txb_Meaning.Text = String.Empty
        Txb_Explanations.Text = String.Empty
        Textbox_Conversation.Text = String.Empty
        txb_Word.Text = String.Empty
        PictureBox_picword.Image = Nothing
    End Sub
#End Region

#Region "newToolStripMenuItem"
    ' create a new file
    Private Sub newToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing happens when the form is not dirty. After a Yes, the save runs and the list is
        ' still replaced with a new one.
        If dirtyForm Then
            ' check before create new file
            If MessageBox.Show(Me, "You have not saved the Dortaza Vocab File .pio; would you like to save before exiting?", "Save Dortaza Vocab File .pio", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' Save to file
                saveToolStripMenuItem_Click(Me, New EventArgs)
            Else
                ' and create new file
                Vocab = New List(Of Vocab_Data)
                Txb_Explanations.Text = String.Empty
                ClearForm()
            End If
            ' and create new file
            Vocab = New List(Of Vocab_Data)
            ' The new list gets the blank entry that the boxes are saved into, and the path of the
            ' file before is dropped, so the next save asks where to write.
            currentVocab = New Vocab_Data()
            Vocab.Add(currentVocab)
            currentFilePath = Nothing
            ClearForm()
            Txb_Explanations.Text = String.Empty
        End If
    End Sub
#End Region

#Region "OpenpigoroVocab"
    ' open file
    Private Sub openStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Answering Yes only saves. The open dialog does not follow, so the user must choose Open
        ' again.
        If dirtyForm Then
            ' if file not save ,allowed to save and save file
            If MessageBox.Show(Me, "You have not saved the file .pio; would you like to save before exiting?", "Save File .pio", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                saveToolStripMenuItem_Click(Me, New EventArgs)
            Else
                Open()
            End If
        Else
            Open()
        End If
    End Sub
    ' Open file .pio
    Public Sub Open()
        Dim ofdNewDialog As New OpenFileDialog()
        ofdNewDialog.Title = "Open PIO Document"
        ofdNewDialog.Filter = "PIO Documents (*.pio)|*.pio"

        ' Cancelling leaves the list, the path and the title untouched.
        If ofdNewDialog.ShowDialog() = DialogResult.Cancel Then
            Exit Sub
        End If

        ' The path and title change before the file is read. An empty file still replaces Vocab,
        ' while currentVocab, the fields and the buttons keep their previous state.
        currentFilePath = ofdNewDialog.FileName 'set file path
        Label_filename.Text = ofdNewDialog.SafeFileName '  get file name
        Me.Text = "File Name : " & Label_filename.Text ' Set file title

        If String.IsNullOrEmpty(currentFilePath) Then Exit Sub 'If the file path is empty, stop
        If Not File.Exists(currentFilePath) Then Exit Sub 'If the file does not exist, stop

        Vocab = FileSerializer.Deserialize(currentFilePath)  'Deserialize the file = open file
        If Vocab.Count <> 0 Then
            currentPosition = 0
            currentVocab = Vocab.ElementAt(0) ' first entry
            LoadCurrentVocab() ' load present file
            dirtyForm = False 'ฟอร์มยังไม่ถูกเปลี่ยนแปลง
            RibbonBar6.Enabled = True
            Button_Next.Enabled = True
            Button_Back.Enabled = True
            Button_Frist.Enabled = True
            Button_Last.Enabled = True
            Button_AddNewVocab.Enabled = True

            Button_ShowDataVocab_Click(Me, New EventArgs) ' show all data ListBox
        End If
    End Sub

#End Region

#Region "SavedpigoroVocab"
    ' Saved File
    Private Sub saveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copying the text boxes into currentVocab first keeps the latest edits in what is
        ' serialized.
        SaveCurrentVocab()
        ' New Path
        If String.IsNullOrEmpty(currentFilePath) Then
            ' The dialog appears only while no path is set. Once a file is opened or saved, this
            ' overwrites it without asking.
            Dim svdDialog As New SaveFileDialog()
            Try
                'Define where we want the file saved.
                svdDialog.Title = "Save PIO Document"
                svdDialog.Filter = "PIO Documents (*.pio)|*.pio"
                ' Cancelling, or any exception from the dialog, returns with nothing written and
                ' dirtyForm unchanged.
                If svdDialog.ShowDialog = DialogResult.Cancel Then
                    Exit Sub
                End If
            Catch
                Exit Sub
            End Try

            'Store the file name
            currentFilePath = svdDialog.FileName
        End If

        If String.IsNullOrEmpty(currentFilePath) Then
            MessageBox.Show("File path is not set.", "Save Error")
        Else
            ' Serialize
            FileSerializer.Serialize(currentFilePath, Vocab)
            MessageBox.Show("File " & currentFilePath & " saved.", "File Saved")
            dirtyForm = False 'Set dirty to false.
        End If
    End Sub

#End Region

#Region "SaveCurrentVocab and LoadCurrentVocab"
    ' save present file
    Private Sub SaveCurrentVocab()
        ' Fields are copied only when txt_Vocab has text. An entry with a blank vocab box keeps
        ' its old values even if other boxes were typed in. Picture is never copied here, only the
        ' five text fields.
        Button_Back.Enabled = True ' allowed back botton
        If Not String.IsNullOrEmpty(txt_Vocab.Text) Then
            Try
                ' Save data
                currentVocab.Vocab = txt_Vocab.Text
                currentVocab.Meaning = txb_Meaning.Text
                currentVocab.Explanations = Txb_Explanations.Text
                currentVocab.Word = txb_Word.Text
                currentVocab.Conversation = Textbox_Conversation.Text
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Error")
            End Try

            Button_Back.Enabled = True ' allowed back botton
        End If
    End Sub
    ''' <summary>
    ''' Each group has its own Try, so a failure in one still lets the others load.
    ''' </summary>
    Private Sub LoadCurrentVocab()
        ' read data
        Try
            txt_Vocab.Text = currentVocab.Vocab
            txb_Meaning.Text = currentVocab.Meaning
            Txb_Explanations.Text = currentVocab.Explanations
            Textbox_Conversation.Text = currentVocab.Conversation
        Catch
        End Try

        Try
            txb_Word.Text = currentVocab.Word
        Catch
        End Try

        Try
            ' Picture holds encoded image bytes. Missing or undecodable bytes leave the picture
            ' box empty.
            If Not currentVocab.Picture Is Nothing Then ' if not use default image
                Dim S As New System.IO.MemoryStream(currentVocab.Picture)
                Using img As Image = Image.FromStream(S)
                    PictureBox_picword.Image = New Bitmap(img)
                End Using
                S.Dispose()
            Else
                PictureBox_picword.Image = Nothing ' use default image
            End If
        Catch
            PictureBox_picword.Image = Nothing ' use default image 
        End Try
        '' check buttons Del
        If currentPosition <> 0 Or currentVocab.Vocab = String.Empty Then
            ' Delete stays disabled only for the first entry when its Vocab text is filled in.
            Button_Del.Enabled = True
        Else : Button_Del.Enabled = False
        End If
    End Sub

#End Region

#Region "tsbNavBack , tsbNavForward"
    ' backward file
    Private Sub tsbNavBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' save current file
        SaveCurrentVocab()
        ' At the first entry nothing moves, but the boxes are still copied into the current entry.
        If currentPosition = 0 Then
        Else
            currentPosition = currentPosition - 1 ' position = position -1
            currentVocab = Vocab(currentPosition) 'open file
            LoadCurrentVocab() 'load file
        End If
    End Sub
    ' Open next file
    Private Sub tsbNavForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveCurrentVocab() ' save current file
        ' At the last index nothing moves, but the boxes are still saved.
        If currentPosition >= Vocab.Count - 1 Then ' ถ้าตำเเหง่ปัจจุบัน np<ตำเเหง่สุดท้าย คือ ไม่ใช่ตำเเหง่สุดท้าย
        Else
            currentPosition = currentPosition + 1 'แล้ว ตำเเหง่ ปัจจุบัน + 1
            currentVocab = Vocab(currentPosition) ' เปิดไฟล์
            LoadCurrentVocab() ' โหลดไฟล์ 
        End If
    End Sub

#End Region

#Region "Flipping dirty bits on all currentVocab based forms"
    ' Check the status of the form
    Private Sub txt_Vocab_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Vocab.KeyPress
        ' Only keystrokes in txt_Vocab and txb_Meaning mark the form dirty through these handlers.
        ' Text set by code does not.
        dirtyForm = True ' form changed
    End Sub

    Private Sub cboGender_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        dirtyForm = True ' form changed
    End Sub

    Private Sub txtLocation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txb_Meaning.KeyPress
        dirtyForm = True ' form changed
    End Sub

    Private Sub txtBehavior_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        dirtyForm = True ' form changed
    End Sub

    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs)
        dirtyForm = True ' form changed
    End Sub

    Private Sub dtpTime_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs)
        dirtyForm = True ' form changed
    End Sub

#End Region

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ' button openfile
    Private Sub Button_Openfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        openStripMenuItem2_Click(Me, New EventArgs)
    End Sub
    ' button newfile
    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        newToolStripMenuItem_Click(Me, New EventArgs)
        txt_Vocab.Focus()
    End Sub
    ' button newfile
    Private Sub Button_NewFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When the form is not dirty, newToolStripMenuItem_Click does nothing, so the list is
        ' replaced here while the text boxes keep their contents.
        newToolStripMenuItem_Click(Me, New EventArgs)
        Vocab = New List(Of Vocab_Data)
        currentVocab = New Vocab_Data()
        Vocab.Add(currentVocab)
        currentFilePath = Nothing
        txt_Vocab.Focus()
    End Sub
    ' Save to file .pio
    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copying the text boxes into currentVocab first keeps the latest edits in what is
        ' serialized. This always prompts for a path.
        SaveCurrentVocab()
        ' Save Dialog
        Dim svdDialog As New SaveFileDialog()

        Try
            'Define where we want the file saved.
            svdDialog.Title = "Save PIO Document"
            svdDialog.Filter = "PIO Documents (*.pio)|*.pio"
            If svdDialog.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
        Catch
            Exit Sub
        End Try

        'Store the file name
        currentFilePath = svdDialog.FileName

        If String.IsNullOrEmpty(currentFilePath) Then
        Else
            'Serialize to disk.
            FileSerializer.Serialize(currentFilePath, Vocab)
            MessageBox.Show("File " & currentFilePath & " saved.", "File Saved.")
            dirtyForm = False 'Set dirty to false.
        End If

    End Sub

    ' File Save
    Private Sub ButtonSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Copying the text boxes into currentVocab first keeps the latest edits in what is
        ' serialized. This always prompts for a path.
        SaveCurrentVocab()

        ' Saved Dialog
        Dim svdDialog As New SaveFileDialog()

        Try
            'Define where we want the file saved.
            svdDialog.Title = "Save PIO Document"
            svdDialog.Filter = "PIO Documents (*.pio)|*.pio"
            If svdDialog.ShowDialog = DialogResult.Cancel Then
                Exit Sub
            End If
        Catch
            Exit Sub
        End Try

        'Store the file name
        currentFilePath = svdDialog.FileName

        If String.IsNullOrEmpty(currentFilePath) Then
        Else
            ' serialize
            FileSerializer.Serialize(currentFilePath, Vocab)
            MessageBox.Show("File " & currentFilePath & " saved.", "File Saved.")
            dirtyForm = False 'Set dirty to false.
        End If

    End Sub

    Private Sub ButtonItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Save Dialog
        saveToolStripMenuItem_Click(Me, New EventArgs)
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Save Dialog
        saveToolStripMenuItem_Click(Me, New EventArgs)
    End Sub
    ' Show file previous
    Private Sub Button_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Back.Click
        ' Trimming first means SaveCurrentVocab stores text without leading or trailing spaces. Any
        ' exception, such as an out-of-range index or counter text that is not a number, is
        ' swallowed by the final Catch, and whatever state changes already ran are kept.
        Try
            txt_Vocab.Text = Trim(txt_Vocab.Text)
            txb_Meaning.Text = Trim(txb_Meaning.Text)
            txb_Word.Text = Trim(txb_Word.Text)
            Txb_Explanations.Text = Trim(Txb_Explanations.Text)
            Textbox_Conversation.Text = Trim(Textbox_Conversation.Text)
            Me.Refresh()

            Dim No As Integer
            Button_Next.Enabled = True 'allow next button
            If currentVocab.Vocab <> String.Empty And currentPosition = 0 Then ' if Position = 0 AND Vocab not empty
                Tool_No.Text = 1
                Button_Del.Enabled = False 'disabled del buttons
                Button_Next.Enabled = True 'allow next button
            Else
                If currentVocab.Vocab = String.Empty And currentVocab.Word = String.Empty And currentVocab.Meaning = String.Empty Then ' if Vocab,Word,meaning empty
                    Button_Del.Enabled = False 'disabled del buttons
                    ' Label_No's text is converted to an integer and used as the index base. For
                    ' example, "3" makes currentPosition 2 before the lookup.
                    No = (Label_No.Text)
                    currentPosition = No ' set position
                    currentPosition = currentPosition - 1 ' position = position -1
                    ' The counter text is converted to a number and back to text, so "4" becomes
                    ' "3".
                    Tool_No.Text -= 1 ' position - 1
                    currentVocab = Vocab(currentPosition) ' open file
                    LoadCurrentVocab() ' load file
                Else
                    Button_Del.Enabled = True ' not disabled del buttons
                End If
            End If

            ' An entry with empty Vocab, Word and Meaning is left without saving. A filled entry
            ' is saved before moving back one.
            If currentVocab.Vocab = String.Empty And currentVocab.Word = String.Empty And currentVocab.Meaning = String.Empty Then '  if Vocab,Word,meaning empty
                If Not currentPosition = 0 Then ' Position not 0
                    No = (Label_No.Text)
                    currentPosition = currentPosition - 1 ' position = position - 1
                    currentVocab = Vocab(currentPosition) ' open file
                    LoadCurrentVocab() ' load file
                End If
            Else
                SaveCurrentVocab() ' save current file
                If Not currentPosition = 0 Then ' if Position not 0
                    currentPosition = currentPosition - 1 ' position = position - 1
                    Tool_No.Text -= 1 ' Position = position - 1
                    currentVocab = Vocab(currentPosition) ' open file
                    LoadCurrentVocab() ' load file
                End If
            End If

            ' At index 0 with content, Back is disabled because there is nothing before it.
            If currentVocab.Vocab <> String.Empty And currentPosition = 0 Then ' if Position = 0 AND Vocab not empty
                Tool_No.Text = 1
                Button_Back.Enabled = False ' disabled back buttons
                Button_Del.Enabled = False ' disabled del buttons
                Button_Next.Enabled = True ' allow next button
            Else
                If currentVocab.Vocab = String.Empty And currentVocab.Word = String.Empty And currentVocab.Meaning = String.Empty Then ' if Vocab,Word,meaning empty
                    Button_Del.Enabled = False ' disabled del buttons
                Else
                    Button_Del.Enabled = True
                    Button_AddNewVocab.Enabled = True
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ' Show file next 
    Private Sub Button_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Next.Click
        ' Button states are set once before the move and again after it. Only the second set
        ' survives.
        Try
            txt_Vocab.Text = Trim(txt_Vocab.Text)
            txb_Meaning.Text = Trim(txb_Meaning.Text)
            txb_Word.Text = Trim(txb_Word.Text)
            Txb_Explanations.Text = Trim(Txb_Explanations.Text)
            Textbox_Conversation.Text = Trim(Textbox_Conversation.Text)

            If currentVocab.Vocab = String.Empty Then ' if Vocab empty
                Button_Del.Enabled = False ' disabled del buttons
                Button_Next.Enabled = False ' disabled next buttons
                PictureBox_picword.Image = Nothing ' not find picture
                Button_AddNewVocab.Enabled = False ' disabled AddNewVocab buttons
            Else
                Button_AddNewVocab.Enabled = True 'อนุญาตให้ใช้ปุ่ม
                Button_Next.Enabled = True ' allow next buttons
                Button_Del.Enabled = True
            End If
            Me.Refresh()

            SaveCurrentVocab() ' save current file
            ' No move happens at the last index, so Next then depends only on whether that entry
            ' has vocab text.
            If currentPosition < Vocab.Count - 1 Then '  if Position < Vocab.Count - 1
                Button_AddNewVocab.Enabled = True 'allow AddNewVocab buttons
                currentPosition = currentPosition + 1 ' position = position+ 1
                ' Under late conversion this adds numerically, so "3" becomes "4". Text that is
                ' not a number throws into the Catch.
                Tool_No.Text += 1 ' Position = Position+ 1
                currentVocab = Vocab(currentPosition) 'open file
                LoadCurrentVocab() ' load file
            End If

            If currentVocab.Vocab = String.Empty Then ' if Vocab empty
                Button_Del.Enabled = False ' disabled del buttons
                Button_Next.Enabled = False ' disabled next buttons
                PictureBox_picword.Image = Nothing ' not find picture
                Button_AddNewVocab.Enabled = False ' disabled AddNewVocab buttons
            Else
                Button_Next.Enabled = True ' allow next buttons
                Button_AddNewVocab.Enabled = True ' allow AddNewVocab buttons
                Button_Del.Enabled = True ' allow del buttons
            End If

        Catch ex As Exception
        End Try

    End Sub
    ' check buttons
    Sub VWM_empty()
        ' This compares the stored entry with the boxes to decide which buttons apply.
        If currentVocab.Vocab <> String.Empty And txt_Vocab.Text <> String.Empty Then ' Text not empty
            Button_Next.Enabled = True ' allowing next button
            Button_Back.Enabled = True ' allowing back button
        End If

        ' Add is enabled only when Vocab, Word and Meaning are typed and the current entry has not
        ' stored a Vocab yet.
        If txt_Vocab.Text <> String.Empty And txb_Word.Text <> String.Empty And txb_Meaning.Text <> String.Empty And currentVocab.Vocab = String.Empty Then ' Text not empty
            Button_Add.Enabled = True ' allowing add button
        Else
            If txt_Vocab.Text <> String.Empty And txb_Word.Text <> String.Empty And txb_Meaning.Text <> String.Empty And currentVocab.Vocab = String.Empty And currentPosition <> 0 Then ' if text written and position not 0
                Button_Back.Enabled = True ' allowing back button
            Else
                Button_Add.Enabled = False ' disabled add buttons
            End If
        End If

        ' Delete is enabled only for an entry whose Vocab, Word and Meaning are all stored.
        If currentVocab.Vocab <> String.Empty And currentVocab.Word <> String.Empty And currentVocab.Meaning <> String.Empty Then '  if not wrtting text 
            Button_Del.Enabled = True ' allowing del button
        Else
            Button_Del.Enabled = False ' disabled del buttons
        End If

        ' Delete stays enabled only while all three boxes match the stored entry; a difference in
        ' any one of them disables it.
        If currentVocab.Vocab <> txt_Vocab.Text And currentVocab.Word <> txb_Word.Text And currentVocab.Meaning <> txb_Meaning.Text Then '  if  wrtting text 
            Button_Del.Enabled = False  ' disabled del buttons
        Else
            If currentVocab.Vocab <> txt_Vocab.Text Then '  if not wrtting text 
                Button_Del.Enabled = False  ' disabled del buttons
            Else
                If currentVocab.Word <> txb_Word.Text Then '  if not wrtting text 
                    Button_Del.Enabled = False  ' disabled del buttons
                Else
                    If currentVocab.Meaning <> txb_Meaning.Text Then '  if not wrtting text 
                        Button_Del.Enabled = False  ' disabled del buttons
                    End If
                End If
            End If
        End If

    End Sub
    ' add listview vocab
    Private Sub Button_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Add.Click

        Dim DW As New Form_DataWord(Vocab)
        DW.Close()

        txt_Vocab.Text = Trim(txt_Vocab.Text)
        txb_Meaning.Text = Trim(txb_Meaning.Text)
        txb_Word.Text = Trim(txb_Word.Text)
        Txb_Explanations.Text = Trim(Txb_Explanations.Text)
        Textbox_Conversation.Text = Trim(Textbox_Conversation.Text)

        ' This runs before SaveCurrentVocab, so it compares the boxes with the values stored before
        ' this click.
        VWM_empty() ' check buttons vocab
        ' If txt_Vocab is empty nothing is copied, and the previous entry stays as it was while a
        ' new one is still appended.
        SaveCurrentVocab() ' save formfile

        Button_Back.Enabled = True ' allowing back button
        ' The new entry is created before ClearForm and appended at the end of the list, not after
        ' currentPosition; the position then moves to it.
        currentVocab = New Vocab_Data() 'create new file
        ClearForm() 'clear textbox
        Vocab.Add(currentVocab) ' add new file
        currentPosition = Vocab.Count - 1
        PictureBox_picword.Image = Nothing

        txt_Vocab.Focus() ' focus textbox
        dirtyForm = True ' no saved
        ' With a blank entry and empty boxes, this leaves Add and Delete disabled until the user
        ' types again.
        VWM_empty() ' check buttons vocab
        ' Both counters go up numerically, for example "2" becomes "3".
        Label_No.Text += 1
        Tool_No.Text += 1
        Button_Frist.Enabled = True 'allow firts button
        Button_Last.Enabled = True ' allow last button
        Button_AddNewVocab.Enabled = True ' allowing AddNewVocab button

    End Sub

End Class
