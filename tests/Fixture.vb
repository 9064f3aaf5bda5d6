Imports System.IO

''' <summary>
''' A .pio list written by the program's own FileSerializer, shaped as the editor saves one: three
''' entries (the second with a picture, the third a long word) and the blank entry that the editor
''' always keeps at the end.
''' </summary>
Public Module Fixture

    Public Function WriteList(Optional ByVal name As String = "list.pio") As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dortaza-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim file As String = Path.Combine(folder, name)
        dortaza.FileSerializer.Serialize(file, Entries())
        Return file
    End Function

    Public Function Entries() As List(Of dortaza.Vocab_Data)
        Dim picture As Byte()
        Using bmp As New Bitmap(4, 4), g As Graphics = Graphics.FromImage(bmp), ms As New MemoryStream()
            g.Clear(Color.SteelBlue)
            bmp.Save(ms, Imaging.ImageFormat.Png)
            picture = ms.ToArray()
        End Using
        Return New List(Of dortaza.Vocab_Data) From {
            New dortaza.Vocab_Data() With {.Vocab = "cat", .Word = "noun", .Meaning = "maew", .Explanations = "a small pet", .Conversation = "I have a cat."},
            New dortaza.Vocab_Data() With {.Vocab = "dog", .Word = "noun", .Meaning = "ma", .Explanations = "a loyal pet", .Conversation = "The dog runs.", .Picture = picture, .PictureName = "dog.png"},
            New dortaza.Vocab_Data() With {.Vocab = "extraordinarily", .Word = "adverb", .Meaning = "yang-mak", .Explanations = "very", .Conversation = "It was extraordinarily good."},
            New dortaza.Vocab_Data()}
    End Function

    ''' <summary>Shows the main window and opens a list in it through File > Open File.</summary>
    Public Function OpenMain() As dortaza.DortazaVocab
        Dim main = dortaza.My.MyProject.Forms.DortazaVocab
        main.Show()
        Ui.Pump()
        Ui.Answer(WriteList())
        main.ButtonItem18.RaiseClick()
        Ui.Pump()
        Return main
    End Function
End Module
