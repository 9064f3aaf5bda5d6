Imports System.Linq
Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a UI thread of its own, as the program's windows run: the program's default
''' form instances (My.Forms) belong to a thread, so every test starts from new windows. It also
''' answers the modal windows (message boxes, file dialogs) that the program opens as a person would.
''' </summary>
Public Module Ui

    Public ReadOnly Messages As New List(Of String)
    Private answering As System.Windows.Forms.Timer

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        answering = Nothing
        Dim t As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        Try : f.Dispose() : Catch : End Try
                    Next
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException(failure.Message & vbLf & failure.StackTrace)
    End Sub

    ''' <summary>Lets the window system and the program's timers run for a while.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>
    ''' From now on, each modal window that opens is answered: a message box is recorded in
    ''' Messages and closed with its first button (or the button whose text is given), a file dialog
    ''' gets the path typed into its name box and is confirmed, another dialog (font, colour) is
    ''' closed with its OK button (or the button given). A later call takes over from this one.
    ''' </summary>
    Public Sub Answer(Optional ByVal path As String = Nothing, Optional ByVal button As String = Nothing)
        If answering IsNot Nothing Then answering.Stop()
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        answering = timer
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If Not f.Visible OrElse Not f.Modal Then Continue For
                    Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If text IsNot Nothing Then
                        Messages.Add(f.Text & "|" & CStr(text.GetValue(f)))
                        Dim buttons = All(f).OfType(Of Button)().Where(Function(b) b.Visible).ToList()
                        Dim pick = buttons.FirstOrDefault(Function(b) button IsNot Nothing AndAlso b.Text.Replace("&", "") = button)
                        If pick Is Nothing Then pick = buttons.First()
                        pick.PerformClick()
                    Else
                        Dim name = All(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType() Is GetType(ComboBox))
                        If name IsNot Nothing Then name.Text = path
                        Dim names = If(name IsNot Nothing, {"Open", "Save"}, {If(button, "OK")})
                        All(f).OfType(Of Button)().First(Function(b) names.Contains(b.Text.Replace("&", ""))).PerformClick()
                    End If
                Next
            End Sub
        timer.Start()
    End Sub

    Private Function All(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(All(x)))
    End Function

    ''' <summary>
    ''' Raises an event on a control or menu item as the window system does, through its protected
    ''' On... method (OnClick, OnKeyDown, OnMouseDown ...) or WndProc.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal e As Object = Nothing)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Right-clicks a box as the window system does (WM_CONTEXTMENU) and returns the menu that opens.</summary>
    Public Function RightClick(ByVal box As Control) As ContextMenuStrip
        ' Mono gives a text box a menu of its own (Control.context_menu), which would open instead and wait for a click.
        Assert.Null(Ui.Field(box, "context_menu"))
        Dim p As Point = box.PointToScreen(New Point(5, 5))
        Raise(box, "WndProc", Message.Create(box.Handle, &H7B, box.Handle, New IntPtr((p.Y << 16) Or p.X)))
        Assert.True(box.ContextMenuStrip.Visible)
        Return box.ContextMenuStrip
    End Function

    ''' <summary>Reads a Friend or Private member of one of the program's objects.</summary>
    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = target.GetType()
        Do While t IsNot Nothing
            Dim f = t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
            If f IsNot Nothing Then Return f.GetValue(target)
            t = t.BaseType
        Loop
        Throw New MissingFieldException(target.GetType().Name, name)
    End Function
End Module
