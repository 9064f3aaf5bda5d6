' Shows a draggable welcome window that loads a remote banner image and scrolls a sponsor label.
' While it is open, the main DortazaVocab form is dimmed and disabled. Double-clicking the banner
' or clicking Button1 closes it, re-enables DortazaVocab and restores full opacity on it and the
' other forms. If the banner fails to load, the catch path restores the main form and closes this
' window. The mouse handlers share poi, which mouse-down sets and mouse-up clears.
Imports System.Data.OleDb
Partial Public Class Welcome
    ''' <summary>
    ''' Grab point in the pressed control's coordinates; Point.Empty means no drag, so a press at
    ''' exactly (0,0) starts none.
    ''' </summary>
    Dim poi As Point = Point.Empty

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
        AddHandler PictureBox1.MouseDown, AddressOf Form1_MouseDown
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PictureBox1.MouseMove
        If poi <> Point.Empty Then
            ' Shifts the form by the cursor's offset from the grab point: a form at (100,100)
            ' grabbed at (10,10) with the cursor now at (15,12) moves to (105,102).
            Dim point As Point = New Point((Me.Location.X + e.X) - poi.X, _
               (Me.Location.Y + e.Y) - poi.Y)
            Me.Location = point
        End If
    End Sub
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, PictureBox1.MouseUp
        poi = Point.Empty
    End Sub
    Private Sub FormWelcome_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NotifyIcon1.ShowBalloonTip(2000, " Dortaza Vocab News  ", " V 1.0.3", ToolTipIcon.Info)

        DortazaVocab.Opacity = 0.3
        DortazaVocab.Enabled = False
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Load blocks until the image arrives or throws, so the slide timer starts only after
            ' a successful load.
            PictureBox1.Load("http://dortaza.example/images/banners/banner.jpg")
            Timer_labelTextSlide.Start()
            Me.Cursor = Cursors.Arrow


        Catch ex As Exception
            ' Any failure undoes the dimming set above so the main form stays usable.
            DortazaVocab.Enabled = True
            DortazaVocab.Opacity = 1
            Me.Close()
            DortazaVocab.Show()
            DortazaVocab.Height = 500
            DortazaVocab.WindowState = FormWindowState.Normal


        End Try



    End Sub

    Private Sub PictureBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.DoubleClick, Button1.Click
        Me.Close()
        DortazaVocab.Enabled = True
        Form_Conversation.Opacity = 1
        Form_Explanations.Opacity = 1
        Form_Meaning.Opacity = 1
        Form_Picture.Opacity = 1
        Form_Score.Opacity = 1
        Form_Vocab.Opacity = 1
        Form_Word.Opacity = 1
        DortazaVocab.Opacity = 1
        DortazaVocab.WindowState = FormWindowState.Normal

    End Sub

    Private Sub Timer_labelTextSlide_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_labelTextSlide.Tick
        ' Rotates the text one character left on each tick: "abcd" becomes "bcda".
        lb_sponser2.Text = Mid(lb_sponser2.Text, 2, Len(lb_sponser2.Text)) & _
        Mid(lb_sponser2.Text, 1, 1)


    End Sub

    Private Sub lb_sponser2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb_sponser2.Click
        System.Diagnostics.Process.Start("http://dortaza.example")

    End Sub


    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        NotifyIcon1.ShowBalloonTip(2000, " Dortaza Vocab News.  ", " V 1.0.3", ToolTipIcon.Info)

    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.ForeColor = Color.Black

    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        Button1.ForeColor = Color.Red

    End Sub
End Class
