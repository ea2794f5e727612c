''' <summary>
''' Drives each renaming rule end to end. LoadToRename makes the files and moves them in, and
''' ChooseRule clicks a rule's radio and fills its inputs. Rename Files or Preview is then clicked
''' with its dialogs answered in turn. The result is checked on disk, in the log file and in both
''' lists.
''' </summary>
Public Class RenameTests
    Inherits WindowTest

    ''' <summary>Checks the rule's radio, then types into each "box=text" input or picks the item of each list.</summary>
    Private Sub ChooseRule(radio As String, inputs As String)
        Find(radio).PerformClick()
        ' Each "box=text" pair is split on "|" and then on "=", so a text may contain neither;
        ' empty pairs are skipped.
        For Each pair As String In inputs.Split({"|"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts As String() = pair.Split("="c)
            ' Text boxes are typed into so that their key handlers run, while any other control,
            ' such as a list, has its Text set directly.
            If TypeOf Find(parts(0)) Is TextBox Then Type(parts(0), parts(1)) Else Find(parts(0)).Text = parts(1)
        Next
    End Sub

    ''' <summary>
    ''' Each row gives the file, the radio, the inputs and the one name expected. For example, rule
    ''' 2 replaces "ep_" plus 2 characters with E and the number, so ep_12_x.mkv becomes E01_x.mkv.
    ''' Rule 4 with 2 drops "mo" from movie.avi, leaving vie.avi; with End it drops "ie" before the
    ''' extension, leaving mov.avi.
    ''' </summary>
    <Theory>
    <InlineData("clip.avi", "RadioButton1", "new_name_box_1=Show", "Show01.avi")>
    <InlineData("ep_12_x.mkv", "RadioButton2", "replace_text_box_2=ep_|num_of_char_box_2=2|this_text_box_2=E", "E01_x.mkv")>
    <InlineData("song.mp3", "RadioButton3", "add_text_box_3=A", "A01song.mp3")>
    <InlineData("song.mp3", "RadioButton3", "add_text_box_3=_|number_format_list_3=0|direction_list_3=End", "song_1.mp3")>
    <InlineData("movie.avi", "RadioButton4", "num_of_char_box_4=2", "vie.avi")>
    <InlineData("movie.avi", "RadioButton4", "num_of_char_box_4=2|direction_list_4=End", "mov.avi")>
    Public Sub Rename_Files_renames_on_disk_by_the_chosen_rule(file As String, radio As String, inputs As String, expected As String)
        LoadToRename(file)
        ChooseRule(radio, inputs)
        Dim shown As List(Of String) = Click("rename_files_btn", "OK", "Yes", "OK")
        ' Three prompts mean the rename went through every dialog, whereas answering No stops
        ' after two.
        Assert.Equal(3, shown.Count)
        Assert.Equal({expected}, FilesOnDisk())
    End Sub

    <Fact>
    Public Sub Rename_Files_counts_up_from_the_start_number_writes_the_log_and_clears_both_lists()
        LoadToRename("a.avi", "b.mkv")
        Dim order As List(Of String) = Names("preview_new_name_list")
        ChooseRule("RadioButton1", "new_name_box_1=Show|start_number_box=7|number_format_list_1=000")
        Click("rename_files_btn", "OK", "Yes", "OK")
        ' Numbers follow the list order rather than the names: the first listed gets 007 from
        ' start 7 in format 000, and the next gets 008.
        Dim renamed As String() = {"Show007" & IO.Path.GetExtension(order(0)), "Show008" & IO.Path.GetExtension(order(1))}
        Assert.Equal(renamed.OrderBy(Function(n) n), FilesOnDisk())
        ' Exactly one log file is expected, and each of its lines pairs the old name with the new
        ' one around "  -->  ".
        Dim log As String = IO.File.ReadAllText(IO.Directory.GetFiles(Folder, "changed names log *.txt").Single())
        Assert.Contains(order(0) & "  -->  " & renamed(0), log)
        Assert.Contains(order(1) & "  -->  " & renamed(1), log)
        Assert.Empty(Names("original_list"))
        Assert.Empty(Names("preview_new_name_list"))
    End Sub

    <Fact>
    Public Sub Rename_Files_passes_over_a_name_the_rule_left_as_it_was()
        LoadToRename("x.avi", "ep_1.avi")
        ChooseRule("RadioButton2", "replace_text_box_2=ep_|num_of_char_box_2=1|this_text_box_2=E")
        Assert.Equal(3, Click("rename_files_btn", "OK", "Yes", "OK").Count)
        ' x.avi lacks "ep_" and stays as it was, yet ep_1.avi gets 02, so the counter still
        ' advanced past x.avi.
        Assert.Equal({"E02.avi", "x.avi"}, FilesOnDisk())
    End Sub

    <Fact>
    Public Sub A_failed_rename_logs_only_the_files_renamed_and_keeps_the_rest_to_rename()
        LoadToRename("1a.avi", "2a.avi", "3b.avi")
        ' Dropping the first character turns both 1a.avi and 2a.avi into a.avi, so the second
        ' rename collides with the first.
        ChooseRule("RadioButton4", "num_of_char_box_4=1")
        Dim shown As List(Of String) = Click("rename_files_btn", "OK", "Yes", "OK")
        ' No "Job done" prompt is expected when a rename fails.
        Assert.DoesNotContain(shown, Function(s) s.StartsWith("Job done"))
        Assert.Equal({"2a.avi", "3b.avi", "a.avi"}, FilesOnDisk())
        Dim log As String = IO.File.ReadAllText(IO.Directory.GetFiles(Folder, "changed names log *.txt").Single())
        Assert.Contains("Total of 1 files", log)
        Assert.Contains("1a.avi  -->  a.avi", log)
        Assert.DoesNotContain("2a.avi", log)
        ' The renamed file leaves the list, while the failed file and the one after it stay to be
        ' renamed.
        Assert.Equal({"2a.avi", "3b.avi"}, Names("preview_new_name_list"))
    End Sub

    <Fact>
    Public Sub Preview_shows_a_line_per_file_and_renames_nothing()
        LoadToRename("a.avi", "b.mkv")
        Dim order As List(Of String) = Names("preview_new_name_list")
        ChooseRule("RadioButton3", "add_text_box_3=X")
        Dim shown As List(Of String) = Click("preview_btn", "OK")
        ' The preview is a single dialog holding one line per file, split here on carriage
        ' returns; rule 3 puts X and the number 01 or 02 before each name.
        Assert.Equal({order(0) & "  -->  X01" & order(0), order(1) & "  -->  X02" & order(1)}, shown.Single().Split({Chr(13)}, StringSplitOptions.RemoveEmptyEntries))
        Assert.Equal({"a.avi", "b.mkv"}, FilesOnDisk())
    End Sub

    <Fact>
    Public Sub Preview_asks_for_files_then_for_a_rule()
        ' The prompts are matched exactly, including the trailing space.
        Assert.Equal({"No 'Files to rename' "}, Click("preview_btn", "OK"))
        LoadToRename("a.avi")
        Assert.Equal({"Select Rename Method ( 1 / 2 / 3 / 4 )"}, Click("preview_btn", "OK"))
    End Sub

    <Fact>
    Public Sub Rule_2_keeps_a_name_that_lacks_the_searched_text()
        LoadToRename("a.avi")
        ChooseRule("RadioButton2", "replace_text_box_2=zz|this_text_box_2=E")
        ' An unchanged name still gets its own preview line, ending in a carriage return.
        Assert.Equal({"a.avi  -->  a.avi" & Chr(13)}, Click("preview_btn", "OK"))
    End Sub

    <Fact>
    Public Sub Answering_No_at_the_confirmation_renames_nothing()
        LoadToRename("a.avi")
        ChooseRule("RadioButton1", "new_name_box_1=Show")
        ' Answering No at the second dialog leaves the file both on disk and in the list.
        Assert.Equal(2, Click("rename_files_btn", "OK", "No").Count)
        Assert.Equal({"a.avi"}, FilesOnDisk())
        Assert.Equal({"a.avi"}, Names("preview_new_name_list"))
    End Sub

    <Fact>
    Public Sub Cancel_closes_the_window()
        ' Cancel is expected to dispose the window itself.
        Click("cancel_btn")
        Assert.True(Window.IsDisposed)
    End Sub
End Class
