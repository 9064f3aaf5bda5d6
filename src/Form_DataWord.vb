''' <summary>
''' Shows a list of vocabulary records in a grid, mirrors the selected row into three tool-strip
''' items and can speak words through the Windows SAPI voice. The constructor binds the list to the
''' grid, and Load shows the record count and file name in the title. Clicks, key presses and cell
''' edits all go through VWM to copy the current row's first three cells into the tool strip.
''' Because VWM sets the first tool-strip item's text, its TextChanged handler speaks the word
''' whenever CheckBox1 is checked. Closing the form re-enables Form_VocabCreate.
''' </summary>
Public Class Form_DataWord

    ''' <summary>
    ''' Late-bound holder for the SAPI voice object, replaced by a new object each time a word is
    ''' spoken.
    ''' </summary>
    Dim Doy_Sound
    Private birds As List(Of Vocab_Data)
    Private currentBird As Vocab_Data
    Private currentFilePath As String
    Private currentPosition As Integer
    Private dirtyForm As Boolean

    Public Sub New(ByVal bd As List(Of Vocab_Data))

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The grid shows the caller's list object itself as its data source.
        DataVocabGridView.DataSource = bd
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Closing goes through the FormClosing handler below, so Form_VocabCreate is re-enabled on
        ' this path too.
        Me.Close()
    End Sub

    Private Sub ShowDataWord_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Form_VocabCreate is used through its default instance, so this re-enables that shared
        ' form, not a new copy.
        Form_VocabCreate.Enabled = True
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub DataVocabGridView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataVocabGridView.Click
        Me.Refresh()

    End Sub

    Private Sub dataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Me.Refresh()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
        DataVocabGridView.Refresh()
    End Sub

    Private Sub ShowDataWord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The count is the grid's row count minus one, so a grid with 11 rows shows 10.
        Label1.Text = DataVocabGridView.RowCount - 1
        ' Must run after Label1 is set, since the title repeats that count, e.g. "File Name ::
        ' words.txt :: 10" when the source form's label holds "words.txt".
        Me.Text = "File Name :: " & Form_VocabCreate.Label_filename.Text & " :: " & Label1.Text

    End Sub

    Private Sub ToolStripShowVocab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripShowVocab.Click
        ' Joins the first three cells of the selected row with two spaces each.
        MsgBox(DataVocabGridView.CurrentRow.Cells(0).Value & "  " & DataVocabGridView.CurrentRow.Cells(1).Value & "  " & DataVocabGridView.CurrentRow.Cells(2).Value)
    End Sub

    ''' <summary>
    ''' Copies cells 0, 1 and 2 of the current row into the vocab, word and meaning items; any
    ''' change to the vocab item's text can start speech through ToolStrip_vocab_TextChanged.
    ''' </summary>
    Sub VWM()
        ToolStrip_vocab.Text = DataVocabGridView.CurrentRow.Cells(0).Value
        ToolStrip_word.Text = DataVocabGridView.CurrentRow.Cells(1).Value
        ToolStrip_meaning.Text = DataVocabGridView.CurrentRow.Cells(2).Value
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllHeaders
    End Sub

    Private Sub RadioButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.Click
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.ColumnHeader
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllHeaders
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
    End Sub

    Private Sub RadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.Click
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' Each radio button pairs a column sizing mode with a row sizing mode; this one sizes both
        ' to fit all cells, headers included.
        DataVocabGridView.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataVocabGridView.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells
    End Sub


    ''' <summary>
    ''' A click on cell content also raises CellClick, so VWM runs from both handlers for one click.
    ''' </summary>
    Private Sub DataVocabGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataVocabGridView.CellContentDoubleClick, DataVocabGridView.CellContentClick

        ToolTip1.SetToolTip(DataVocabGridView, DataVocabGridView.CurrentRow.Cells(0).Value + " " + DataVocabGridView.CurrentRow.Cells(1).Value + " " + DataVocabGridView.CurrentRow.Cells(2).Value)

        Label5.Text = DataVocabGridView.CurrentRow.Cells(0).Value

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor


        ' The word is spoken without checking CheckBox1; if the box is checked and VWM then
        ' changes the vocab item, the word can be spoken a second time.
        Doy_Sound = CreateObject("SAPI.spvoice")
        ' Speak is called with no flags, which makes SAPI speak synchronously, so the wait cursor
        ' stays up until speech ends.
        Doy_Sound.speak(Label5.Text)

        Me.Cursor = System.Windows.Forms.Cursors.Arrow

        VWM()
    End Sub

    Private Sub DataVocabGridView_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataVocabGridView.CellClick


        ToolTip1.SetToolTip(DataVocabGridView, DataVocabGridView.CurrentRow.Cells(0).Value + " " + DataVocabGridView.CurrentRow.Cells(1).Value + " " + DataVocabGridView.CurrentRow.Cells(2).Value)

        VWM()
    End Sub

    Private Sub DataVocabGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataVocabGridView.CellValueChanged
        VWM()
    End Sub

    Private Sub DataVocabGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataVocabGridView.KeyDown
        ' Running VWM on both key down and key up keeps the tool strip in step when arrow keys
        ' move the current row.
        VWM()
    End Sub

    Private Sub DataVocabGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataVocabGridView.KeyUp
        VWM()
    End Sub

    Private Sub ToolStrip_vocab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStrip_vocab.TextChanged
        ' Speech here depends on CheckBox1, so row changes from clicks, keys or edits are spoken
        ' only while it is checked.
        If CheckBox1.Checked Then
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Doy_Sound = CreateObject("SAPI.spvoice")
            Doy_Sound.speak(ToolStrip_vocab.Text)
            Me.Cursor = System.Windows.Forms.Cursors.Arrow
        End If

    End Sub
End Class
