' Shows a list of scores in a small window that the user drags by its body, list or panel,
' collapses and hides, and restyles through a settings menu. The three mouse handlers share the
' poi field: a press stores the grab point, moves shift the form by the distance from it, and a
' release clears it. The settings controls start hidden on load and are shown or hidden together
' by the show-menu check box. Closing shrinks the form and then lets Timer1 hide it on its next
' tick.
Imports System.Windows.Forms

Public Class Form_Score

    'Fucntion move form with mouse
    Private poi As New System.Drawing.Point
    Private Sub Score_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim X, Y As Integer 'Position of Start form to center screen
        ' Centres by halving the leftover screen space, e.g. a 1920-wide screen and a 400-wide
        ' form give X = (1920 - 400) / 2 = 760.
        X = Math.Round((Screen.GetBounds(Me).Width - Me.Width) / 2)
        Y = Math.Round((Screen.GetBounds(Me).Height - Me.Height) / 2)
        Me.SetBounds(X, Y, Me.Width, Me.Height, BoundsSpecified.Location)
        ' This replaces the centred Y with 0, so the form opens centred horizontally against the
        ' top edge of the screen.
        Me.Location = New Point((X), 0)

        'Hide control when start form 
        Slider1.Hide()
        CheckBoxTopForm.Hide()
        Color_BackgroundList.Hide()
        Color_GroundBorder.Hide()
        ColorPickerButton3.Hide()
        Bt_ClearList.Hide()
    End Sub

    'Function move form with mouse
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, ListBox1_score.MouseMove, PanelEx1.MouseMove
        ' A press at exactly (0,0) stores Point.Empty and so starts no drag.
        If Not (Me.poi = Point.Empty) Then
            ' Moves the form by how far the pointer has moved from the grab point, e.g. grabbed at
            ' (10,5) and now at (14,5) moves the form 4 pixels right.
            Dim p As System.Drawing.Point = New System.Drawing.Point(Me.Location.X + e.X - poi.X, Me.Location.Y + e.Y - poi.Y)
            Me.Location = New Point(p)
        End If
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, ListBox1_score.MouseDown, PanelEx1.MouseDown
        ' MouseMove compares against this point to tell how far the pointer has travelled.
        poi = New Point(e.X, e.Y)
    End Sub
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, PanelEx1.MouseUp, ListBox1_score.MouseUp
        ' Resetting to the sentinel stops MouseMove from dragging the form.
        poi = Point.Empty
    End Sub

    'Show and hide from
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The handler acts only while the button reads "Close"; any other text leaves the form as
        ' it is.
        If Button1.Text = "Close" Then
            ' Shrinks one pixel per pass until the height is 18, e.g. 300 pixels tall takes 282
            ' passes. Hiding is left to Timer1, which is started inside the loop.
            Do Until Me.Height = 18
                Me.Height = Me.Height - 1
                Button1.Text = "Close"
                Timer1.Start()
            Loop
        End If
    End Sub
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        Button1.ForeColor = System.Drawing.Color.Red
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.ForeColor = System.Drawing.Color.Gray
    End Sub

    'Change color Form
    Private Sub Color_GroundBorder_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color_GroundBorder.SelectedColorChanged
        ' The border colour sets both the form's back colour and the panel's first background
        ' colour, so the two always match.
        Me.BackColor = Color_GroundBorder.SelectedColor
        PanelEx1.Style.BackColor1.Color = Color_GroundBorder.SelectedColor

    End Sub
    Private Sub Color_BackgroundList_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color_BackgroundList.SelectedColorChanged
        ListBox1_score.BackColor = Color_BackgroundList.SelectedColor
    End Sub
    Private Sub ColorPickerButton3_SelectedColorChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ColorPickerButton3.SelectedColorChanged
        ListBox1_score.ForeColor = ColorPickerButton3.SelectedColor
    End Sub

    'Function form top other form
    Private Sub CheckBoxTopForm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTopForm.CheckedChanged
        ' Indeterminate counts as checked, so only Unchecked takes the form off top-most.
        Select Case CheckBoxTopForm.CheckState
            Case CheckState.Checked, CheckState.Indeterminate
                Me.TopMost = True
            Case Else
                Me.TopMost = False
        End Select
    End Sub

    'Function change transparent form
    Private Sub Slider1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slider1.ValueChanged
        ' Only multiples of ten from 10 to 100 change the opacity, on a non-linear scale (e.g. 30
        ' gives 0.4 and 70 gives 0.75). Any other value leaves Opacity as it was.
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

    'Timer show/hide from
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Timer1 is stopped here, so Hide runs only once per close.
        Timer1.Stop()
        Me.Hide()
    End Sub

    'Function show/hide Panel menu on Score
    Private Sub CheckBox_ShowMenu_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_ShowMenu.CheckedChanged
        ' These six controls are the same set that Score_Load hides at startup.
        If CheckBox_ShowMenu.Checked = True Then
            Slider1.Show()
            CheckBoxTopForm.Show()
            Color_BackgroundList.Show()
            Color_GroundBorder.Show()
            ColorPickerButton3.Show()
            Bt_ClearList.Show()

        Else
            Slider1.Hide()
            CheckBoxTopForm.Hide()
            Color_BackgroundList.Hide()
            Color_GroundBorder.Hide()
            ColorPickerButton3.Hide()
            Bt_ClearList.Hide()
        End If
    End Sub

    'Function Clear list score
    Private Sub Bt_ClearList_Click(sender As System.Object, e As System.EventArgs) Handles Bt_ClearList.Click, ToolStrip_ClearList.Click
        ' Handles both the menu button and the toolstrip item, so both empty the whole list.
        ListBox1_score.Items.Clear()
    End Sub

    'Function show tooltip
    Private Sub ListBox1_score_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1_score.SelectedIndexChanged
        ' Uses the selected entry as the list's tooltip text. The hover handler below sets the
        ' same text again.
        ToolTip1.SetToolTip(ListBox1_score, ListBox1_score.SelectedItem)
    End Sub
    Private Sub ListBox1_score_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1_score.MouseHover
        ToolTip1.SetToolTip(ListBox1_score, ListBox1_score.SelectedItem)
    End Sub


    Private Sub PanelEx1_Click(sender As System.Object, e As System.EventArgs) Handles PanelEx1.Click

    End Sub
End Class
