' Provides a draggable window where the user edits text in TextBox1, styles it with font and
' colour dialogs or colour pickers, and hears it read aloud through the SAPI speech engine.
' Double-clicking a selection sends it to the Google translate client, and the result lands in the
' hidden Label1, which is mirrored into the visible Label2. Dragging relies on the poi field being
' set on mouse down, used on mouse move, and reset on mouse up. Doy holds a late-bound speech
' object that is recreated on each speak call.
Imports Microsoft.VisualBasic
Imports System.Runtime.InteropServices
Imports Google.API.Translate
Imports DevComponents
Public Class Form_Conversation
    ''' <summary>
    ''' Mouse-down position in client coordinates while a drag is in progress; Point.Empty means no
    ''' drag.
    ''' </summary>
    Dim poi As Point = Point.Empty
    ''' <summary>
    ''' Late-bound (Object) holder for the SAPI voice, so rate and speak are resolved at run time.
    ''' </summary>
    Dim Doy

    Public Sub New()
        InitializeComponent()
        ' Wired by hand instead of through Handles; this sets poi, which MouseMove needs before it
        ' moves anything.
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles Me.MouseMove
        ' Checks if the control (Form) is being dragged.
        If poi <> Point.Empty Then

            ' Computes the point where the window is suppose to be now.
            Dim newPoint As Point = New Point(Me.Location.X + e.X - poi.X, _
            Me.Location.Y + e.Y - poi.Y)

            ' Performs the actual movement of the window.
            Me.Location = newPoint

        End If
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles Me.MouseUp

        ' Resets the initial point to empty.
        poi = Point.Empty

    End Sub
    Private Sub Conversation_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Hide()
    End Sub
    Private Sub Conversation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Starts with the customisation pickers, the top-most checkbox and Label1 hidden;
    ''' CheckBox_ShowMenu reveals all but Label1.
    ''' </summary>
    Private Sub Conversation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ColorPicker_GroundBorder.Hide()
        ColorPickerBackground.Hide()
        ColorPicker_FontColor.Hide()
        CheckBox_TopForm.Hide()
        Label1.Hide()

    End Sub
    Private Sub ToolStrip_FontChang_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_FontChang.Click
        FontDialog1.ShowDialog()
        ' Applies FontDialog1.Font whatever the dialog returns, so on cancel it reapplies the
        ' dialog's current font.
        TextBox1.Font = FontDialog1.Font
    End Sub
    Private Sub ToolStrip_FontColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_FontColor.Click
        If ColorDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.ForeColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub ToolStrip_BackgroundColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_BackgroundColor.Click
        If ColorDialog2.ShowDialog() = DialogResult.OK Then
            TextBox1.BackColor = ColorDialog2.Color
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Toggles between two fixed widths, 400 when checked and 366 otherwise.
    ''' </summary>
    Private Sub CheckBox_Width_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Width.CheckedChanged
        If CheckBox_Width.Checked Then
            Me.Width = 400

        Else
            Me.Width = 366

        End If

    End Sub

    Private Sub ColorPicker_GroundBorder_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPicker_GroundBorder.SelectedColorChanged
        ' Unqualified BackColor is the form's own background, so the border area around the
        ' textbox changes colour.
        BackColor = (ColorPicker_GroundBorder.SelectedColor)
    End Sub

    Private Sub ColorPickerBackground_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerBackground.SelectedColorChanged
        TextBox1.BackColor = (ColorPickerBackground.SelectedColor)
    End Sub
    Private Sub ColorPicker_FontColor_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPicker_FontColor.SelectedColorChanged
        TextBox1.ForeColor = (ColorPicker_FontColor.SelectedColor)

    End Sub

    ''' <summary>
    ''' Label2 and the picker group take turns in the same view: showing the pickers hides Label2,
    ''' and hiding them shows it again.
    ''' </summary>
    Private Sub CheckBox_ShowMenu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_ShowMenu.CheckedChanged
        If CheckBox_ShowMenu.Checked Then
            ColorPicker_GroundBorder.Show()
            ColorPickerBackground.Show()
            ColorPicker_FontColor.Show()
            CheckBox_TopForm.Show()
            Label2.Hide()
        Else
            ColorPicker_GroundBorder.Hide()
            ColorPickerBackground.Hide()
            ColorPicker_FontColor.Hide()
            CheckBox_TopForm.Hide()
            Label2.Show()
        End If

    End Sub

    Private Sub CheckBox_TopForm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_TopForm.CheckedChanged


        ' CheckState converts to Boolean, so both Checked and Indeterminate make the form top-most
        ' and only Unchecked clears it.
        If CheckBox_TopForm.CheckState Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If


    End Sub
    ''' <summary>
    ''' SAPI Speak with no flags returns only after speech ends, so the wait cursor stays up for the
    ''' whole reading. A rate of 0 is the voice's default speed.
    ''' </summary>
    Sub voic_word()


        Me.Cursor = Cursors.WaitCursor
        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = 0
        Doy.speak(TextBox1.Text)
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub ToolStrip_VocabListenAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_VocabListenAll.Click

        voic_word()

    End Sub

    ''' <summary>
    ''' Same steps as voic_word, but only the selection is read; an empty selection gives nothing to
    ''' speak.
    ''' </summary>
    Private Sub ToolStrip_VocabListenSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_VocabListenSelect.Click
        Me.Cursor = Cursors.WaitCursor
        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = 0
        Doy.speak(TextBox1.SelectedText)
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Label1 stays hidden, so translations set on it reach the user only through this copy into
    ''' Label2.
    ''' </summary>
    Private Sub Label1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        Label2.Text = Label1.Text
    End Sub

    Private Sub TextBox1_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Me.Cursor = Cursors.WaitCursor
            ' Runs only when there is a selection, so a click on empty text neither translates nor
            ' speaks.
            If Not String.IsNullOrEmpty(TextBox1.SelectedText) Then
                Dim objTranslator As TranslateClient = New TranslateClient("")
                Label1.Text = objTranslator.TranslateAndDetect(TextBox1.SelectedText, "th", "")

                Me.Cursor = Cursors.WaitCursor
                Doy = CreateObject("SAPI.spvoice")
                Doy.rate = 0
                Doy.speak(TextBox1.SelectedText)
                Me.Cursor = Cursors.Arrow
            End If
        Catch ex As Exception
            ' Any failure from translation or speech plays the bundled sound, shows an error box
            ' and restores the arrow cursor.
            My.Computer.Audio.Play(My.Resources.whoods, AudioPlayMode.Background)
            System.Windows.Forms.MessageBox.Show("  ต้องทำการเชื่อมชื่ออินเตอร์เน็ตก่อนแปล ::: หรืออาจเลือกเป็นเพราะเลือกไม่ถูกตำแหน่ง", "เกิดข้อผิดพลาด ไม่เชื่อมต่ออินเตอร์เน็ต ::: หรือคุณเลือกไม่ถูกต้อง", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub ToolStrip_DelAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_DelAll.Click
        TextBox1.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Restores the normal cursor whenever the pointer rests on the form.
    ''' </summary>
    Private Sub Conversation_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' A double-click selects a word first, so that word is translated toward "th" and spoken. Its
    ''' Label1 result shows up in Label2.
    ''' </summary>
    Private Sub TextBox1_DoubleClick_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.DoubleClick
        Try
            Me.Cursor = Cursors.WaitCursor
            If Not String.IsNullOrEmpty(TextBox1.SelectedText) Then
                Dim objTranslator As TranslateClient = New TranslateClient("")
                Label1.Text = objTranslator.TranslateAndDetect(TextBox1.SelectedText, "th", "")

                Me.Cursor = Cursors.WaitCursor
                Doy = CreateObject("SAPI.spvoice")
                Doy.rate = 0
                Doy.speak(TextBox1.SelectedText)
                Me.Cursor = Cursors.Arrow
            End If
        Catch ex As Exception
            ' On error this plays the sound and resets the cursor but shows no message box.
            My.Computer.Audio.Play(My.Resources.whoods, AudioPlayMode.Background)

            Me.Cursor = Cursors.Arrow


        End Try
    End Sub
End Class
