Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the GUI tests: the window, shown as the program shows it, and a temporary folder, both
''' removed after each test; helpers that use the window's controls by name as a user would.
''' </summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Protected ReadOnly Window As New File_Renamer.Rename_Files()
    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Window.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

    ''' <summary>A control of the window, or an item of its status bar, by name.</summary>
    Protected Function Find(name As String) As Object
        If Window.Controls.ContainsKey(name) Then Return Window.Controls(name)
        Return CType(Window.Controls("StatusStrip1"), StatusStrip).Items(name)
    End Function

    Protected Function Names(list As String) As List(Of String)
        Return CType(Find(list), ListBox).Items.Cast(Of String)().ToList()
    End Function

    ''' <summary>The folder's file names, sorted, without the log files.</summary>
    Protected Function FilesOnDisk() As List(Of String)
        Return IO.Directory.GetFiles(Folder).Select(Function(f) IO.Path.GetFileName(f)).Where(Function(f) Not f.StartsWith("changed names log")).OrderBy(Function(f) f).ToList()
    End Function

    ''' <summary>Chooses the folder through Select Folder: the dialog opens on it and is answered OK.</summary>
    Protected Sub SelectFolder()
        Dim browser As Object = Window.GetType().GetProperty("FolderBrowser", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Window)
        CType(browser, FolderBrowserDialog).SelectedPath = Folder
        Click("select_folder_btn", "OK")
    End Sub

    ''' <summary>Makes empty files of these names in the folder.</summary>
    Protected Sub MakeFiles(ParamArray files() As String)
        For Each name As String In files
            IO.File.WriteAllText(IO.Path.Combine(Folder, name), "")
        Next
    End Sub

    ''' <summary>Makes the files, loads them all and moves them one by one, in this order, to "Files to rename".</summary>
    Protected Sub LoadToRename(ParamArray files() As String)
        MakeFiles(files)
        SelectFolder()
        Find("all_types_chkbox").Checked = True
        Click("load_files_btn")
        Dim list As ListBox = Find("original_list")
        For Each name As String In files
            list.SetSelected(list.Items.IndexOf(name), True)
            Click("in_btn")
        Next
    End Sub

    ''' <summary>Focuses the box, selects its text and types the keys, each through the box's own key handling.</summary>
    Protected Sub Type(box As String, keys As String)
        Dim target As TextBox = Find(box)
        target.Focus()
        target.SelectAll()
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each key As Char In keys
            wndProc.Invoke(target, New Object() {Message.Create(target.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the button and answers each modal dialog that opens with the button whose text is
    ''' the next answer; a dialog beyond the answers is closed. Returns what each dialog showed.
    ''' </summary>
    Protected Function Click(button As String, ParamArray answers() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms
                    If Not dialog.Modal OrElse Not dialog.Visible OrElse answered.Contains(dialog) Then Continue For
                    answered.Add(dialog)
                    Dim prompt As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    shown.Add(If(prompt Is Nothing, dialog.Text, CStr(prompt.GetValue(dialog))))
                    Dim answer As Button = dialog.Controls.OfType(Of Button)().FirstOrDefault(Function(b) shown.Count <= answers.Length AndAlso b.Text = answers(shown.Count - 1))
                    If answer Is Nothing Then dialog.Close() Else answer.PerformClick()
                    Exit For
                Next
            End Sub
        timer.Start()
        Find(button).PerformClick()
        timer.Dispose()
        Application.DoEvents()
        Return shown
    End Function
End Class
