Imports System.Reflection

''' <summary>
''' Shared helpers of the GUI tests: the window shown as the program shows it, a temporary folder
''' of empty files, and clicks whose modal dialogs the test answers itself.
''' </summary>
Public Module Gui
    Public Function ShowWindow() As File_Renamer.Rename_Files
        Dim window As New File_Renamer.Rename_Files()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Public Function NewFolder(ParamArray names() As String) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        For Each name As String In names
            IO.File.WriteAllText(IO.Path.Combine(folder, name), "")
        Next
        Return folder
    End Function

    ''' <summary>
    ''' Chooses the folder through Select Folder: the dialog opens on it and is answered OK.
    ''' </summary>
    Public Sub SelectFolder(window As Form, folder As String)
        Dim browser As Object = window.GetType().GetProperty("FolderBrowser", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)
        CType(browser, FolderBrowserDialog).SelectedPath = folder
        ClickAnswering(window.Controls("select_folder_btn"), "OK")
    End Sub

    Public Function StatusText(window As Form, name As String) As String
        Return CType(window.Controls("StatusStrip1"), StatusStrip).Items(name).Text
    End Function

    Public Function Names(list As Object) As List(Of String)
        Return CType(list, ListBox).Items.Cast(Of String)().ToList()
    End Function

    ''' <summary>
    ''' Clicks the button and answers each modal dialog that opens with the button whose text is
    ''' the next answer; a dialog beyond the answers is closed. Returns what each dialog showed.
    ''' </summary>
    Public Function ClickAnswering(button As Object, ParamArray answers() As String) As List(Of String)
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
                    If shown.Count > answers.Length Then
                        dialog.Close()
                    Else
                        dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = answers(shown.Count - 1)).PerformClick()
                    End If
                    Exit For
                Next
            End Sub
        timer.Start()
        CType(button, Button).PerformClick()
        timer.Dispose()
        Application.DoEvents()
        Return shown
    End Function
End Module
