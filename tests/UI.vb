Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: reach a form's private members, raise its events as Windows Forms does, and work
''' the modal dialogs that the program's handlers open.
''' </summary>
Friend Module UI
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Private Function FindField(type As Type, name As String) As FieldInfo
        While type.GetField(name, Flags) Is Nothing
            type = type.BaseType
        End While
        Return type.GetField(name, Flags)
    End Function

    Function GetField(Of T)(obj As Object, name As String) As T
        Return CType(FindField(obj.GetType(), name).GetValue(obj), T)
    End Function

    Sub SetField(obj As Object, name As String, value As Object)
        FindField(obj.GetType(), name).SetValue(obj, value)
    End Sub

    Function CallPrivate(obj As Object, name As String, ParamArray args() As Object) As Object
        Return obj.GetType().GetMethod(name, Flags).Invoke(obj, args)
    End Function

    ''' <summary>
    ''' Raises a control's event through its protected On... method, so the Handles clauses run.
    ''' </summary>
    Sub Raise(ctrl As Control, eventName As String, args As EventArgs)
        GetType(Control).GetMethod("On" & eventName, Flags, Nothing, New Type() {args.GetType()}, Nothing).Invoke(ctrl, New Object() {args})
    End Sub

    Sub Click(ctrl As Control)
        Raise(ctrl, "Click", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Mouse event args for the centre of map tile (x, y): 8 px a tile after one tile of border.
    ''' </summary>
    Function AtTile(x As Integer, y As Integer, Optional button As MouseButtons = MouseButtons.Left) As MouseEventArgs
        Return New MouseEventArgs(button, 1, (x + 1) * 8 + 4, (y + 1) * 8 + 4, 0)
    End Function

    Sub Drag(map As Control, fromX As Integer, fromY As Integer, toX As Integer, toY As Integer)
        Raise(map, "MouseDown", AtTile(fromX, fromY))
        Raise(map, "MouseMove", AtTile(toX, toY))
        Raise(map, "MouseUp", AtTile(toX, toY))
    End Sub

    ''' <summary>
    ''' Runs action on the first visible form of type T that matches, once one is open: a timer on
    ''' this thread keeps looking while a modal loop runs.
    ''' </summary>
    Sub WhenShown(Of T As Form)(action As Action(Of T), Optional match As Func(Of T, Boolean) = Nothing)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim f As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso (match Is Nothing OrElse match(x)))
                If f Is Nothing Then Exit Sub
                timer.Stop()
                timer.Dispose()
                action(f)
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the next message box (MsgBox) with the button of the given text. The returned
    ''' function gives the box's message once it was answered.
    ''' </summary>
    Function AnswerMessageBox(buttonText As String) As Func(Of String)
        Dim message As String = Nothing
        WhenShown(Of Form)(
            Sub(box)
                message = GetField(Of String)(box, "msgbox_text")
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = buttonText).PerformClick()
            End Sub,
            Function(f) f.GetType().Name = "MessageBoxForm")
        Return Function() message
    End Function

    ''' <summary>
    ''' Answers the next file dialog: types the path into its file name box and presses Open or
    ''' Save.
    ''' </summary>
    Sub AnswerFileDialog(path As String)
        WhenShown(Of Form)(
            Sub(dlg)
                Dim fileDialog As Object = GetField(Of Object)(dlg, "owner")
                GetField(Of ComboBox)(fileDialog, "fileNameComboBox").Text = path
                GetField(Of Button)(fileDialog, "openSaveButton").PerformClick()
            End Sub,
            Function(f) f.GetType().Name = "DialogForm")
    End Sub

    ''' <summary>
    ''' The main window, shown past its splash, after File > New SaveData; sd is the save data it
    ''' opened.
    ''' </summary>
    Function NewSaveData(ByRef sd As SaveData, Optional main As FormMain = Nothing) As FormMain
        If main Is Nothing Then main = New FormMain
        WhenShown(Of FormSplash)(Sub(splash) splash.Close())
        main.Show()
        main.NewSaveDataToolStripMenuItem.PerformClick()
        sd = GetField(Of SaveData)(main, "CurSaveData")
        Return main
    End Function

    ''' <summary>
    ''' Slot #1 or #2 > New... through its dialog, with the given name and starting map.
    ''' </summary>
    Sub NewSlot(main As FormMain, slot As Integer, name As String, Optional map As Integer = 0)
        WhenShown(Of FormNewSlot)(Sub(f)
                                      f.TextBoxName.Text = name
                                      f.ComboBoxStartingMap.SelectedIndex = map
                                      f.ButtonOK.PerformClick()
                                  End Sub)
        If slot = 1 Then main.Slot1NewToolStripMenuItem.PerformClick() Else main.Slot2NewToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' The save data window that FormMain opened.
    ''' </summary>
    Function Child(main As FormMain) As FormSaveData
        Return CType(main.MdiChildren(0), FormSaveData)
    End Function

    ''' <summary>
    ''' A new file name in the temporary folder, with the given extension.
    ''' </summary>
    Function TempPath(ext As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ext)
    End Function

    ''' <summary>
    ''' Lets queued messages and timers run for the given time.
    ''' </summary>
    Sub Pump(milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
