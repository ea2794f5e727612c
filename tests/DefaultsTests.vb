''' <summary>
''' Checks the state the window is in once the WindowTest constructor has shown it, before any
''' folder is chosen or any file is loaded.
''' </summary>
Public Class DefaultsTests
    Inherits WindowTest

    <Fact>
    Public Sub Window_comes_up_with_the_defaults_of_its_Load_handler()
        For Each name As String In {"number_format_list_1", "number_format_list_2", "number_format_list_3"}
            Assert.Equal("00", Find(name).Text)
        Next
        Assert.Equal("Start", Find("direction_list_3").Text)
        Assert.Equal("Start", Find("direction_list_4").Text)
        Assert.Equal("1", Find("start_number_box").Text)
        ' Disabled at start; Load Files is enabled by choosing a folder, and the radios are used
        ' only after LoadToRename has moved files in.
        For Each name As String In {"RadioButton1", "RadioButton2", "RadioButton3", "RadioButton4", "load_files_btn"}
            Assert.False(Find(name).Enabled, name)
        Next
    End Sub
End Class
