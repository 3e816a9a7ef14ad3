' Runs a launcher window that edits bot settings and bot profiles kept under a chosen folder, then
' starts a game through Steam. On load, the folder and the Steam executable are read from the
' current user's registry, each setting control and profile field is registered, and config.ini
' and the numbered profile files are read into the shared config array, the extras list and
' botprofilelist. Profile controls only raise profileedited; the navigation buttons and saving
' check that flag to write the shown profile back. Saving writes config.ini and one file per
' profile, then deletes leftover numbered files. Controls must be registered before reading,
' because reading matches lines against registered names.
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Types"
    ''' <summary>
    ''' Ties one profile key name to the control that shows it, with slots for a slider, a text box
    ''' or a combo box side by side.
    ''' </summary>
    Public Structure profileconfig
        Public slider As TrackBar
        Public textbox As TextBox
        Public combobox As profilecombobox
        Public name As String
        Public value As String
    End Structure
    ''' <summary>
    ''' One launcher setting. objtype holds the OBJ_CHECK, OBJ_TRACK or OBJ_TEXT code passed at
    ''' registration, and defaultvalue is what the reset button copies back into value.
    ''' </summary>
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
    ''' numkeyvalues counts the used entries of keyvalues and can be smaller than the array; the add
    ''' handler starts with a one-slot array and a count of 0. Saving writes only the first
    ''' numkeyvalues pairs.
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
    ''' <summary>
    ''' num_profiles counts the live entries of botprofiles. Removal shifts entries down without
    ''' shrinking the array, so slots at or past num_profiles are stale and must be ignored.
    ''' </summary>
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

    ''' <summary>
    ''' Yes saves the shown profile and then moves, No moves and drops the edits, Cancel stays put.
    ''' At the first profile nothing moves, but a Yes still saves.
    ''' </summary>
    Private Sub bprev_Click(sender As Object, e As EventArgs) Handles bprev.Click

        If profileedited = True Then
            Dim response = MsgBox("Save?", MsgBoxStyle.YesNoCancel, "Save profile?")
            If response = vbYes Then
                save_profile_data_from_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
            ElseIf response = vbCancel Then
                Exit Sub
            End If
        End If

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

        ' With 3 profiles the indexes run 0 to 2, so at index 2 the button does nothing.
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

    ''' <summary>
    ''' Integer.Parse is used only as a test. Empty text exits silently so the box can be cleared
    ''' while typing. Text such as "a" shows the error and resets to "0", which raises this handler
    ''' again with a valid number.
    ''' </summary>
    Private Sub min_bots_TextChanged(sender As Object, e As EventArgs) Handles min_bots.TextChanged

        Try
            Dim i As Integer = Integer.Parse(min_bots.Text)
        Catch ex As Exception

            If min_bots.Text <> "" Then
                MsgBox("Error: Must be a number between 0 and 32", MsgBoxStyle.Critical, "Error")
                min_bots.Text = "0"
            End If
            Exit Sub

        End Try

        ' Keeps min not above max. Min 5 with max 3 sets max to "5", which fires
        ' max_bots_TextChanged. There 5 is not below 5, so the chain stops.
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

        ' The mirror of the min check. Max 2 with min 4 lowers min to "2", and min's own handler
        ' then finds 2 not above 2.
        If min_bots.Text <> "" Then
            If Integer.Parse(max_bots.Text) < Integer.Parse(min_bots.Text) Then
                min_bots.Text = max_bots.Text
            End If
        End If

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub padd_Click(sender As Object, e As EventArgs) Handles padd.Click
        ' Starts with one slot and a count of 0, so the first pair saved from the window lands at
        ' index 0.
        Dim newprofile As botprofile
        newprofile.keyvalues = New keyvalue(0) {}
        newprofile.numkeyvalues = 0
        If pname.Text = "" Then
            MsgBox("Enter a bot name", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' The model field is filled before save_profile_data_from_window reads the window, so the
        ' new profile stores "default" instead of an empty model.
        If pmodel.Text = "" Then
            pmodel.Text = "default"
        End If
        save_profile_data_from_window(newprofile, botprofilelist)
        add_bot_profile(botprofilelist, newprofile)
        ' The new profile is appended last, so it becomes the shown one.
        currentprofile = botprofilelist.num_profiles - 1
        updatecurrentprofile_to_window()
    End Sub

    Private Sub bremove_Click(sender As Object, e As EventArgs) Handles bremove.Click

        If MsgBox("Are you sure?", MsgBoxStyle.YesNo, "Delete profile") = vbYes Then


            ' Shifts later profiles down over the removed one. Removing index 1 of 4 copies 2 to 1
            ' and 3 to 2, and the count drops to 3. The old last slot keeps a duplicate that the
            ' count hides.
            For i = currentprofile To botprofilelist.num_profiles - 2
                botprofilelist.botprofiles(i) = botprofilelist.botprofiles(i + 1)
            Next
            If botprofilelist.num_profiles > 0 Then
                botprofilelist.num_profiles = botprofilelist.num_profiles - 1
            End If
            ' Clamps the index after removing the last entry: removing index 3 of 4 moves the view
            ' to 2. When the list becomes empty the count is 0 and the index stays 0.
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

    Private Sub extravalue_TextChanged(sender As Object, e As EventArgs) Handles extravalue.TextChanged

    End Sub

    ''' <summary>
    ''' Joins name and value with one space, the same "name value" form that config.ini lines use
    ''' and that the selection handler splits back apart.
    ''' </summary>
    Private Sub addextra_Click(sender As Object, e As EventArgs) Handles addextra.Click
        If extraname.Text <> "" And extravalue.Text <> "" Then
            extralist.Items.Add(extraname.Text + " " + extravalue.Text)
        Else
            MsgBox("Enter a name and value")
        End If

    End Sub

    ''' <summary>
    ''' Writes the edited name and value back into the selected entry in the same joined form.
    ''' </summary>
    Private Sub changeextra_Click(sender As Object, e As EventArgs) Handles changeextra.Click
        extralist.Items(extralist.SelectedIndex) = extraname.Text + " " + extravalue.Text

        changeextra.Enabled = (extralist.Items.Count > 0)
    End Sub

    Private Sub removeextra_Click(sender As Object, e As EventArgs) Handles removeextra.Click
        ' After the removal both buttons follow whatever selection remains in the list.
        extralist.Items.RemoveAt(extralist.SelectedIndex)
        removeextra.Enabled = (extralist.SelectedIndex <> -1)
        changeextra.Enabled = (extralist.SelectedIndex <> -1)
    End Sub

    Private Sub extralist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles extralist.SelectedIndexChanged
        Dim value As String
        If extralist.SelectedIndex <> -1 Then
            value = extralist.Items(extralist.SelectedIndex)
            Dim seperator As Char() = {" "}
            ' Splits the item at its first space. Element 0 is the name and element 1 is the rest,
            ' the value, as built in the add handler; a command read without a value shows none.
            Dim values() As String = value.Split(seperator, 2)
            extraname.Text = values(0)
            extravalue.Text = If(values.Length > 1, values(1), "")
            removeextra.Enabled = True
            changeextra.Enabled = True
        End If

    End Sub


    Private Sub rcbot_skill_Scroll(sender As Object, e As EventArgs) Handles rcbot_skill.Scroll

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim i As Integer
        ' Restores only the registered settings. Profiles and the extras list are left as they
        ' are.
        If MsgBox("Reset all values to default?", MsgBoxStyle.YesNo, "Reset to default?") = vbYes Then
            For i = 0 To num_configs - 1
                config(i).value = config(i).defaultvalue
            Next

            updateConfigValuesToWindow()

        End If
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim regKey As RegistryKey

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            rcbot2_path = FolderBrowserDialog1.SelectedPath

            ' The folder is stored as the "path" value under the user's Software\RCBot2 key, which
            ' Form1_Load reads back. The key is created when it does not exist yet.
            regKey = Registry.CurrentUser.OpenSubKey("Software\RCBot2\", True) 'Open read write

            If regKey Is Nothing Then
                regKey = Registry.CurrentUser.CreateSubKey("Software\RCBot2\")
            End If

            regKey.SetValue("path", rcbot2_path)
            regKey.Close()

            TextBox1.Text = rcbot2_path
            If MsgBox("Restart the launcher?", MsgBoxStyle.YesNo) = vbYes Then
                ' A restart runs Form1_Load again, which rereads config.ini and the profiles from
                ' the new folder.
                Application.Restart()
            Else
                MsgBox("Notice. RCBot won't work without restarting")
            End If

        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim regKey As RegistryKey

        lver.Text = "Version : " & ver

        ' When the key is missing, rcbot2_path keeps whatever value it already had.
        regKey = Registry.CurrentUser.OpenSubKey("Software\RCBot2\")
        If regKey IsNot Nothing Then
            rcbot2_path = regKey.GetValue("path")
            regKey.Close()
        End If
        TextBox1.Text = rcbot2_path

        regKey = Registry.CurrentUser.OpenSubKey("Software\Valve\Steam\")
        If regKey IsNot Nothing Then
            steamfolder_filename = regKey.GetValue("SteamExe")
            regKey.Close()
        End If
        steamfolder.Text = steamfolder_filename

        ' Entry 0 of the modification list is the unselected state that the launch button rejects.
        modification.SelectedIndex = 0
        pclass.SelectedIndex = 0

        ' Only the first check box is given an explicit setting name here; the loop that follows
        ' passes none.
        add_config(OBJ_CHECK, CheckBox2, "0", "rcbot_addbots")
        For Each checkbox As CheckBox In {voice_commands, aimsmoothing, meleeonly, changeclasses, move_obj, CustomLoadouts, messaround, taunt}
            add_config(OBJ_CHECK, checkbox, "0")
        Next
        ' Slider defaults are taken from the designer value the slider has at load time.
        add_config(OBJ_TRACK, rcbot_skill, rcbot_skill.Value, "rcbot_skill")
        add_config(OBJ_TRACK, rcbot_anglespeed, rcbot_anglespeed.Value, "rcbot_anglespeed")
        add_config(OBJ_TRACK, defendrate, defendrate.Value)
        ' Text boxes and defaults are paired by position, with 15 entries each; a new box needs
        ' its default at the same index.
        Dim textboxes() As TextBox = {min_bots, max_bots, avoid_radius, avoid_strength, min_cc_time, max_cc_time, scout_dj, heavyaimoffset, move_dist, sentry_kpm, disp_health, tele_tpm, disptime, sentrytime, teletime}
        Dim textdefaults() As String = {"0", "32", "80", "100", "60", "180", "0.2", "0.5", "800", "1", "100", "1", "120", "120", "120"}
        For i = 0 To UBound(textboxes)
            add_config(OBJ_TEXT, textboxes(i), textdefaults(i))
        Next

        ' The names given here are the keys used inside each profile's ini file.
        add_profile_config(botprofilelist, "name", pname)
        add_profile_config(botprofilelist, "model", pmodel)
        add_profile_config(botprofilelist, "class", create_profile_combo_box(pclass, gClassArray))
        add_profile_config(botprofilelist, "visionticks", pvisrevs)
        add_profile_config(botprofilelist, "visionticks_clients", pvisrevsclients)
        add_profile_config(botprofilelist, "pathticks", ppathrevs)
        add_profile_config(botprofilelist, "braveness", pbraveness)
        add_profile_config(botprofilelist, "aim_skill", paimskill)
        add_profile_config(botprofilelist, "sensitivity", psensitivity)

        ' Reading comes after registration so lines can be matched to names. The window is filled
        ' afterwards, and the view starts at the first profile.
        read_config_and_profiles()
        updateConfigValuesToWindow()
        currentprofile = 0
        updatecurrentprofile_to_window()
    End Sub

    ''' <summary>
    ''' config.ini holds one "name value" line a setting; a line whose name is no setting is an extra.
    ''' Profiles are read from profiles\1.ini, 2.ini, ... up to the first missing number.
    ''' </summary>
    Private Sub read_config_and_profiles()
        Dim filename As String = rcbot2_path & "\config\config.ini"
        Dim name As String
        Dim found As Boolean
        Dim n As Integer = 1

        If File.Exists(filename) Then
            For Each line As String In File.ReadAllLines(filename)
                ' The name is the text before the first space, and the rest of the line, trimmed,
                ' is the value. For example, "rcbot_skill 0.5" gives the name "rcbot_skill" and
                ' the value "0.5". Every setting with that name gets the value.
                name = line.Split(" "c)(0)
                found = False
                For i = 0 To num_configs - 1
                    If config(i).name = name Then
                        config(i).value = line.Substring(name.Length).Trim()
                        found = True
                    End If
                Next
                ' An unmatched line that is not blank is kept whole as an extra.
                If Not found And line.Trim() <> "" Then
                    extralist.Items.Add(line)
                End If
            Next
        End If

        While File.Exists(profile_filename(n))
            Dim profile As botprofile = New botprofile
            For Each line As String In File.ReadAllLines(profile_filename(n))
                ' Profile lines have the form "key = value" and are split at the first "=". For
                ' example, "name = Bob" gives "name" and "Bob". Lines without "=" are skipped.
                Dim pair() As String = line.Split(New Char() {"="c}, 2)
                If pair.Length = 2 Then
                    add_key_value(profile, pair(0).Trim(), pair(1).Trim())
                End If
            Next
            ' Each file read is appended to botprofilelist, so profiles 1.ini, 2.ini and 4.ini
            ' load as two profiles.
            add_bot_profile(botprofilelist, profile)
            n = n + 1
        End While
    End Sub

    Private Function profile_filename(ByVal n As Integer) As String
        ' For n = 3 this gives the folder followed by \profiles\3.ini.
        Return rcbot2_path & "\profiles\" & n & ".ini"
    End Function

    ''' <summary>
    ''' Writes config.ini (the settings, then the extras) and every profile, and deletes numbered
    ''' profile files past the count, so a removed profile stays removed.
    ''' </summary>
    Private Sub save_config_and_profiles()
        Dim lines As New List(Of String)
        Dim n As Integer

        ' The shown profile's unsaved edits are stored before writing. The count check skips this
        ' when no profiles exist.
        If profileedited And currentprofile < botprofilelist.num_profiles Then
            save_profile_data_from_window(botprofilelist.botprofiles(currentprofile), botprofilelist)
        End If

        ' The window's current values are pulled into config before the lines are built.
        updateConfigValuesFromWindow()
        For i = 0 To num_configs - 1
            lines.Add(config(i).name & " " & config(i).value)
        Next
        For Each extra As String In extralist.Items
            lines.Add(extra)
        Next
        File.WriteAllLines(rcbot2_path & "\config\config.ini", lines)

        ' Profile index n - 1 is written to n.ini, so three profiles become 1.ini to 3.ini. They
        ' are written with " = ", which the reader trims away again.
        For n = 1 To botprofilelist.num_profiles
            lines.Clear()
            For j = 0 To botprofilelist.botprofiles(n - 1).numkeyvalues - 1
                lines.Add(botprofilelist.botprofiles(n - 1).keyvalues(j).name & " = " & botprofilelist.botprofiles(n - 1).keyvalues(j).value)
            Next
            File.WriteAllLines(profile_filename(n), lines)
        Next
        ' n is now num_profiles + 1, the first number past the profiles just written.
        While File.Exists(profile_filename(n))
            File.Delete(profile_filename(n))
            n = n + 1
        End While
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' App ids by position in the modification list: Half-Life 2 Deathmatch, Team Fortress 2 and
        ' Day of Defeat: Source.
        Dim appids() As String = {"", "320", "440", "300"}

        ' Index 0 has no app id in the table, so launching requires a real choice.
        If modification.SelectedIndex = 0 Then
            MsgBox("Select a modification", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' Settings are saved before Steam starts, then the launcher closes.
        save_config_and_profiles()
        Process.Start(steamfolder_filename, "-applaunch " & appids(modification.SelectedIndex))
        Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim dialog As New OpenFileDialog

        ' The chosen executable is used for this session only; it is not written to the registry
        ' here.
        If dialog.ShowDialog() = DialogResult.OK Then
            steamfolder_filename = dialog.FileName
            steamfolder.Text = steamfolder_filename
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Saves everything like the launch button, but closes without starting a game.
        save_config_and_profiles()
        Close()
    End Sub

    ''' <summary>
    ''' Marks the profile edited, as the other profile controls do, so that leaving it prompts a
    ''' save.
    ''' </summary>
    Private Sub ppathrevs_Scroll(sender As Object, e As EventArgs) Handles ppathrevs.Scroll
        profileedited = True
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabPage5_Click(sender As Object, e As EventArgs) Handles TabPage5.Click

    End Sub

    Private Sub disp_health_TextChanged(sender As Object, e As EventArgs) Handles disp_health.TextChanged

    End Sub

    Private Sub disptime_TextChanged(sender As Object, e As EventArgs) Handles disptime.TextChanged

    End Sub

    Private Sub heavyaimoffset_TextChanged(sender As Object, e As EventArgs) Handles heavyaimoffset.TextChanged

    End Sub

    Private Sub max_cc_time_TextChanged(sender As Object, e As EventArgs) Handles max_cc_time.TextChanged

    End Sub

    Private Sub move_dist_TextChanged(sender As Object, e As EventArgs) Handles move_dist.TextChanged

    End Sub

    Private Sub tele_tpm_TextChanged(sender As Object, e As EventArgs) Handles tele_tpm.TextChanged

    End Sub
End Class
