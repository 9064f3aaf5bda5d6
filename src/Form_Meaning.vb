' Shows a meaning text in a borderless-style popup that the user drags, restyles and hears spoken
' aloud. Dragging works through the poi field: MouseDown records the press point, MouseMove shifts
' the form while poi is set, and MouseUp clears it. The styling controls start hidden at Load and
' appear only while CheckBoxX2 is checked. Clicking the label or the listen menu item passes
' lb_Meaning.Text to a SAPI voice, and Button1 shrinks the form before Timer1 hides it.
Imports GoogleTranslateAPI
Imports system.Drawing
Imports System.Drawing.Drawing2D


Public Class Form_Meaning

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here with AddHandler, unlike the other events, which use Handles
        ' clauses.
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub

    ''' <summary>
    ''' Point.Empty means no drag is in progress, so a press exactly at client point (0,0) does not
    ''' start a drag.
    ''' </summary>
    Dim poi As Point = Point.Empty
    Private Sub Form1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If Not poi = Point.Empty Then
            ' Moves the form by the cursor's offset from the press point; pressing at (10,5) and
            ' moving to (15,8) shifts the form 5 right and 3 down.
            Me.Location = New Point(Me.Location.X + e.X - poi.X, Me.Location.Y + e.Y - poi.Y)
        End If
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        poi = Point.Empty
    End Sub

    Private Sub Form_Meaning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ColorPicker_GroundBorder.Hide()
        ColorPickerButton1.Hide()
        ColorPickerButton2.Hide()
        ColorPickerButton4.Hide()
        CheckBoxX1.Hide()
        Slider1.Hide()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Button1.Text = "X" Then

            ' Reduces the height one pixel per pass until it equals 25, calling Timer1.Start on
            ' every pass; the Elapsed handler below then hides the form.
            Do Until Me.Height = 25
                Me.Height -= 1
                Button1.Text = "X"
                Timer1.Start()
            Loop
        End If
    End Sub

    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        ' CheckState is used as a Boolean, so both Checked and Indeterminate make the form
        ' topmost.
        If CheckBoxX1.CheckState Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    Private Sub Slider1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged


        ' Only multiples of 10 from 10 to 100 change the opacity, and other slider values leave it
        ' as it was; for example, 70 gives 0.75.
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

    Private Sub ColorPicker_GroundBorder_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPicker_GroundBorder.SelectedColorChanged
        ' Each colour handler also sets its own picker's ForeColor to the chosen colour, so the
        ' picker displays its current choice.
        Me.BackColor = ColorPicker_GroundBorder.SelectedColor
        ColorPicker_GroundBorder.ForeColor = ColorPicker_GroundBorder.SelectedColor
    End Sub

    Private Sub ColorPickerButton1_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton1.SelectedColorChanged
        lb_Meaning.ForeColor = ColorPickerButton1.SelectedColor
        ColorPickerButton1.ForeColor = ColorPickerButton1.SelectedColor
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Me.Hide()
    End Sub

    Private Sub CheckBoxX2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX2.CheckedChanged
        If CheckBoxX2.Checked = True Then
            ColorPicker_GroundBorder.Show()
            ColorPickerButton1.Show()
            ColorPickerButton2.Show()
            ColorPickerButton4.Show()
            CheckBoxX1.Show()
            Slider1.Show()
        Else
            ColorPickerButton2.Hide()

            ColorPickerButton4.Hide()
            ColorPicker_GroundBorder.Hide()
            ColorPickerButton1.Hide()
            CheckBoxX1.Hide()
            Slider1.Hide()
        End If
    End Sub

    Private Sub CheckBoxX3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX3.CheckedChanged
        If CheckBoxX3.Checked = True Then
            Me.Width = 516
        Else
            Me.Width = 380
        End If
    End Sub

    Private Sub ToolStrip_Sort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStrip_Sort.SelectedIndexChanged
        ' Matches the selected item's text against three fixed strings for left, right and centre
        ' alignment; any other text leaves the alignment unchanged.
        If ToolStrip_Sort.Text = "ชิดซ้าย" Then
            lb_Meaning.TextAlign = ContentAlignment.MiddleLeft
        ElseIf ToolStrip_Sort.Text = "ชิดขวา" Then
            lb_Meaning.TextAlign = ContentAlignment.MiddleRight
        ElseIf ToolStrip_Sort.Text = "กึ่งกลาง" Then
            lb_Meaning.TextAlign = ContentAlignment.MiddleCenter
        End If
    End Sub

    Private Sub ToolStrip_FontChang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_FontChang.Click
        FontDialog1.ShowDialog()
        ' The font is applied whatever ShowDialog returns, so a cancelled dialog reapplies the
        ' dialog's current font.
        Me.lb_Meaning.Font = Me.FontDialog1.Font
    End Sub



    ''' <summary>
    ''' Holds the most recent late-bound SAPI voice object; each call to voic_word replaces it.
    ''' </summary>
    Dim Doy
    ''' <summary>
    ''' Shows a wait cursor while the voice speaks the label text at rate 0. Any exception is
    ''' swallowed, and Finally restores the arrow cursor either way.
    ''' </summary>
    Sub voic_word()
        Try
            '*** SAPI ***
            Me.Cursor = Cursors.WaitCursor
            Doy = CreateObject("SAPI.spvoice")
            Doy.rate = 0
            Doy.speak(lb_Meaning.Text)
        Catch ex As Exception

        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub

    Private Sub lb_Meaning_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_Meaning.Click
        voic_word()
    End Sub

    Private Sub ColorPickerButton2_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton2.SelectedColorChanged
        ' ColorPickerButton2 and ColorPickerButton4 set the GroupPanel1 style's BackColor and
        ' BackColor2 respectively.
        GroupPanel1.Style.BackColor = ColorPickerButton2.SelectedColor
        ColorPickerButton2.ForeColor = ColorPickerButton2.SelectedColor
    End Sub

    Private Sub ColorPickerButton4_SelectedColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ColorPickerButton4.SelectedColorChanged
        GroupPanel1.Style.BackColor2 = ColorPickerButton4.SelectedColor
        ColorPickerButton4.ForeColor = ColorPickerButton4.SelectedColor
    End Sub

    Private Sub ToolStrip_VocabListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_VocabListen.Click
        voic_word()
    End Sub
End Class
