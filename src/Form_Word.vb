''' <summary>
''' Shows a word in la_Word on a window that can be dragged by its surface, restyled, and spoken
''' aloud. The mouse down, move and up handlers share poi to track a drag. The settings controls
''' start hidden on Load and are shown or hidden as a group by CheckBox_ShowMenu. Each picker, the
''' slider, the font dialog and the alignment combo writes straight to the form, la_Word or
''' GroupPanel1. Clicking the label speaks its text through a SAPI voice, and Button1 shrinks the
''' form before Timer1 hides it.
''' </summary>
Public Class Form_Word
    ''' <summary>
    ''' Holds the cursor position inside the form from the last mouse down, and Point.Empty means no
    ''' drag is in progress. A press exactly at (0,0) is therefore treated as no drag.
    ''' </summary>
    Dim poi As Point = Point.Empty

    Public Sub New()
        InitializeComponent()
        ' MouseDown is attached here rather than with Handles. Without this line poi is never set
        ' and MouseMove never moves the form.
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If Not poi = Point.Empty Then
            ' Shifts the form by how far the cursor has moved from the grab point. For example,
            ' with Location (100,50), poi (10,10) and e at (15,12), the new location is (105,52).
            Dim v As Point = New Point(Me.Location.X + e.X - poi.X, Me.Location.Y + e.Y - poi.Y)
            Me.Location = New Point(v)
        End If
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        poi = Point.Empty
    End Sub

    Private Sub Form_Word_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are the same six controls that CheckBox_ShowMenu shows and hides, so the settings
        ' only appear once that box is checked.
        ColorPicker_BorderBackground.Hide()
        ColorPicker_FontColor.Hide()
        ColorPicker_GroundTop.Hide()
        ColorPicker_GroundUnder.Hide()
        CheckBox_TopMost.Hide()
        Slider1.Hide()
    End Sub

    ''' <summary>
    ''' Only hides the form, so the instance and its settings stay alive.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Me.Hide()
    End Sub

    Private Sub Slider1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged
        ' Only exact multiples of 10 from 10 to 100 change Opacity; any other value, such as 0 or
        ' 55, leaves it as it was. The steps are uneven, for example 70 gives 0.75 and 30 gives
        ' 0.4.
        If Slider1.Value = 100 Then
            Opacity = 1
        ElseIf Slider1.Value = 90 Then
            Opacity = 0.95
        ElseIf Slider1.Value = 80 Then
            Opacity = 0.9

        ElseIf Slider1.Value = 70 Then
            Opacity = 0.75
        ElseIf Slider1.Value = 60 Then
            Opacity = 0.7
        ElseIf Slider1.Value = 50 Then
            Opacity = 0.65
        ElseIf Slider1.Value = 40 Then
            Opacity = 0.6
        ElseIf Slider1.Value = 30 Then
            Opacity = 0.4
        ElseIf Slider1.Value = 20 Then
            Opacity = 0.3
        ElseIf Slider1.Value = 10 Then
            Opacity = 0.2
        End If

    End Sub

    ''' <summary>
    ''' Handles the SelectedColorChanged event of the ColorPicker_BorderBackground control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub ColorPicker_BorderBackground_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_BorderBackground.SelectedColorChanged
        BackColor = ColorPicker_BorderBackground.SelectedColor
        ' Sets the picker's own ForeColor to the chosen color so the picker shows the current
        ' choice; the other three pickers do the same.
        ColorPicker_BorderBackground.ForeColor = ColorPicker_BorderBackground.SelectedColor
    End Sub

    ''' <summary>
    ''' Handles the SelectedColorChanged event of the ColorPicker_FontColor control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub ColorPicker_FontColor_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_FontColor.SelectedColorChanged
        la_Word.ForeColor = ColorPicker_FontColor.SelectedColor
        ColorPicker_FontColor.ForeColor = ColorPicker_FontColor.SelectedColor
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "X" Then
            ' When the caption is "X", the loop lowers the height one pixel at a time until it
            ' equals 25. The loop also starts Timer1, whose Elapsed handler then hides the form.
            While Me.Height <> 25
                Me.Height -= 1
                Button1.Text = "X"
                Timer1.Start()
            End While
        End If

    End Sub

    Private Sub CheckBox_TopMost_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_TopMost.CheckedChanged
        ' Any state other than Unchecked, including Indeterminate, makes the form stay on top.
        If CheckBox_TopMost.CheckState <> CheckState.Unchecked Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    Private Sub CheckBox_ShowMenu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_ShowMenu.CheckedChanged
        If CheckBox_ShowMenu.Checked = True Then
            ColorPicker_BorderBackground.Show()
            ColorPicker_FontColor.Show()
            ColorPicker_GroundTop.Show()
            ColorPicker_GroundUnder.Show()
            CheckBox_TopMost.Show()
            Slider1.Show()
        Else
            ColorPicker_GroundTop.Hide()
            ColorPicker_GroundUnder.Hide()
            ColorPicker_BorderBackground.Hide()
            ColorPicker_FontColor.Hide()
            CheckBox_TopMost.Hide()
            Slider1.Hide()
        End If
    End Sub

    Private Sub CheckBox_Width_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox_Width.CheckedChanged
        If CheckBox_Width.Checked = True Then
            ' Toggles between two fixed widths, 516 when checked and 380 otherwise.
            Me.Width = 516
        Else
            Me.Width = 380
        End If
    End Sub

    Private Sub ToolStripComboBox_SortText_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_SortText.SelectedIndexChanged
        ' Only these three item texts set an alignment, mapping to left, right and center in that
        ' order. Any other text leaves TextAlign unchanged.
        If ToolStripComboBox_SortText.Text = "ชิดซ้าย" Then
            la_Word.TextAlign = ContentAlignment.MiddleLeft

        ElseIf ToolStripComboBox_SortText.Text = "ชิดขวา" Then
            la_Word.TextAlign = ContentAlignment.MiddleRight
        ElseIf ToolStripComboBox_SortText.Text = "กึ่งกลาง" Then
            la_Word.TextAlign = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub ToolStripMenu_FontChang_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenu_FontChang.Click
        ' The result of ShowDialog is not checked, so FontDialog1.Font is applied to the label
        ' whether the dialog was confirmed or cancelled.
        FontDialog1.ShowDialog()
        la_Word.Font = FontDialog1.Font

    End Sub
    ''' <summary>
    ''' Declared with no type, so Doy is an Object and the calls made on it are late-bound.
    ''' </summary>
    Private Doy
    Sub voic_word()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' A new SAPI voice is created on every call. A rate of 0 is the default speaking
            ' speed, and Speak without flags blocks until the text has been read, so the wait
            ' cursor stays up meanwhile.
            Doy = CreateObject("SAPI.spvoice")
            Doy.rate = 0
            Doy.speak(la_Word.Text)
        Catch ex As Exception
        Finally
            ' Runs whether speech finished or threw, so the cursor always returns to the arrow;
            ' the empty Catch discards any error.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub
    Private Sub la_Word_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles la_Word.Click
        voic_word()
    End Sub

    Private Sub ToolStripMenu_VocabListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_VocabListen.Click
        DortazaVocab.Vocab_Listen()
    End Sub

    Private Sub ToolStripMenu_VocabSpell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenu_VocabSpell.Click
        DortazaVocab.VocabSpell_Listen()
    End Sub

    ''' <summary>
    ''' Handles the SelectedColorChanged event of the ColorPicker_GroundTop control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub ColorPicker_GroundTop_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPicker_GroundTop.SelectedColorChanged
        ' GroundTop sets the panel style's BackColor, while GroundUnder below sets BackColor2, so
        ' the two colors are set independently.
        GroupPanel1.Style.BackColor = ColorPicker_GroundTop.SelectedColor
        ColorPicker_GroundTop.ForeColor = ColorPicker_GroundTop.SelectedColor
    End Sub

    ''' <summary>
    ''' Handles the SelectedColorChanged event of the ColorPicker_GroundUnder control.
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="System.EventArgs" /> instance containing the event data.</param>
    Private Sub ColorPicker_GroundUnder_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_GroundUnder.SelectedColorChanged
        GroupPanel1.Style.BackColor2 = ColorPicker_GroundUnder.SelectedColor
        ColorPicker_GroundUnder.ForeColor = ColorPicker_GroundUnder.SelectedColor
    End Sub
End Class
