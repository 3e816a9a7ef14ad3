/*
 * Tests the RCBot2HookInfoUpdate installer action by building a throwaway folder with a local data
 * file and a settings file, running Install then Commit, and checking the hookinfo.ini text it
 * leaves. The expected output gives each key a _win line and a _linux line, placed ahead of fixed
 * defaults that start with gamerules_win=5.
 */
using System;
using System.Collections;
using System.Configuration.Install;
using System.IO;
using HookInfoUpdate;
using Xunit;

public class RCBot2HookInfoUpdateTests : IDisposable
{
    const string GameData = "\"Offsets\" { \"Alpha\" { \"windows\" \"10\" \"linux\" \"11\" } \"Beta\" { \"windows\" \"20\" \"linux\" \"21\" } }";

    /// <summary>
    /// xUnit creates a new instance for each test, so each run gets a fresh folder, which Dispose
    /// deletes recursively.
    /// </summary>
    readonly string folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"));

    string Ini => Path.Combine(folder, "rcbot2", "config", "hookinfo.ini");

    public void Dispose() => Directory.Delete(folder, true);

    // Lays out an install folder whose settings hold two urls elements, each naming one key of the
    // data file plus the extra keys given, then runs the custom action as the installer host does.
    void Run(string mod, string extraKeys = "", bool withSettings = true)
    {
        Directory.CreateDirectory(Path.Combine(folder, "rcbot2", "config"));
        string data = Path.Combine(folder, "games.txt");
        File.WriteAllText(data, GameData);
        // A file URI lets the href point at the local data file, so no network is needed.
        string href = new Uri(data).AbsoluteUri;
        if (withSettings)
            File.WriteAllText(Path.Combine(folder, "rcbot2_hookinfo_settings.xml"),
                "<settings><urls mod=\"first\"><url href=\"" + href + "\"><key hookinfoname=\"first\" name=\"Beta\" /></url></urls>" +
                "<urls mod=\"second\"><url href=\"" + href + "\">" + extraKeys +
                "<key hookinfoname=\"alpha\" name=\"Alpha\"><other hookinfoname=\"derived\" winoffset=\"-1\" linoffset=\"2\" /></key>" +
                "</url></urls></settings>");

        var action = new RCBot2HookInfoUpdate { Context = new InstallContext() };
        action.Context.Parameters["path"] = folder + "\\";
        action.Context.Parameters["mod"] = mod;
        var state = new Hashtable();
        // Install and Commit share one state table and run in that order, as the installer host
        // calls them.
        action.Install(state);
        action.Commit(state);
    }

    [Fact]
    public void Mod2WritesOffsetsDerivedLinesThenDefaults()
    {
        Run("2");
        // The derived lines add the other element's offsets to Alpha's: 10 + (-1) = 9 for Windows
        // and 11 + 2 = 13 for Linux.
        Assert.StartsWith("alpha_win = 10\r\nalpha_linux = 11\r\nderived_win = 9\r\nderived_linux = 13\r\ngamerules_win=5",
            File.ReadAllText(Ini));
    }

    [Fact]
    public void Mod3TakesTheFirstUrlsElement()
    {
        Run("3");
        // Mod 3 yields only the first urls element's Beta key, with offsets 20 and 21.
        Assert.StartsWith("first_win = 20\r\nfirst_linux = 21\r\ngamerules_win=5", File.ReadAllText(Ini));
    }

    [Fact]
    public void Mod1LeavesAnExistingFileUntouched()
    {
        Directory.CreateDirectory(Path.Combine(folder, "rcbot2", "config"));
        File.WriteAllText(Ini, "kept");
        Run("1");
        Assert.Equal("kept", File.ReadAllText(Ini));
    }

    [Fact]
    public void AKeyMissingFromTheDataGivesNoLinesWhileOthersStillDo()
    {
        Run("2", "<key hookinfoname=\"missing\" name=\"Gamma\" />");
        string text = File.ReadAllText(Ini);
        // Gamma is absent from the data, so no missing_ lines appear, while Alpha's lines still
        // come first.
        Assert.DoesNotContain("missing", text);
        Assert.StartsWith("alpha_win = 10\r\nalpha_linux = 11\r\nderived_win = 9", text);
    }

    [Fact]
    public void AMissingSettingsFileWritesNothing()
    {
        Run("2", withSettings: false);
        Assert.False(File.Exists(Ini));
    }
}
