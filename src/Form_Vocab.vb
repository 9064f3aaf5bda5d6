''' <summary>
''' Displays a vocabulary label in a window that the user can drag by its body, restyle, and have
''' read aloud. A set of settings controls starts hidden on load, and CheckBox_ShowMenu shows or
''' hides them together. Those controls set the window and panel colours, the label colour, the
''' opacity and the topmost state. Clicking the label speaks its text through the SAPI voice.
''' Button1 collapses the window and starts Timer1, whose Elapsed handler hides it. The field poi
''' carries the drag state from mouse down through move to mouse up.
''' </summary>
Public Class Form_Vocab


    'ลากฟอร์ม
    Private poi As Point = Point.Empty
    ''' <summary>
    ''' Moves the form by how far the cursor has shifted from the grab point. For example, with the
    ''' form at (100,100) and a grab at (10,5), a move to (30,8) places the form at (120,103).
    ''' </summary>
    Private Sub Form1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        ' Point.Empty marks that no drag is in progress, so a press exactly at (0,0) does not
        ' start one.
        If poi <> Point.Empty Then
            Dim p As Point = New Point(Me.Location.X + e.X - poi.X, Me.Location.Y + e.Y - poi.Y)
            Me.Location = p
        End If
    End Sub

    ''' <summary>
    ''' Stores the cursor position inside the form as the grab offset.
    ''' </summary>
    Private Sub Form1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        poi = e.Location
    End Sub

    ''' <summary>
    ''' Clearing poi ends the drag, so later moves without a pressed button leave the form in place.
    ''' </summary>
    Private Sub Form1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        poi = Point.Empty

    End Sub

    ''' <summary>
    ''' Hides the six settings controls; CheckBox_ShowMenu later toggles exactly this set.
    ''' </summary>
    Private Sub Form_Vocab_Load(sender As Object, e As EventArgs) Handles Me.Load
        ColorPicker_GroundBorder.Hide()
        ColorPicker_FontColor.Hide()
        ColorPicker_GroundUnder.Hide()
        ColorPicker_GroundTop.Hide()
        CheckBox_TopMost.Hide()
        Slider1.Hide()

    End Sub
    ''' <summary>
    ''' Timer1 uses System.Timers events, and its only shown job is hiding the form after Button1
    ''' collapses it.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Me.Hide()
    End Sub


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "X" Then

            ' Shrinks the height one pixel per pass until it reaches 25, starting Timer1 on each
            ' pass.
            Do Until Me.Height = 25
                Me.Height = Me.Height - 1
                Button1.Text = "X"
                Me.Timer1.Start()
            Loop

        End If
    End Sub

    Private Sub CheckBox_TopMost_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_TopMost.CheckedChanged
        If CheckBox_TopMost.CheckState <> CheckState.Unchecked Then
            Me.TopMost = True
        Else
            Me.TopMost = False

        End If
    End Sub

    ''' <summary>
    ''' Only exact multiples of 10 from 10 to 100 change the opacity; any other slider value keeps
    ''' the current one. The scale is not linear: 70 gives 0.75, while 30 gives 0.4.
    ''' </summary>
    Private Sub Slider1_ValueChanged(sender As Object, e As EventArgs) Handles Slider1.ValueChanged
        If Slider1.Value = 100 Then
            Me.Opacity = 1
        ElseIf Slider1.Value = 90 Then
            Me.Opacity = 0.95
        ElseIf Slider1.Value = 80 Then
            Me.Opacity = 0.9
        ElseIf Slider1.Value = 70 Then
            Me.Opacity = 0.75
        ElseIf Slider1.Value = 60 Then
            Me.Opacity = 0.7
        ElseIf Slider1.Value = 50 Then
            Me.Opacity = 0.65
        ElseIf Slider1.Value = 40 Then
            Me.Opacity = 0.6
        ElseIf Slider1.Value = 30 Then
            Me.Opacity = 0.4
        ElseIf Slider1.Value = 20 Then
            Me.Opacity = 0.3
        ElseIf Slider1.Value = 10 Then
            Me.Opacity = 0.2

        End If
    End Sub

    Private Sub ColorPicker_GroundBorder_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorPicker_GroundBorder.SelectedColorChanged

        ' The border colour is the form's own BackColor, and the picker's ForeColor is set to the
        ' chosen colour as well.
        Me.BackColor = ColorPicker_GroundBorder.SelectedColor

        ColorPicker_GroundBorder.ForeColor = ColorPicker_GroundBorder.SelectedColor

    End Sub
    Private Sub ColorPicker_FontColor_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorPicker_FontColor.SelectedColorChanged
        lb_Vocab.ForeColor = ColorPicker_FontColor.SelectedColor

        ColorPicker_FontColor.ForeColor = ColorPicker_FontColor.SelectedColor

    End Sub


    Private Sub CheckBox_ShowMenu_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_ShowMenu.CheckedChanged
        If CheckBox_ShowMenu.Checked = True Then

            ColorPicker_GroundBorder.Show()
            ColorPicker_FontColor.Show()
            ColorPicker_GroundUnder.Show()
            ColorPicker_GroundTop.Show()
            CheckBox_TopMost.Show()
            Slider1.Show()

        Else
            ColorPicker_GroundUnder.Hide()
            ColorPicker_GroundTop.Hide()
            ColorPicker_GroundBorder.Hide()
            ColorPicker_FontColor.Hide()
            CheckBox_TopMost.Hide()
            Slider1.Hide()

        End If
    End Sub

    Private Sub CheckBox_Width_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Width.CheckedChanged
        If CheckBox_Width.Checked = True Then

            ' Toggles between two fixed widths, 516 when checked and 380 otherwise.
            Me.Width = 516

        Else

            Me.Width = 380
        End If
    End Sub

    Private Sub ToolStrip_Sort_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ToolStrip_Sort.SelectedIndexChanged
        ' Matches the selected item's text, mapping the three Thai labels to left, right and
        ' centre alignment; any other text leaves the alignment unchanged.
        If ToolStrip_Sort.Text = "ชิดซ้าย" Then
            lb_Vocab.TextAlign = ContentAlignment.MiddleLeft
        ElseIf ToolStrip_Sort.Text = "ชิดขวา" Then
            lb_Vocab.TextAlign = ContentAlignment.MiddleRight
        ElseIf ToolStrip_Sort.Text = "กึ่งกลาง" Then
            lb_Vocab.TextAlign = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub ToolStrip_FontChang_Click(sender As Object, e As EventArgs) Handles ToolStrip_FontChang.Click
        FontDialog1.ShowDialog()
        ' Applies the dialog's current Font once the dialog closes.
        lb_Vocab.Font = FontDialog1.Font
    End Sub
    Dim Doy
    ''' <summary>
    ''' Creates a new late-bound SAPI SpVoice on every call, sets the rate slightly below the
    ''' default of 0, and speaks the label text. Speaking blocks, so the wait cursor stays until the
    ''' speech ends.
    ''' </summary>
    Sub voic_word()
        Try
            With Me

                .Cursor = Cursors.WaitCursor
                Doy = CreateObject("SAPI.spvoice")
                Doy.rate = -1
                Doy.speak(lb_Vocab.Text)

            End With
        Catch ex As Exception
        Finally
            ' Errors are swallowed, and the arrow cursor is restored whether or not speaking
            ' succeeded.
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub lb_Vocab_Click(sender As Object, e As EventArgs)
        Call voic_word()
    End Sub

    Private Sub ToolStrip_VocabListen_Click(sender As Object, e As EventArgs) Handles ToolStrip_VocabListen.Click
        DortazaVocab.Vocab_Listen()

    End Sub


    Private Sub ToolStrip_VocabSpell_Click(sender As Object, e As EventArgs) Handles ToolStrip_VocabSpell.Click
        DortazaVocab.VocabSpell_Listen()

    End Sub

    Private Sub ColorPicker_GroundTop_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorPicker_GroundTop.SelectedColorChanged
        ' The top and bottom pickers set the two colours of GroupPanel1's background style.
        GroupPanel1.Style.BackColor = ColorPicker_GroundTop.SelectedColor

        ColorPicker_GroundTop.ForeColor = ColorPicker_GroundTop.SelectedColor

    End Sub

    Private Sub ColorPicker_GroundUnder_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorPicker_GroundUnder.SelectedColorChanged
        GroupPanel1.Style.BackColor2 = ColorPicker_GroundUnder.SelectedColor

        ColorPicker_GroundUnder.ForeColor = ColorPicker_GroundUnder.SelectedColor

    End Sub

    ''' <summary>
    ''' This handler is the one wired to lb_Vocab.Click, so clicking the label speaks it.
    ''' </summary>
    Private Sub lb_Vocab_Click_1(sender As Object, e As EventArgs) Handles lb_Vocab.Click
        Call voic_word()

    End Sub
End Class
