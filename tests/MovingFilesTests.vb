''' <summary>
''' Checks the arrow buttons and Select All boxes that move names between original_list and
''' preview_new_name_list. Each test starts from three files already moved into the rename list by
''' LoadToRename, and checks that the status counts follow each move.
''' </summary>
Public Class MovingFilesTests
    Inherits WindowTest

    <Fact>
    Public Sub Arrows_move_the_selected_files_between_the_lists_and_the_counts_follow()
        LoadToRename("a.mkv", "b.mkv", "c.mkv")
        Dim toRename As ListBox = Find("preview_new_name_list")
        ' Looks up b.mkv's index rather than assuming its position in the list.
        toRename.SetSelected(Names("preview_new_name_list").IndexOf("b.mkv"), True)
        Click("out_btn")
        Assert.Equal({"b.mkv"}, Names("original_list"))
        ' Sorted, so only the contents are asserted, not their order.
        Assert.Equal({"a.mkv", "c.mkv"}, Names("preview_new_name_list").OrderBy(Function(n) n))
        Assert.Equal("1", Find("original_files_status_lbl").Text)
        Assert.Equal("2", Find("rename_files_status_lbl").Text)

        ' b.mkv is the only item left in the original list, so it is at index 0.
        CType(Find("original_list"), ListBox).SetSelected(0, True)
        Click("in_btn")
        Assert.Empty(Names("original_list"))
        Assert.Equal(3, Names("preview_new_name_list").Count)
        Assert.Equal("0", Find("original_files_status_lbl").Text)
        Assert.Equal("3", Find("rename_files_status_lbl").Text)
    End Sub

    <Fact>
    Public Sub Select_All_selects_its_whole_list_and_shows_a_partial_selection_as_indeterminate()
        LoadToRename("a.mkv", "b.mkv", "c.mkv")
        Dim toRename As ListBox = Find("preview_new_name_list")
        Dim selectAll As CheckBox = Find("select_all_preview_chkbox")
        selectAll.Checked = True
        Assert.Equal(3, toRename.SelectedItems.Count)
        selectAll.Checked = False
        Assert.Equal(0, toRename.SelectedItems.Count)
        ' Selecting one of three by hand should turn Select All indeterminate without widening the
        ' selection.
        toRename.SetSelected(1, True)
        Assert.Equal(CheckState.Indeterminate, selectAll.CheckState)
        Assert.Equal(1, toRename.SelectedItems.Count)

        ' Moves that one name out, so Select All on the original list has exactly one item to
        ' select.
        Click("out_btn")
        Find("select_all_original_chkbox").Checked = True
        Assert.Equal(1, CType(Find("original_list"), ListBox).SelectedItems.Count)
    End Sub
End Class
