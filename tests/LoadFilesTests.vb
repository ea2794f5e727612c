Public Class LoadFilesTests
    <Fact>
    Public Sub Load_Files_lists_bare_names_of_the_ticked_types()
        Dim folder As String = NewFolder("a.mkv", "b.srt", "c.jpg", "d.mp3", "e.txt")
        Try
            Using window As File_Renamer.Rename_Files = ShowWindow()
                SelectFolder(window, folder)
                CType(window.Controls("videos_chkbox"), CheckBox).Checked = True
                ClickAnswering(window.Controls("load_files_btn"))
                Assert.Equal({"a.mkv"}, Names(window.Controls("original_list")))

                CType(window.Controls("all_types_chkbox"), CheckBox).Checked = True
                ClickAnswering(window.Controls("load_files_btn"))
                Dim listed As List(Of String) = Names(window.Controls("original_list"))
                listed.Sort()
                Assert.Equal({"a.mkv", "b.srt", "c.jpg", "d.mp3", "e.txt"}, listed)
                Assert.Equal("5", StatusText(window, "original_files_status_lbl"))
            End Using
        Finally
            IO.Directory.Delete(folder, True)
        End Try
    End Sub
End Class
