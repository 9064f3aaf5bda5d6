' A movable picture window that shows and speaks the current vocabulary entry. Its tooltip, and
' sometimes its title, are rebuilt from three DortazaVocab labels when the picture box loads, is
' clicked, or changes margin, padding or parent. Clicking the picture or the listen button speaks
' the word through a SAPI voice. Dragging works through poi: MouseDown stores the grab point,
' MouseMove shifts the form by the offset, and MouseUp clears it.
Partial Public Class Form_Picture
    ''' <summary>
    ''' Point.Empty means no drag is under way, so a press at exactly (0,0) in the client area does
    ''' not start a drag.
    ''' </summary>
    Private poi As Point = Point.Empty
    ''' <summary>
    ''' Late-bound SAPI voice object, created anew on each call to voic_word.
    ''' </summary>
    Private Sam As Object

    Public Sub New()
        InitializeComponent()
        ' MouseDown is wired here, while MouseMove and MouseUp use Handles clauses.
        AddHandler Me.MouseDown, AddressOf Form1_MouseDown
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' e.X and e.Y are client coordinates, so the same grab point stays under the cursor. For
        ' example, a form at (100,100) grabbed at (10,10), with the mouse now at (15,12), moves to
        ' (105,102).
        If poi <> Point.Empty Then
            Dim secretLocation As New Point( _
            Me.Location.X + e.X - poi.X, Me.Location.Y + e.Y - poi.Y)
            Me.Location = secretLocation
        End If
    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        poi = e.Location
    End Sub

    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        poi = Point.Empty
    End Sub


    Private Sub ShowPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tooltip reads the word, the vocabulary label and the meaning, joined by single
        ' spaces.
        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)

        Me.TextBox1.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
    End Sub


    Sub voic_word()
        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)

        Me.Cursor = Cursors.WaitCursor

        Sam = CreateObject("SAPI.spvoice")
        ' SAPI rates run from -10 to 10, and 0 is the normal speaking speed.
        Sam.rate = 0
        ' Speak with no flags blocks until speech ends, so the wait cursor stays up for the whole
        ' word. The spoken text comes from Form_Vocab.lb_Vocab, not from the DortazaVocab labels.
        Sam.speak(Form_Vocab.lb_Vocab.Text)
        Me.Cursor = Cursors.Arrow
    End Sub

   
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)

        ' voic_word sets the same tooltip again before speaking.
        voic_word()
    End Sub

    Private Sub PictureBox1_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles PictureBox1.LoadCompleted

        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)


    End Sub

    Private Sub PictureBox1_MarginChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.MarginChanged
        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)

        ' Only margin and padding changes also copy the entry into the window title.
        Me.Text = DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text
    End Sub

    Private Sub PictureBox1_ParentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.ParentChanged

        Me.ToolTip1.SetToolTip(Me.PictureBox1, DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text)

    End Sub

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ToolStrip_VocabSpell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_VocabSpell.Click
        ' Spelling is done by DortazaVocab, not by this form's voice object.
        DortazaVocab.VocabSpell_Listen()

    End Sub

    Private Sub ToolStrip_VoicListen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_VoicListen.Click
        voic_word()
    End Sub

    Private Sub PictureBox1_PaddingChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.PaddingChanged
        Me.Text = DortazaVocab.lbVocab.Text & " " & DortazaVocab.lbWord.Text & " " & DortazaVocab.lbMeaning.Text

    End Sub
End Class
