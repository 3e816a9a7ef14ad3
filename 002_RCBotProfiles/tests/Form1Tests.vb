''' <summary>
''' Tests drive Form1 through its own controls against a temporary RCBot2 folder. xUnit builds a
''' fresh instance for each test, so every test gets its own folder, form and registry entry. The
''' constructor writes the files and points the registry path at the folder. form.Show raises Load,
''' which reads them in. Find and Click reach controls by name. Save tests read the written files
''' back, and Dispose restores the user's path.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The form is built before New writes the files, but nothing is read until Show raises Load.
    ''' </summary>
    ReadOnly form As New Form1()
    ReadOnly settings As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\RCBot2\")
    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the user's value from
    ''' before New overwrites it.
    ''' </summary>
    ReadOnly userpath As Object = settings.GetValue("path")

    ''' <summary>
    ''' An RCBot2 folder of the test's own, named in the registry where the launcher looks for it,
    ''' with a config.ini and two profiles. Dispose puts the user's folder back.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(folder, "config"))
        Directory.CreateDirectory(Path.Combine(folder, "profiles"))
        ' rcbot_max_bots fills max_bots, because add_config prefixes "rcbot_" to the lower-case
        ' control name. rcbot_notice matches no setting, so it becomes an extra.
        File.WriteAllLines(Path.Combine(folder, "config", "config.ini"), {"rcbot_skill 40", "rcbot_addbots 1", "rcbot_max_bots 10", "rcbot_notice 1"})
        ' gravgun_skill matches no profile config, so it is kept only as a pair and written back
        ' unchanged.
        File.WriteAllLines(Path.Combine(folder, "profiles", "1.ini"), {"name = Alpha", "class = 2", "aim_skill = 80", "gravgun_skill = 3"})
        File.WriteAllLines(Path.Combine(folder, "profiles", "2.ini"), {"name = Bravo", "class = -1"})
        settings.SetValue("path", folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        If userpath IsNot Nothing Then settings.SetValue("path", userpath)
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The search is recursive, so it reaches controls inside tabs and group boxes. The first match
    ''' is returned as Object, so callers use late binding.
    ''' </summary>
    Function Find(name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>
    ''' Shows the button's tab first, as a user does: a button on a hidden tab takes no click.
    ''' </summary>
    Sub Click(name As String)
        Dim button As Button = Find(name)
        Dim page As Control = button
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = page
        button.PerformClick()
    End Sub

    Function ReadLines(ParamArray parts() As String) As String()
        Return File.ReadAllLines(Path.Combine(folder, Path.Combine(parts)))
    End Function

    <Fact>
    Public Sub LoadShowsSettingsExtrasAndProfiles()
        form.Show()
        Assert.Equal(40, Find("rcbot_skill").Value)
        Assert.True(Find("CheckBox2").Checked)
        Assert.Equal("10", Find("max_bots").Text)
        Assert.Equal("0.2", Find("scout_dj").Text)
        Assert.Equal({"rcbot_notice 1"}, CType(Find("extralist"), ListBox).Items.Cast(Of String)())
        Assert.Equal("Alpha", Find("pname").Text)
        ' class = 2 is mapped by findClassIndex to the list position holding 2, which the test
        ' expects to be 3.
        Assert.Equal(3, Find("pclass").SelectedIndex)
        Assert.Equal(80, Find("paimskill").Value)
        Assert.Equal("2", Find("profileidmax").Text)
    End Sub

    <Fact>
    Public Sub SaveWritesSettingsExtrasAndProfiles()
        form.Show()
        ' This file is written after loading, so num_profiles is still 2 and saving deletes
        ' numbered files from 3 upward.
        File.WriteAllText(Path.Combine(folder, "profiles", "3.ini"), "name = Surplus")
        Find("taunt").Checked = True
        Find("rcbot_skill").Value = 45
        ' Editing the name sets profileedited, so saving first copies the window into profile 1.
        Find("pname").Text = "Zed"
        Find("pclass").SelectedIndex = 5
        Click("Button3")

        Dim config() As String = ReadLines("config", "config.ini")
        Assert.Contains("rcbot_skill 45", config)
        Assert.Contains("rcbot_taunt 1", config)
        Assert.Contains("rcbot_max_bots 10", config)
        Assert.Equal("rcbot_notice 1", config.Last())
        Dim profile() As String = ReadLines("profiles", "1.ini")
        Assert.Contains("name = Zed", profile)
        ' The saved class is the combo array value at index 5, which the test expects to be 4.
        Assert.Contains("class = 4", profile)
        Assert.Contains("gravgun_skill = 3", profile)
        Assert.Contains("name = Bravo", ReadLines("profiles", "2.ini"))
        Assert.False(File.Exists(Path.Combine(folder, "profiles", "3.ini")))
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub AddAProfileThenStepBackAndNext()
        form.Show()
        Find("pname").Text = "Charlie"
        Click("padd")
        Assert.Equal("3", Find("profileid").Text)
        Assert.Equal("3", Find("profileidmax").Text)
        ' padd ended by reloading the window, which cleared profileedited, so bprev raises no Save
        ' prompt.
        Click("bprev")
        Assert.Equal("Bravo", Find("pname").Text)
        Assert.Equal(0, Find("pclass").SelectedIndex)
        Click("bnext")
        Assert.Equal("Charlie", Find("pname").Text)
        Assert.False(Find("bnext").Enabled)
    End Sub

    <Fact>
    Public Sub ExtrasAddChangeAndRemove()
        File.AppendAllLines(Path.Combine(folder, "config", "config.ini"), {"rcbot_reload"})
        form.Show()
        Dim extralist As ListBox = Find("extralist")
        ' A command without a value shows an empty value.
        extralist.SelectedIndex = 1
        Assert.Equal("", Find("extravalue").Text)
        Find("extraname").Text = "rcbot_debug"
        Find("extravalue").Text = "1"
        Click("addextra")
        ' Index 2 is the item just added after the two read from config.ini.
        extralist.SelectedIndex = 2
        Find("extravalue").Text = "2"
        Click("changeextra")
        Assert.Equal({"rcbot_notice 1", "rcbot_reload", "rcbot_debug 2"}, extralist.Items.Cast(Of String)())
        Click("removeextra")
        ' Nothing is selected after a remove, so a second remove or a change takes no click.
        Click("removeextra")
        Click("changeextra")
        Assert.Equal({"rcbot_notice 1", "rcbot_reload"}, extralist.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub LaunchStartsSteamWithTheGamesAppId()
        Dim steam As String = Path.Combine(folder, "steam")
        ' A shell script stands in for Steam and writes its arguments to a log file. This needs a
        ' Unix-like system.
        File.WriteAllText(steam, "#!/bin/sh" & vbLf & "echo ""$*"" > """ & steam & ".log""" & vbLf)
        Process.Start("chmod", "+x " & steam).WaitForExit()
        Dim steamkey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Valve\Steam\")
        Dim usersteam As Object = steamkey.GetValue("SteamExe")
        steamkey.SetValue("SteamExe", steam)
        form.Show()
        ' Position 2 maps to app id 440 in Button1_Click.
        Find("modification").SelectedIndex = 2
        Click("Button1")

        ' Process.Start does not wait, so this polls up to 100 times at 100 ms, about ten seconds.
        For i = 1 To 100
            If File.Exists(steam & ".log") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' The user's Steam path is restored before the asserts, so a failed assert does not leave
        ' it changed.
        If usersteam IsNot Nothing Then steamkey.SetValue("SteamExe", usersteam)
        Assert.Equal("-applaunch 440", File.ReadAllText(steam & ".log").Trim())
        Assert.True(File.Exists(Path.Combine(folder, "config", "config.ini")))
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub BotCountsKeepMinimumNoGreaterThanMaximum()
        form.Show()
        ' Min 20 is above the loaded max of 10, so the min handler raises max to 20.
        Find("min_bots").Text = "20"
        Assert.Equal("20", Find("max_bots").Text)
        ' Max 5 is below min 20, so the max handler lowers min to 5.
        Find("max_bots").Text = "5"
        Assert.Equal("5", Find("min_bots").Text)
    End Sub
End Class
