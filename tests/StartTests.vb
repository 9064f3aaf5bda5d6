Imports System.Reflection

Public Class StartTests

    ''' <summary>J1: the program's start makes the main window, which opens with its ribbon, typing box and slide menu.</summary>
    <Fact>
    Public Sub StartOpensMainWindowWithRibbonTypingBoxAndSlideMenu()
        Ui.Run(
            Sub()
                Dim app As New dortaza.My.MyApplication()
                ' The protected startup hook is reached by reflection, as the application
                ' framework would call it on start; it is expected to set MainForm.
                app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                Dim main = DirectCast(app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), dortaza.DortazaVocab)
                ' The created main form must be the thread's default instance, the same one the
                ' other tests reach through My.Forms.
                Assert.Same(dortaza.My.MyProject.Forms.DortazaVocab, main)
                main.Show()
                ' Pumping for the default 200 ms lets the shown window lay out before its parts
                ' are checked.
                Ui.Pump()
                Assert.True(main.RibbonControl1.Visible)
                Assert.True(main.TextBox1_Typing.Visible)
                Assert.True(main.GroupPanel_menuSlide.Visible)
                Assert.Equal(500, main.Height)
            End Sub)
    End Sub
End Class
