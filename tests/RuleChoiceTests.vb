''' <summary>
''' Checks how rule radios enable their inputs and how those inputs treat focus and typed keys, once
''' LoadToRename has put one file in the list to rename.
''' </summary>
Public Class RuleChoiceTests
    Inherits WindowTest

    <Fact>
    Public Sub Each_rule_radio_enables_only_its_own_inputs()
        ' The inputs of each rule are indexed from 0, while the radios are named from 1.
        Dim inputs As String()() = {
            New String() {"new_name_box_1", "number_format_list_1"},
            New String() {"replace_text_box_2", "num_of_char_box_2", "this_text_box_2", "number_format_list_2"},
            New String() {"add_text_box_3", "number_format_list_3", "direction_list_3"},
            New String() {"num_of_char_box_4", "direction_list_4"}}
        LoadToRename("a.mkv")
        For rule As Integer = 0 To 3
            Find("RadioButton" & (rule + 1)).PerformClick()
            For other As Integer = 0 To 3
                For Each name As String In inputs(other)
                    ' An input is enabled exactly when its own rule's radio is the one just
                    ' clicked.
                    Assert.Equal(other = rule, Find(name).Enabled)
                Next
            Next
        Next
    End Sub

    <Fact>
    Public Sub A_placeholder_clears_on_its_first_focus_only()
        LoadToRename("a.mkv")
        Find("RadioButton1").PerformClick()
        Dim box As TextBox = Find("new_name_box_1")
        ' The first focus must clear the placeholder; after typing, leaving the box and returning
        ' must keep what was typed.
        box.Focus()
        Assert.Equal("", box.Text)
        Type("new_name_box_1", "Show")
        Find("start_number_box").Focus()
        box.Focus()
        Assert.Equal("Show", box.Text)
    End Sub

    <Fact>
    Public Sub Number_boxes_drop_typed_letters_and_take_digits()
        LoadToRename("a.mkv")
        Find("RadioButton2").PerformClick()
        ' Type selects all first, so the default 1 is replaced; the letters are dropped and the
        ' digits kept, giving 12.
        Type("start_number_box", "a1b2")
        Assert.Equal("12", Find("start_number_box").Text)
        Type("num_of_char_box_2", "x3")
        Assert.Equal("3", Find("num_of_char_box_2").Text)
    End Sub
End Class
