''' <summary>
''' A small floating text window that the user can drag by any point on the form, fold away, and
''' restyle. The drag handlers share poi: MouseDown records the grab point, MouseMove shifts the
''' form only while poi is not Point.Empty, and MouseUp clears it. The close button shrinks the form
''' to a 25-pixel strip and starts Timer1, whose tick then hides it. A checkbox shows or hides the
''' styling controls, and the toolbar can change the font, clear the text, or read text4 aloud
''' through the SAPI voice COM object.
''' </summary>
Public Class Form_Explanations
    ''' <summary>
    ''' Grab point in form client coordinates; Point.Empty means no drag is in progress.
    ''' </summary>
    Private poi As Point = Point.Empty
    ''' <summary>
    ''' Late-bound SAPI voice, replaced by a new instance on each speak click.
    ''' </summary>
    Private Doy As Object
    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here rather than with Handles; without it poi stays empty and
        ' dragging does nothing.
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If (Not poi = Point.Empty) Then
            ' e is relative to the form, so adding the cursor's offset from the grab point keeps
            ' that point under the cursor, e.g. grab (10,5), cursor (14,5), form at (100,100)
            ' moves to (104,100).
            Location = New Point(Location.X + e.X - poi.X, Location.Y + e.Y - poi.Y)
        End If
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        poi = Point.Empty
    End Sub
    ''' <summary>
    ''' Timer1 is started only by folding; its first tick stops it and hides the form.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Timer1.Stop()
        Me.Hide()
    End Sub
    Private Sub ButtonColse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonColse.Click
        If ButtonColse.Text = "X" Then
            ' The height shrinks one pixel per pass inside the click handler. Timer1.Start runs on
            ' every pass, and the hide comes on a later tick.
            Do Until Me.Height = 25
                Me.Height = Me.Height - 1
                ButtonColse.Text = "X"
                Me.Timer1.Start()
            Loop
        End If
    End Sub
    Private Sub Slider1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged
        ' Only multiples of 10 from 10 to 100 change opacity, and not in even steps: 70 gives 0.75
        ' while 60 gives 0.7. Any other value, including 0, leaves opacity as it was.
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
    Private Sub ColorPicker_GroundBorder_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_GroundBorder.SelectedColorChanged
        Me.BackColor = ColorPicker_GroundBorder.SelectedColor
    End Sub
    Private Sub ColorPicker_FontColor_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_FontColor.SelectedColorChanged
        text4.ForeColor = ColorPicker_FontColor.SelectedColor
    End Sub
    Private Sub CheckBoxX1_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_TopForm.MouseHover
        Me.CheckBox_TopForm.ForeColor = Color.Red
    End Sub
    Private Sub CheckBoxX1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_TopForm.MouseLeave
        Me.CheckBox_TopForm.ForeColor = Color.White
    End Sub
    Private Sub CheckBox_TopForm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_TopForm.CheckedChanged
        ' Indeterminate counts as checked, so only Unchecked turns TopMost off.
        If (Not Me.CheckBox_TopForm.CheckState = CheckState.Unchecked) Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub
    Private Sub Form_Explanations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The styling controls start hidden and appear only while CheckBox_ShowMenu is checked.
        Me.ColorPicker_GroundBorder.Hide()
        Me.ColorPicker_FontColor.Hide()
        Me.CheckBox_TopForm.Hide()
        Me.Slider1.Hide()
        Me.TextBox1.Focus()
    End Sub
    Private Sub CheckBox_ShowMenu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_ShowMenu.CheckedChanged
        If Me.CheckBox_ShowMenu.Checked Then
            Me.ColorPicker_GroundBorder.Show()
            Me.ColorPicker_FontColor.Show()
            Me.CheckBox_TopForm.Show()
            Me.Slider1.Show()
        Else
            Me.ColorPicker_GroundBorder.Hide()
            Me.ColorPicker_FontColor.Hide()
            Me.CheckBox_TopForm.Hide()
            Me.Slider1.Hide()
        End If

    End Sub
    Private Sub ToolStripFontChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFontChang.Click
        ' The dialog result is not checked, so on Cancel text4 still receives whatever font the
        ' dialog already held.
        FontDialog1.ShowDialog()
        text4.Font = FontDialog1.Font
    End Sub
    Private Sub ColorPickerButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPicker_FontColor.Click
        ' Reapplies the picker's colour on click even when SelectedColorChanged did not fire.
        Me.text4.ForeColor = ColorPicker_FontColor.SelectedColor
    End Sub
    Private Sub ToolStrip_VoicListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_VoicListen.Click
        Me.Cursor = Cursors.WaitCursor
        ' Rate 0 is SAPI's normal speed, and Speak with default flags runs synchronously, so the
        ' form stays blocked under the wait cursor until speech ends.
        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = 0
        Doy.speak(text4.Text)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub ToolStrip_SelectListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_SelectListen.Click
        Me.Cursor = Cursors.WaitCursor
        ' Same steps as the full-text handler, but only text4's current selection is spoken.
        Doy = CreateObject("SAPI.spvoice")
        Doy.rate = 0
        Doy.speak(text4.SelectedText)
        Me.Cursor = Cursors.Arrow
    End Sub
    Private Sub ToolStripDeleatText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripDeleatText.Click
        text4.Text = String.Empty
    End Sub
End Class
