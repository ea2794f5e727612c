<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class DefaultsTests
    <Fact>
    Public Sub Window_comes_up_with_the_defaults_of_its_Load_handler()
        Using form As New File_Renamer.Rename_Files()
            form.Show()
            Application.DoEvents()
            For Each name As String In {"number_format_list_1", "number_format_list_2", "number_format_list_3"}
                Assert.Equal("00", form.Controls(name).Text)
            Next
            Assert.Equal("Start", form.Controls("direction_list_3").Text)
            Assert.Equal("Start", form.Controls("direction_list_4").Text)
            Assert.Equal("1", form.Controls("start_number_box").Text)
            For Each name As String In {"RadioButton1", "RadioButton2", "RadioButton3", "RadioButton4", "load_files_btn"}
                Assert.False(form.Controls(name).Enabled, name)
            Next
        End Using
    End Sub
End Class
