Imports System.Math

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The array is a reference type, so the wrapper keeps the same array object as the caller.
    ''' </summary>
    Function create_profile_combo_box(ByRef combobox As Windows.Forms.ComboBox, ByRef comboarray() As Integer) As Object
        Dim profilecombobox As New profilecombobox
        profilecombobox.combobox = combobox
        profilecombobox.comboarray = comboarray
        Return profilecombobox
    End Function


    Private Sub add_key_value(ByRef profile As botprofile, ByVal key As String, ByVal value As String)
        ' The new upper bound is numkeyvalues + 1, so the array keeps one slot beyond the count.
        ' numkeyvalues, not the array length, says how many entries are valid.
        ReDim Preserve profile.keyvalues(profile.numkeyvalues + 1)

        profile.keyvalues(profile.numkeyvalues).name = key
        profile.keyvalues(profile.numkeyvalues).value = value
        profile.numkeyvalues = profile.numkeyvalues + 1

    End Sub

    Private Sub add_bot_profile(ByRef list As profilelist, ByVal profile As botprofile)
        ' Example: with num_profiles = 3 the upper bound becomes 4, the profile goes to index 3,
        ' and num_profiles becomes 4. Index 4 stays spare.
        ReDim Preserve list.botprofiles(list.num_profiles + 1)
        list.botprofiles(list.num_profiles) = profile
        list.num_profiles = list.num_profiles + 1
    End Sub


    ''' <summary>
    ''' Loads the selected profile only when currentprofile is in range, but always refreshes the
    ''' counter and buttons. With an empty list it shows "1 / 0", and prev, next and remove are all
    ''' disabled.
    ''' </summary>
    Private Sub updatecurrentprofile_to_window()

        If currentprofile < botprofilelist.num_profiles Then
            load_profile_data_into_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
            ' The edited flag is cleared only after the window holds freshly loaded data.
            profileedited = False
        End If

        ' The counter is 1-based, while currentprofile is 0-based.
        profileid.Text = currentprofile + 1
        profileidmax.Text = botprofilelist.num_profiles

        bprev.Enabled = currentprofile > 0
        bnext.Enabled = currentprofile < botprofilelist.num_profiles - 1
        bremove.Enabled = botprofilelist.num_profiles > 0
    End Sub

    ''' <summary>
    ''' The loop runs to the upper bound of gClassArray, not of arr, so arr needs at least that many
    ''' elements. Returns 0 when nothing matches, the same as a match at position 0.
    ''' </summary>
    Function findClassIndex(ByRef arr() As Integer, ByVal index As Integer) As Integer
        For i = 0 To UBound(gClassArray)
            If arr(i) = index Then
                Return i
            End If
        Next
        Return 0
    End Function

End Class
