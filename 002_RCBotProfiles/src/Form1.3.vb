Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Types"
    Public Structure profileconfig
        Public slider As TrackBar
        Public textbox As TextBox
        Public combobox As profilecombobox
        Public name As String
        Public value As String
    End Structure
    Public Structure configuration
        Public checkbox As CheckBox
        Public textbox As TextBox
        Public slider As TrackBar
        Public name As String
        Public objtype As Integer
        Public value As String
        Public defaultvalue As String
    End Structure
    ''' <summary>
    ''' numkeyvalues counts the entries in use, so it can be smaller than the length of keyvalues.
    ''' </summary>
    Public Structure botprofile
        Public keyvalues() As keyvalue
        Public numkeyvalues As Integer
        Public edited As Boolean
    End Structure
    Public Structure profilecombobox
        Public combobox As ComboBox
        Public comboarray() As Integer
    End Structure
    Public Structure profilelist
        Public configs() As profileconfig
        Public botprofiles() As botprofile
        Public num_configs As Integer
        Public num_profiles As Integer
    End Structure
    Public Structure keyvalue
        Public name As String
        Public value As String
    End Structure

#End Region
#Region "Vars"
#End Region

    Private Sub bprev_Click(sender As Object, e As EventArgs) Handles bprev.Click

        ' Yes saves the shown profile, No moves on without saving, and Cancel stays on this
        ' profile with the edits still in the window.
        If profileedited = True Then
            Dim response = MsgBox("Save?", MsgBoxStyle.YesNoCancel, "Save profile?")
            If response = vbYes Then
                save_profile_data_from_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
            ElseIf response = vbCancel Then
                Exit Sub
            End If
        End If

        ' Stepping back stops at the first profile.
        If currentprofile > 0 Then
            currentprofile = currentprofile - 1
            updatecurrentprofile_to_window()
        End If

    End Sub

    Private Sub bnext_Click(sender As Object, e As EventArgs) Handles bnext.Click

        If profileedited = True Then
            Dim response = MsgBox("Save?", MsgBoxStyle.YesNoCancel, "Save profile?")

            If response = vbYes Then
                save_profile_data_from_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
            ElseIf response = vbCancel Then
                Exit Sub
            End If
        End If

        ' Stepping forward stops at the last profile.
        If currentprofile < botprofilelist.num_profiles - 1 Then
            currentprofile = currentprofile + 1
            updatecurrentprofile_to_window()
        End If

    End Sub

    Private Sub pname_TextChanged(sender As Object, e As EventArgs) Handles pname.TextChanged
        profileedited = True
    End Sub

    Private Sub pvisrevsclients_Scroll(sender As Object, e As EventArgs) Handles pvisrevsclients.Scroll
        profileedited = True
    End Sub

    Private Sub pvisrevs_Scroll(sender As Object, e As EventArgs) Handles pvisrevs.Scroll
        profileedited = True
    End Sub

    Private Sub pbraveness_Scroll(sender As Object, e As EventArgs) Handles pbraveness.Scroll
        profileedited = True
    End Sub


    Private Sub paimskill_Scroll(sender As Object, e As EventArgs) Handles paimskill.Scroll
        profileedited = True
    End Sub

    Private Sub psensitivity_Scroll(sender As Object, e As EventArgs) Handles psensitivity.Scroll
        profileedited = True
    End Sub

    Private Sub pmodel_TextChanged(sender As Object, e As EventArgs) Handles pmodel.TextChanged
        profileedited = True
    End Sub

    Private Sub min_bots_TextChanged(sender As Object, e As EventArgs) Handles min_bots.TextChanged

        Try
            ' This parse only tests whether the text is a number. Empty text is let through
            ' silently so the field can be cleared while typing.
            Dim i As Integer = Integer.Parse(min_bots.Text)
        Catch ex As Exception

            If min_bots.Text <> "" Then
                MsgBox("Error: Must be a number between 0 and 32", MsgBoxStyle.Critical, "Error")
                ' Setting the text raises this handler again, and "0" then parses.
                min_bots.Text = "0"
            End If
            Exit Sub

        End Try

        ' Keeps min_bots no greater than max_bots by raising max. For example, min 5 with max 3
        ' sets max to 5. That change fires the max handler, which finds max >= min and stops.
        If max_bots.Text <> "" Then
            If Integer.Parse(min_bots.Text) > Integer.Parse(max_bots.Text) Then
                max_bots.Text = min_bots.Text
            End If
        End If

    End Sub

    Private Sub max_bots_TextChanged(sender As Object, e As EventArgs) Handles max_bots.TextChanged


        Try
            Dim i As Integer = Integer.Parse(max_bots.Text)
        Catch ex As Exception
            If max_bots.Text <> "" Then
                MsgBox("Error: Must be a number between 0 and 32", MsgBoxStyle.Critical, "Error")
                max_bots.Text = "0"
            End If
            Exit Sub

        End Try

        ' Mirrors the min handler by lowering min to the new max. For example, max 2 with min 4
        ' sets min to 2.
        If min_bots.Text <> "" Then
            If Integer.Parse(max_bots.Text) < Integer.Parse(min_bots.Text) Then
                min_bots.Text = max_bots.Text
            End If
        End If

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub padd_Click(sender As Object, e As EventArgs) Handles padd.Click
        Dim newprofile As botprofile
        ' A one-slot array with a count of 0, so the profile starts with no pairs in use.
        newprofile.keyvalues = New keyvalue(0) {}
        newprofile.numkeyvalues = 0
        ' A profile is never added without a name.
        If pname.Text = "" Then
            MsgBox("Enter a bot name", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If pmodel.Text = "" Then
            pmodel.Text = "default"
        End If
        save_profile_data_from_window(newprofile, botprofilelist)
        add_bot_profile(botprofilelist, newprofile)
        ' add_bot_profile is called just before, so the new profile is at index num_profiles - 1.
        currentprofile = botprofilelist.num_profiles - 1
        updatecurrentprofile_to_window()
    End Sub

    Private Sub premove_Click(sender As Object, e As EventArgs) Handles bremove.Click

        If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete profile") = vbYes Then


            ' Shifts later profiles down one slot over the removed one. The loop body does not run
            ' when the last profile is removed.
            For i = currentprofile To botprofilelist.num_profiles - 2
                botprofilelist.botprofiles(i) = botprofilelist.botprofiles(i + 1)
            Next
            ' Guards the count from going below zero when the list is already empty.
            If botprofilelist.num_profiles > 0 Then
                botprofilelist.num_profiles = botprofilelist.num_profiles - 1
            End If
            ' Moves the index back when it now points past the end. For example, with 3 profiles
            ' and index 2, removing leaves 2 profiles and the index becomes 1. The currentprofile
            ' > 0 test keeps the index at 0 rather than -1 when the list becomes empty.
            If currentprofile > 0 And currentprofile > botprofilelist.num_profiles - 1 Then
                currentprofile = botprofilelist.num_profiles - 1
            End If
            updatecurrentprofile_to_window()

        End If

    End Sub

    Private Sub pclass_SelectedIndexChanged(sender As Object, e As EventArgs) Handles pclass.SelectedIndexChanged
        profileedited = True
    End Sub

    Private Sub TabPage3_Click(sender As Object, e As EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles extravalue.TextChanged

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles addextra.Click
        If extraname.Text <> "" And extravalue.Text <> "" Then
            ' Each pair is stored as one item, with the name and value joined by a single space.
            extralist.Items.Add(extraname.Text + " " + extravalue.Text)
        Else
            MsgBox("Enter a name and value")
        End If

    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles changeextra.Click
        extralist.Items(extralist.SelectedIndex) = extraname.Text + " " + extravalue.Text

        changeextra.Enabled = (extralist.Items.Count > 0)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles removeextra.Click
        extralist.Items.RemoveAt(extralist.SelectedIndex)
        removeextra.Enabled = (extralist.Items.Count > 0)
        changeextra.Enabled = (extralist.Items.Count > 0)
    End Sub

    Private Sub extralist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles extralist.SelectedIndexChanged
        Dim value As String
        ' SelectedIndex is -1 when nothing is selected, so the fields are left as they are.
        If extralist.SelectedIndex <> -1 Then
            value = extralist.Items(extralist.SelectedIndex)
            Dim seperator As Char() = {" "}
            ' Splits the item on spaces. Element 0 is the name and element 1 is the value, as
            ' built in the add handler.
            Dim values() As String = value.Split(seperator)
            extraname.Text = values(0)
            extravalue.Text = values(1)
            removeextra.Enabled = True
            changeextra.Enabled = True
        End If

    End Sub


    Private Sub TrackBar1_Scroll(sender As Object, e As EventArgs) Handles rcbot_skill.Scroll

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        Dim i As Integer
        If MsgBox("Reset all values to default?", MsgBoxStyle.YesNo, "Reset to default?") = vbYes Then
            ' Changes only the in-memory values. updateConfigValuesToWindow then shows them.
            For i = 0 To num_configs - 1
                config(i).value = config(i).defaultvalue
            Next

            updateConfigValuesToWindow()

        End If
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        Dim regKey As RegistryKey

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            rcbot2_path = FolderBrowserDialog1.SelectedPath

            ' Returns Nothing when the key does not exist yet, and the key is then created.
            regKey = Registry.CurrentUser.OpenSubKey("Software\RCBot2\", True) 'Open read write

            If regKey Is Nothing Then
                regKey = Registry.CurrentUser.CreateSubKey("Software\RCBot2\")
            End If

            regKey.SetValue("path", rcbot2_path)
            regKey.Close()

            TextBox1.Text = rcbot2_path
            If MsgBox("Restart the launcher?", MsgBoxStyle.YesNo) = vbYes Then
                Application.Restart()
            Else
                MsgBox("Notice. RCBot won't work without restarting")
            End If

        End If
    End Sub
End Class
