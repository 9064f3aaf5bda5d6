Imports System.Drawing.Image
Imports System.Media

Partial Public Class Form_VocabCreate
    Inherits System.Windows.Forms.Form

    'ลากไฟล์รูปมาลงในภาพ
    Private Sub pb_DragDrop(ByVal sender As Object, ByVal e As DragEventArgs) Handles PictureBox_picword.DragDrop
        Try
            ' Only the first dropped file is used; any others in the same drop are ignored. The
            ' FileDrop data arrives as an array of path strings, so element 0 is the first path.
            Dim s As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), System.Array).GetValue(0).ToString
            ' The file is read once; as Button_AddPicture_Click does, the entry keeps its bytes and
            ' path and the picture is decoded from those bytes.
            Dim imagebytes As Byte() = System.IO.File.ReadAllBytes(s)
            PictureBox_picword.Image = System.Drawing.Image.FromStream(New System.IO.MemoryStream(imagebytes))
            currentVocab.Picture = imagebytes
            currentVocab.PictureName = s
            dirtyForm = True
        Catch ex As Exception
            ' Any failure to load the first file lands here: a non-image file, a missing file or
            ' an unreadable path. Only a generic message is shown, and the picture keeps its
            ' previous image.
            MessageBox.Show("Error")
        End Try
    End Sub
    'ลากอยู่
    Private Sub pb_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles PictureBox_picword.DragEnter
        ' Only file drops get an effect. Text or other data leaves the effect at None, so the drop
        ' is refused and pb_DragDrop never sees data without a FileDrop array.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' Copy tells the source the file is read, not moved, so the original stays where it
            ' was.
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

End Class
