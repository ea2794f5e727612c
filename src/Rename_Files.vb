''' <summary>
''' A Windows Forms window that batch-renames the files of one chosen folder. The user picks a
''' folder, loads its file names (all of them, or those matching the checked extension groups) into
''' original_list, and moves the chosen names into preview_new_name_list. A radio button picks one
''' of four naming rules and stores it in filter_number. rename_by_choice builds new_file_names, one
''' entry per name and in the same order as preview_new_name_list. preview_new_names shows the old
''' and new pairs, and rename_files_btn_Click runs that preview again, asks for confirmation,
''' renames the files in list order and writes a log into the same folder.
''' </summary>
Public Class Rename_Files
    ''' <summary>
    ''' Printed in the log header that log writes.
    ''' </summary>
    Const version As String = "1.0"
    ''' <summary>
    ''' Extensions are lower case with a leading dot because get_file_list_by_type compares them
    ''' against the end of the lowercased file name.
    ''' </summary>
    Dim picture_types() As String = {".bmp", ".gif", ".jpg", ".png", ".jpeg"}
    Dim audio_types() As String = {".mp3", ".wav"}
    Dim video_types() As String = {".avi", ".mpg", ".mp4", ".mkv", ".flv", ".m4v"}
    Dim subtitle_types() As String = {".sub", ".srt"}

    ''' <summary>
    ''' Holds 0 until a radio button is checked, then 1 to 4. rename_by_choice refuses to build
    ''' names while it is still 0.
    ''' </summary>
    Dim filter_number As Byte = 0
    ''' <summary>
    ''' One flag per hint box, in this order: new_name_box_1, replace_text_box_2, this_text_box_2,
    ''' add_text_box_3. Each flag is cleared the first time its box gets focus.
    ''' </summary>
    Dim text_box_first_use() As Boolean = {True, True, True, True}
    ''' <summary>
    ''' Filled only by a successful rename_by_choice. Entry k is the new name for item k of
    ''' preview_new_name_list, so the list must not change between building the names and renaming.
    ''' </summary>
    Dim new_file_names() As String
    Dim preview_str As String = ""
    ''' <summary>
    ''' Opened and closed inside log and used nowhere else.
    ''' </summary>
    Dim log_file As System.IO.StreamWriter


    Private Sub Rename_Files_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The Text of each number format list is later passed to Integer.ToString as a .NET format
        ' string, so "00" pads the counter to two digits.
        number_format_list_1.SelectedIndex = 1 ' select "00"
        number_format_list_2.SelectedIndex = 1 ' select "00"
        number_format_list_3.SelectedIndex = 1 ' select "00"
        ' rename_by_choice treats index 0 as "add at the start" and any other index as "add before
        ' the extension".
        direction_list_3.SelectedIndex = 0 ' select "Start"
        direction_list_4.SelectedIndex = 0 ' select "Start"
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged also fires on the button that is being unchecked. The Checked test lets
        ' only the newly chosen button update filter_number and the enabled controls.
        If RadioButton1.Checked Then
            filter_number = 1
            choice1(True)
            choice2(False)
            choice3(False)
            choice4(False)
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            filter_number = 2
            choice1(False)
            choice2(True)
            choice3(False)
            choice4(False)
        End If
    End Sub


    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            filter_number = 3
            choice1(False)
            choice2(False)
            choice3(True)
            choice4(False)
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked Then
            filter_number = 4
            choice1(False)
            choice2(False)
            choice3(False)
            choice4(True)
        End If
    End Sub

   
    ''' <summary>
    ''' Each choiceN enables or disables the input controls of rule N. Only the controls of the
    ''' chosen rule stay usable.
    ''' </summary>
    Sub choice1(ByRef b As Boolean)
        new_name_box_1.Enabled = b
        Label_1_1.Enabled = b
        number_format_list_1.Enabled = b
        Label_1_2.Enabled = b
    End Sub

    Sub choice2(ByVal b As Boolean)
        replace_text_box_2.Enabled = b
        Label_2_1.Enabled = b
        num_of_char_box_2.Enabled = b
        Label_2_2.Enabled = b
        Label_2_3.Enabled = b
        this_text_box_2.Enabled = b
        Label_2_4.Enabled = b
        Label_2_5.Enabled = b
        number_format_list_2.Enabled = b
    End Sub

    Sub choice3(ByVal b As Boolean)
        Label_3_1.Enabled = b
        add_text_box_3.Enabled = b
        Label_3_2.Enabled = b
        number_format_list_3.Enabled = b
        Label_3_3.Enabled = b
        direction_list_3.Enabled = b
        Label_3_4.Enabled = b
        Label_3_5.Enabled = b
    End Sub
    Sub choice4(ByRef b As Boolean)
        Label_4_1.Enabled = b
        num_of_char_box_4.Enabled = b
        Label_4_2.Enabled = b
        direction_list_4.Enabled = b
        Label_4_3.Enabled = b
    End Sub
   
    ''' <summary>
    ''' Adds to original_list each file name in the selected folder that ends with one of the given
    ''' extensions. The match is case-insensitive because only the file name is lowercased and the
    ''' extensions are already lower case.
    ''' </summary>
    Private Sub get_file_list_by_type(ByRef types() As String)
        Dim none_path_file_name As String
        Dim j As Integer
        For Each file_name As String In My.Computer.FileSystem.GetFiles(path_lbl.Text + "\")
            ' InStrRev gives the 1-based position of the last directory separator ("\" on Windows,
            ' "/" on Linux), which as a 0-based index is the first character after it. Example:
            ' "C:\a\b.txt" has its last "\" at 5, so Substring(5) gives "b.txt".
            none_path_file_name = file_name.Substring((InStrRev(file_name, IO.Path.DirectorySeparatorChar)))
            j = 0
            While j < types.Length
                ' Check extension
                If LCase(none_path_file_name).EndsWith(types(j)) Then
                    original_list.Items.Add(none_path_file_name)
                    ' Stops at the first matching extension, so one call adds a file at most once.
                    Exit While
                End If
                j += 1
            End While
        Next
    End Sub

   
    Private Sub load_files_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles load_files_btn.Click
        ' The rule buttons only become usable once a file list has been loaded.
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        ' The preview list is cleared as well, so no names from the previous folder are left to
        ' rename.
        original_list.Items.Clear() ' clear the list befor load all files, in case its not the first time.
        preview_new_name_list.Items.Clear()
        Try
            If all_types_chkbox.Checked Then
                ' With "all types" checked, every file in the folder is listed whatever its
                ' extension. GetFiles does not look into subfolders.
                For Each file_name As String In My.Computer.FileSystem.GetFiles(path_lbl.Text + "\")
                    original_list.Items.Add(file_name.Substring((InStrRev(file_name, IO.Path.DirectorySeparatorChar))))
                Next
            Else

                ' The groups are added in this fixed order, so original_list shows videos first,
                ' then subtitles, pictures and audio.
                If videos_chkbox.Checked Then
                    get_file_list_by_type(video_types)
                End If

                If subtitle_chkbox.Checked Then
                    get_file_list_by_type(subtitle_types)
                End If

                If pictures_chkbox.Checked Then
                    get_file_list_by_type(picture_types)
                End If

                If Audio_chkbox.Checked Then
                    get_file_list_by_type(audio_types)
                End If

            End If

            ' The Integer count is converted to text when it is assigned.
            original_files_status_lbl.Text = original_list.Items.Count
            rename_files_status_lbl.Text = preview_new_name_list.Items.Count
        Catch ex As Exception
            ' Any exception raised while listing, for example when the folder cannot be read,
            ' shows this same message.
            MsgBox("Select Folder First.")
        End Try
    End Sub

    Private Sub new_name_box1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles new_name_box_1.GotFocus
        ' Clears the box's starting text only on the first focus. After that, text the user typed
        ' is kept when the box gets focus again.
        If text_box_first_use(0) = True Then
            text_box_first_use(0) = False
            new_name_box_1.Text = ""
            new_name_box_1.ForeColor = Color.Black
        End If
    End Sub

    Private Sub replace_text_box2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles replace_text_box_2.GotFocus
        If text_box_first_use(1) = True Then
            text_box_first_use(1) = False
            replace_text_box_2.Text = ""
            replace_text_box_2.ForeColor = Color.Black
        End If
    End Sub

    Private Sub this_text_box2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles this_text_box_2.GotFocus
        If text_box_first_use(2) = True Then
            text_box_first_use(2) = False
            this_text_box_2.Text = ""
            this_text_box_2.ForeColor = Color.Black
        End If
    End Sub

    Private Sub add_text_box3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles add_text_box_3.GotFocus
        If text_box_first_use(3) = True Then
            text_box_first_use(3) = False
            add_text_box_3.Text = ""
            add_text_box_3.ForeColor = Color.Black
        End If
    End Sub

    Private Sub select_folder_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles select_folder_btn.Click
        If (FolderBrowser.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' Loading is enabled only after a folder has been chosen, because the load handler
            ' builds its path from path_lbl.
            path_lbl.Text = FolderBrowser.SelectedPath
            load_files_btn.Enabled = True
        End If
    End Sub

    Private Sub cancel_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancel_btn.Click
        Me.Close()
    End Sub

    Private Sub select_all_original_chkbox_CheckedChanged(sender As Object, e As EventArgs) Handles select_all_original_chkbox.CheckedChanged
        Dim i As Integer
        ' Indeterminate is ignored on purpose. Moving from Checked to Indeterminate leaves Checked
        ' True, so no event fires. Moving from Unchecked to Indeterminate does fire the event, but
        ' it lands here and changes nothing. A partial selection is therefore never wiped.
        If select_all_original_chkbox.CheckState = CheckState.Checked Then
            ' Each SetSelected call raises original_list_SelectedIndexChanged, which sets this
            ' checkbox back to a state that matches the selection.
            For i = 0 To original_list.Items.Count - 1
                original_list.SetSelected(i, True)
            Next
        ElseIf select_all_original_chkbox.CheckState = CheckState.Unchecked Then
            For i = 0 To original_list.Items.Count - 1
                original_list.SetSelected(i, False)
            Next
        End If
       
    End Sub

    Private Sub select_all_preview_chkbox_CheckedChanged(sender As Object, e As EventArgs) Handles select_all_preview_chkbox.CheckedChanged
        Dim i As Integer
        If select_all_preview_chkbox.CheckState = CheckState.Checked Then
            For i = 0 To preview_new_name_list.Items.Count - 1
                preview_new_name_list.SetSelected(i, True)
            Next
        ElseIf select_all_preview_chkbox.CheckState = CheckState.Unchecked Then
            For i = 0 To preview_new_name_list.Items.Count - 1
                preview_new_name_list.SetSelected(i, False)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Setting the group boxes here only changes what is shown. The load handler checks
    ''' all_types_chkbox first and, when it is checked, ignores the group boxes.
    ''' </summary>
    Private Sub all_types_chkbox_CheckedChanged(sender As Object, e As EventArgs) Handles all_types_chkbox.CheckedChanged
        If all_types_chkbox.Checked Then
            videos_chkbox.Checked = True
            subtitle_chkbox.Checked = True
            pictures_chkbox.Checked = True
            Audio_chkbox.Checked = True
        Else
            videos_chkbox.Checked = False
            subtitle_chkbox.Checked = False
            pictures_chkbox.Checked = False
            Audio_chkbox.Checked = False
        End If
    End Sub

    Private Sub in_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles in_btn.Click
        ' First Add the selected items name from original_list to preview_new_name_list, 
        ' then remove all the items in the preview_new_name_list from original_list.
        ' Making list backup and removing only the selected items from original list cause a big delay.

        Dim i As Integer
        For i = 0 To (original_list.Items.Count - 1)
            If original_list.GetSelected(i) Then
                ' Moved names are appended, so the rename order, and with it each file's sequence
                ' number, follows the order in which names were moved in.
                preview_new_name_list.Items.Add(original_list.Items.Item(i))
            End If
        Next


        For i = 0 To preview_new_name_list.Items.Count - 1
            ' Remove removes the first equal item and does nothing when the name is missing. Names
            ' moved earlier are already gone, so this removes only the newly added ones.
            original_list.Items.Remove(preview_new_name_list.Items.Item(i))
        Next

        ' Resetting to Unchecked fires the checkbox handlers where needed, so both lists are
        ' deselected.
        select_all_original_chkbox.CheckState = CheckState.Unchecked
        select_all_preview_chkbox.CheckState = CheckState.Unchecked
        original_files_status_lbl.Text = original_list.Items.Count
        rename_files_status_lbl.Text = preview_new_name_list.Items.Count
    End Sub

    Private Sub out_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles out_btn.Click
        Dim i As Integer
        
        For i = 0 To (preview_new_name_list.Items.Count - 1)
            If preview_new_name_list.GetSelected(i) Then
                ' Names moved back are appended to the end of original_list, not put back in their
                ' old place.
                original_list.Items.Add(preview_new_name_list.Items.Item(i))
            End If
        Next
        For i = 0 To original_list.Items.Count - 1
            ' Removes from the preview list every name that is now in original_list, which is
            ' exactly the selected names.
            preview_new_name_list.Items.Remove(original_list.Items.Item(i))
        Next
        select_all_original_chkbox.CheckState = CheckState.Unchecked
        select_all_preview_chkbox.CheckState = CheckState.Unchecked
        original_files_status_lbl.Text = original_list.Items.Count
        rename_files_status_lbl.Text = preview_new_name_list.Items.Count
    End Sub

    Private Sub original_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles original_list.SelectedIndexChanged

        ' Keeps the select-all checkbox in step with manual selection: Checked when everything is
        ' selected, Unchecked when nothing is, Indeterminate otherwise.
        If original_list.SelectedItems.Count = original_list.Items.Count Then
            select_all_original_chkbox.CheckState = CheckState.Checked
        ElseIf original_list.SelectedItems.Count = 0 Then
            select_all_original_chkbox.CheckState = CheckState.Unchecked
        Else
            select_all_original_chkbox.CheckState = CheckState.Indeterminate
        End If

    End Sub

    Private Sub preview_new_name_list_SelectedIndexChanged(sender As Object, e As EventArgs) Handles preview_new_name_list.SelectedIndexChanged
        If preview_new_name_list.SelectedItems.Count = preview_new_name_list.Items.Count Then
            select_all_preview_chkbox.CheckState = CheckState.Checked
        ElseIf preview_new_name_list.SelectedItems.Count = 0 Then
            select_all_preview_chkbox.CheckState = CheckState.Unchecked
        Else
            select_all_preview_chkbox.CheckState = CheckState.Indeterminate
        End If
    End Sub

    ''' <summary>
    ''' Builds one new name per item of preview_new_name_list under the chosen rule. The counter is
    ''' i plus the start number, formatted with the rule's format list. If building a name throws,
    ''' for example because a number cannot be parsed or a position is out of range, that file keeps
    ''' its old name, so the array is always filled to full length. Returns False without touching
    ''' new_file_names when no rule is chosen or the list is empty.
    ''' </summary>
    Public Function rename_by_choice() As Boolean
        If preview_new_name_list.Items.Count > 0 Then
            Dim i As Integer = 0
            Dim rename_files_list(preview_new_name_list.Items.Count - 1) As String
            Select Case filter_number
                Case 1
                    i = 0
                    For Each file_name As String In preview_new_name_list.Items
                        Try
                            ' InStrRev gives the 1-based position of the last dot, and subtracting
                            ' 1 makes it the 0-based index of the dot, so the extension is kept
                            ' with its dot. Example: base "Ep", start 1, format "00" turns
                            ' "clip.mp4" into "Ep01.mp4" and the next file into "Ep02.mp4". A name
                            ' without a dot makes Substring(-1) throw, so that file keeps its
                            ' name.
                            rename_files_list(i) = new_name_box_1.Text + (i + Convert.ToInt32(start_number_box.Text)).ToString(number_format_list_1.Text) + file_name.Substring(InStrRev(file_name, ".") - 1)
                        Catch ex As Exception
                            rename_files_list(i) = file_name
                        End Try
                        i += 1
                    Next
                Case 2
                    Dim old_string_length As Integer = replace_text_box_2.Text.Length
                    Dim new_string_length As Integer = this_text_box_2.Text.Length
                    Dim old_string_to_replace As String = ""
                    '  Finding the replased string placement by finding the replace_text in the file_name and using
                    '  old_string_length in file_name.subString.
                    i = 0
                    For Each file_name As String In preview_new_name_list.Items
                        Try
                            ' Captures the search text together with the next N characters,
                            ' starting at its first occurrence. Example: "show ep5 x.avi" with
                            ' search "ep" and N 1 gives InStr 6, index 5, length 3, so the
                            ' captured text is "ep5". If the text is not found, InStr returns 0
                            ' and Substring(-1) throws.
                            old_string_to_replace = file_name.Substring(InStr(file_name, replace_text_box_2.Text) - 1, old_string_length + Convert.ToInt32(num_of_char_box_2.Text))
                            ' String.Replace changes every occurrence of the captured text.
                            ' Continuing the example with replacement "E", start 1 and format
                            ' "00", the result is "show E01 x.avi".
                            rename_files_list(i) = file_name.Replace(old_string_to_replace, this_text_box_2.Text + (i + Convert.ToInt32(start_number_box.Text)).ToString(number_format_list_2.Text))

                        Catch ex As Exception
                            rename_files_list(i) = file_name
                        End Try
                        i += 1
                    Next
                Case 3
                    i = 0
                    If direction_list_3.SelectedIndex = 0 Then
                        For Each file_name As String In preview_new_name_list.Items
                            Try
                                ' The start direction puts the text and counter before the whole
                                ' name. Example: "_v", start 3, format "00" turns "a.txt" into
                                ' "_v03a.txt".
                                rename_files_list(i) = add_text_box_3.Text + (i + Convert.ToInt32(start_number_box.Text)).ToString(number_format_list_3.Text) + file_name
                            Catch ex As Exception
                                rename_files_list(i) = file_name
                            End Try
                            i += 1
                        Next
                    Else
                        For Each file_name As String In preview_new_name_list.Items
                            Try
                                ' The text and counter go between the base name and the extension.
                                ' The same inputs give "a_v03.txt".
                                rename_files_list(i) = file_name.Substring(0, InStrRev(file_name, ".") - 1) + add_text_box_3.Text + (i + Convert.ToInt32(start_number_box.Text)).ToString(number_format_list_3.Text) + file_name.Substring(InStrRev(file_name, ".") - 1)
                            Catch ex As Exception
                                rename_files_list(i) = file_name
                            End Try
                            i += 1
                        Next

                    End If
                Case 4
                    i = 0
                    If direction_list_4.SelectedIndex = 0 Then
                        For Each file_name As String In preview_new_name_list.Items
                            Try
                                ' Drops the first N characters. Example: N 2 turns "abcdef.txt"
                                ' into "cdef.txt". If N is longer than the name, Substring throws
                                ' and the file keeps its name.
                                rename_files_list(i) = file_name.Substring(Convert.ToInt32(num_of_char_box_4.Text))
                            Catch ex As Exception
                                rename_files_list(i) = file_name
                            End Try
                            i += 1
                        Next
                    Else
                        For Each file_name As String In preview_new_name_list.Items
                            Try
                                ' Drops the N characters just before the extension. Example: for
                                ' "abcdef.txt" the dot is at index 6, and with N 2 the kept length
                                ' is 4, giving "abcd.txt". If N is larger than the base name, the
                                ' negative length throws and the name is kept.
                                rename_files_list(i) = file_name.Substring(0, InStrRev(file_name, ".") - 1 - Convert.ToInt32(num_of_char_box_4.Text)) + file_name.Substring(InStrRev(file_name, ".") - 1)
                            Catch ex As Exception
                                rename_files_list(i) = file_name
                            End Try
                            i += 1
                        Next

                    End If
                Case Else
                    MsgBox("Select Rename Method ( 1 / 2 / 3 / 4 )")
                    Return False
            End Select
            ' The names are published only after the whole array is built, so a refused call
            ' leaves the previous names in place.
            new_file_names = rename_files_list
            Return True
        Else
            MsgBox("No 'Files to rename' ")
            Return False
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the names first, so the dialog never shows stale results. Returns False when no
    ''' names could be built, and the rename button then does nothing.
    ''' </summary>
    Public Function preview_new_names() As Boolean
        If rename_by_choice() Then
            preview_str = ""
            Try
                If preview_new_name_list.Items.Count > 0 Then
                    Dim l As Integer
                    For l = 0 To preview_new_name_list.Items.Count - 1
                        ' Chr(13) is a carriage return that puts each old and new pair on its own
                        ' line in the message box.
                        preview_str &= preview_new_name_list.Items.Item(l) & "  -->  " & new_file_names(l) & Chr(13)
                    Next
                End If

                If preview_str <> "" Then
                    MsgBox(preview_str, , "Rename Files Preview")
                End If
            Catch ex As Exception
                MsgBox("Rename Method Error")
                Return False
            End Try
            Return True
        Else
            Return False
        End If
    End Function
    Private Sub preview_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles preview_btn.Click
        Call preview_new_names()

    End Sub

    Public Sub log(ByVal path As String, ByVal data As String, ByVal count As Integer)
        Dim name As String
        Try
            ' The date and time parts are not zero-padded. Runs within the same minute share one
            ' file name, and because the writer opens in append mode, their entries go into the
            ' same file.
            name = (path & "\changed names log " & Now.Day & "-" & Now.Month & "-" & Now.Year & "-" & Now.Hour & "-" & Now.Minute & ".txt")
            log_file = My.Computer.FileSystem.OpenTextFileWriter(name, True)
            log_file.WriteLine("------  Rename Files Tool - Log File  ------")
            log_file.WriteLine("Auto created at " & Now.Day & "/" & Now.Month & "/" & Now.Year & " " & Now.Hour & ":" & Now.Minute & ":" & Now.Second & " by Rename Files Tool V" & version)
            log_file.WriteLine("")
            log_file.WriteLine("Total of " & count.ToString & " files has been changed:")
            log_file.WriteLine("")
            ' data already holds one line per file, separated by carriage returns.
            log_file.WriteLine(data)
            log_file.Close()
        Catch ex As Exception
            MsgBox("Some Error occurred during creating log file..")
        End Try

    End Sub

    Private Sub rename_files_btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rename_files_btn.Click
        If preview_new_names() Then


            ' MsgBox returns the button pressed, which is compared with vbYes below.
            Dim r As Integer = MsgBox("This operation will change all the included file names. It cannot be reversible!" & Chr(13) _
                                      & vbCrLf & "Are you sure you want to continue?", MsgBoxStyle.YesNo, "Important!")
            If r = vbYes Then

                Dim i As Integer = 0
                Dim done_str As String = ""
                ' A single Try wraps the loop, so the first failing file ends it. Files before it
                ' stay renamed, and only they are logged.
                Try
                    For i = 0 To preview_new_name_list.Items.Count - 1
                        ' RenameFile takes the full old path but only the new name, so the file
                        ' stays in the same folder. A name the rule left as it was is passed over,
                        ' since renaming a file to its own name throws.
                        If new_file_names(i) <> preview_new_name_list.Items.Item(i) Then
                            My.Computer.FileSystem.RenameFile((path_lbl.Text + "\" & preview_new_name_list.Items.Item(i)), new_file_names(i))
                        End If
                        ' The pair is recorded even when the name did not change, so unchanged
                        ' files count toward the logged total.
                        done_str &= preview_new_name_list.Items.Item(i) & "  -->  " & new_file_names(i) & Chr(13)
                    Next

                Catch ex As Exception
                    MsgBox("Some error occured during file rename procedure. make sure the files are not in use.")
                End Try
                ' i is the index of the failing file, or the count when all were renamed.
                log(path_lbl.Text, done_str, i)
                If i < preview_new_name_list.Items.Count Then
                    ' The renamed files leave the list; the failing one and those after it stay.
                    For j As Integer = 1 To i
                        ' The renamed files are the first i entries, so removing index 0 i times
                        ' drops them. The next rename builds new names from this shorter list, and
                        ' its numbering starts again at the start number.
                        preview_new_name_list.Items.RemoveAt(0)
                    Next
                    rename_files_status_lbl.Text = preview_new_name_list.Items.Count
                    Return
                End If
                ' After full success both lists are emptied, so the folder must be loaded again to
                ' see the new names.
                original_list.Items.Clear()
                preview_new_name_list.Items.Clear()
                MsgBox("Job done." & vbCrLf & "I created a log file as a record of the changing in the same folder.", , "Finish!")

            End If
        End If

    End Sub

    Private Sub num_of_char_box_2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles num_of_char_box_2.KeyPress
        ' Only digits and control keys such as Backspace get through, so a minus sign or a letter
        ' cannot be typed into this box.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub
    Private Sub start_number_box_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles start_number_box.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

End Class
