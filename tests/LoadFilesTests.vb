''' <summary>
''' Covers choosing the folder through its dialog and loading that folder's files into
''' original_list, filtered by the ticked type boxes.
''' </summary>
Public Class LoadFilesTests
    Inherits WindowTest

    <Fact>
    Public Sub Select_Folder_answered_OK_shows_the_path_and_enables_Load_Files_and_Cancel_changes_nothing()
        ' Click returns one prompt per dialog it answered; answering Cancel must leave the label
        ' at None and Load Files disabled.
        Assert.Single(Click("select_folder_btn", "Cancel"))
        Assert.Equal("None", Find("path_lbl").Text)
        Assert.False(Find("load_files_btn").Enabled)

        SelectFolder()
        Assert.Equal(Folder, Find("path_lbl").Text)
        Assert.True(Find("load_files_btn").Enabled)

        ' A later Cancel keeps the folder already chosen.
        Click("select_folder_btn", "Cancel")
        Assert.Equal(Folder, Find("path_lbl").Text)
    End Sub

    <Fact>
    Public Sub Load_Files_lists_bare_names_of_the_ticked_types()
        MakeFiles("a.mkv", "b.srt", "c.jpg", "d.mp3", "e.txt")
        SelectFolder()
        Find("videos_chkbox").Checked = True
        Click("load_files_btn")
        ' With only videos ticked, just the .mkv is listed, by its bare name.
        Assert.Equal({"a.mkv"}, Names("original_list"))

        Find("all_types_chkbox").Checked = True
        Click("load_files_btn")
        ' Sorted first, so the order of loading is not asserted.
        Assert.Equal({"a.mkv", "b.srt", "c.jpg", "d.mp3", "e.txt"}, Names("original_list").OrderBy(Function(n) n))
        Assert.Equal("5", Find("original_files_status_lbl").Text)
    End Sub
End Class
