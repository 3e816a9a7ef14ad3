' Keeps two tables that bind named settings to form controls and moves values between those tables
' and the window. Bot profiles are growable arrays of name/value pairs, and a profile list holds
' one entry per profile control, which can be a TrackBar, a TextBox or a ComboBox whose items map
' to integer codes. The load and save routines match a profile's pairs to those entries by name. A
' separate config table holds global settings tied to check boxes, text boxes and track bars, each
' tagged with a type code. Each table's count field, not its array length, marks how many entries
' are live.
Imports System.Math

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    Function create_profile_combo_box(ByRef combobox As Windows.Forms.ComboBox, ByRef comboarray() As Integer) As Object
        ' Pairs a ComboBox with an array whose element at each item index is the value stored in a
        ' profile for that item.
        Dim profilecombobox As New profilecombobox
        profilecombobox.combobox = combobox
        profilecombobox.comboarray = comboarray
        Return profilecombobox
    End Function


    Private Sub add_key_value(ByRef profile As botprofile, ByVal key As String, ByVal value As String)
        ' Grows the array to hold numkeyvalues + 2 elements, one more than needed. For example, a
        ' count of 0 gives slots 0 and 1, slot 0 is filled and the count becomes 1, so readers
        ' must loop to the count, not to UBound.
        ReDim Preserve profile.keyvalues(profile.numkeyvalues + 1)

        profile.keyvalues(profile.numkeyvalues).name = key
        profile.keyvalues(profile.numkeyvalues).value = value
        profile.numkeyvalues = profile.numkeyvalues + 1

    End Sub

    Private Sub add_bot_profile(ByRef list As profilelist, ByVal profile As botprofile)
        ' Leaves one spare slot, as add_key_value does, so num_profiles is the only reliable size.
        ReDim Preserve list.botprofiles(list.num_profiles + 1)
        list.botprofiles(list.num_profiles) = profile
        list.num_profiles = list.num_profiles + 1
    End Sub


    Private Sub updatecurrentprofile_to_window()

        ' When the list is empty, the controls keep their last values and only the counter and
        ' buttons update.
        If currentprofile < botprofilelist.num_profiles Then
            load_profile_data_into_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
            ' The controls now match the stored profile, so they are not yet counted as edited.
            profileedited = False
        End If

        ' The counter is 1-based; index 0 shows as 1 of num_profiles.
        profileid.Text = currentprofile + 1
        profileidmax.Text = botprofilelist.num_profiles

        bprev.Enabled = currentprofile > 0
        bnext.Enabled = currentprofile < botprofilelist.num_profiles - 1
        bremove.Enabled = botprofilelist.num_profiles > 0
    End Sub

    Function findClassIndex(ByRef arr() As Integer, ByVal index As Integer) As Integer
        ' Returns the first position whose stored code equals index. For example, if arr holds 5
        ' and 7 and index is 7, the result is 1; a code not found gives 0, the first item.
        For i = 0 To UBound(gClassArray)
            If arr(i) = index Then
                Return i
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Shows the profile's value of each list entry in that entry's control. A control whose name
    ''' the profile lacks keeps what it shows.
    ''' </summary>
    Private Sub load_profile_data_into_window(ByRef profile As botprofile, ByRef list As profilelist)
        For i = 0 To list.num_configs - 1
            For j = 0 To profile.numkeyvalues - 1
                If profile.keyvalues(j).name = list.configs(i).name Then
                    list.configs(i).value = profile.keyvalues(j).value
                    ' A slider is tried first, then a text box; an entry with neither is treated
                    ' as a combo box.
                    If list.configs(i).slider IsNot Nothing Then
                        list.configs(i).slider.Value = list.configs(i).value
                    ElseIf list.configs(i).textbox IsNot Nothing Then
                        list.configs(i).textbox.Text = list.configs(i).value
                    Else
                        ' Converts the stored code back into a list position through the combo's
                        ' code array.
                        list.configs(i).combobox.combobox.SelectedIndex = findClassIndex(list.configs(i).combobox.comboarray, list.configs(i).value)
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Copies each list entry's control into the profile's pair of that name, adding the pair when
    ''' the profile has none. Other pairs stay as they are.
    ''' </summary>
    Private Sub save_profile_data_from_window(ByRef profile As botprofile, ByRef list As profilelist)
        Dim found As Boolean
        For i = 0 To list.num_configs - 1
            If list.configs(i).slider IsNot Nothing Then
                list.configs(i).value = list.configs(i).slider.Value
            ElseIf list.configs(i).textbox IsNot Nothing Then
                list.configs(i).value = list.configs(i).textbox.Text
            Else
                ' Stores the code mapped to the selected item, not the item's position.
                list.configs(i).value = list.configs(i).combobox.comboarray(list.configs(i).combobox.combobox.SelectedIndex)
            End If
            found = False
            For j = 0 To profile.numkeyvalues - 1
                ' If the profile holds duplicate names, every match is overwritten, not just the
                ' first.
                If profile.keyvalues(j).name = list.configs(i).name Then
                    profile.keyvalues(j).value = list.configs(i).value
                    found = True
                End If
            Next
            If Not found Then
                add_key_value(profile, list.configs(i).name, list.configs(i).value)
            End If
        Next
    End Sub

    Private Sub add_profile_config(ByRef list As profilelist, ByVal name As String, ByVal control As Object)
        ' Sizing to num_configs adds exactly one slot, at index num_configs.
        ReDim Preserve list.configs(list.num_configs)
        list.configs(list.num_configs).name = name
        ' TryCast yields Nothing on a type mismatch, so at most one control field is set for each
        ' entry.
        list.configs(list.num_configs).slider = TryCast(control, TrackBar)
        list.configs(list.num_configs).textbox = TryCast(control, TextBox)
        If TypeOf control Is profilecombobox Then
            list.configs(list.num_configs).combobox = control
        End If
        list.num_configs = list.num_configs + 1
    End Sub

    Private Sub add_config(ByVal objtype As Integer, ByVal control As Control, ByVal defaultvalue As String, Optional ByVal name As String = "")
        ReDim Preserve config(num_configs)
        If name = "" Then
            ' A setting with no explicit name takes its name from the control, for example rcbot_
            ' followed by the control's name in lower case.
            name = "rcbot_" & control.Name.ToLower()
        End If
        config(num_configs).name = name
        config(num_configs).objtype = objtype
        config(num_configs).checkbox = TryCast(control, CheckBox)
        config(num_configs).textbox = TryCast(control, TextBox)
        config(num_configs).slider = TryCast(control, TrackBar)
        config(num_configs).defaultvalue = defaultvalue
        ' The current value starts at the default until it is read back from the window.
        config(num_configs).value = defaultvalue
        num_configs = num_configs + 1
    End Sub

    Private Sub updateConfigValuesToWindow()
        For i = 0 To num_configs - 1
            Select Case config(i).objtype
                Case OBJ_CHECK
                    ' Only the exact string "1" checks the box; any other value clears it.
                    config(i).checkbox.Checked = (config(i).value = "1")
                Case OBJ_TEXT
                    config(i).textbox.Text = config(i).value
                Case OBJ_TRACK
                    config(i).slider.Value = config(i).value
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Reads each config value back from its control, the reverse of updateConfigValuesToWindow.
    ''' </summary>
    Private Sub updateConfigValuesFromWindow()
        For i = 0 To num_configs - 1
            Select Case config(i).objtype
                Case OBJ_CHECK
                    ' Writes back "1" or "0", so a value saved and reloaded through the window
                    ' keeps the same checked state.
                    config(i).value = IIf(config(i).checkbox.Checked, "1", "0")
                Case OBJ_TEXT
                    config(i).value = config(i).textbox.Text
                Case OBJ_TRACK
                    config(i).value = config(i).slider.Value
            End Select
        Next
    End Sub

End Class
