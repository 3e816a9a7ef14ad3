// Stand-in for the Windows Installer host of a custom action: it loads the assembly named by the
// first argument, creates each public [RunInstaller(true)] Installer type, fills its Context
// parameters from the following /key=value arguments, and calls Install then Commit with one
// state dictionary.
using System;
using System.Collections;
using System.ComponentModel;
using System.Configuration.Install;
using System.Reflection;

namespace InstallerHost
{
    static class Program
    {
        static void Main(string[] args)
        {
            Assembly assembly = Assembly.LoadFrom(args[0]);
            foreach (Type type in assembly.GetExportedTypes())
            {
                var run = (RunInstallerAttribute)Attribute.GetCustomAttribute(type, typeof(RunInstallerAttribute));
                if (!typeof(Installer).IsAssignableFrom(type) || type.IsAbstract || run == null || !run.RunInstaller)
                    continue;

                Installer installer = (Installer)Activator.CreateInstance(type);
                installer.Context = new InstallContext();
                for (int i = 1; i < args.Length; i++)
                {
                    string[] pair = args[i].TrimStart('/').Split(new[] { '=' }, 2);
                    installer.Context.Parameters[pair[0]] = pair.Length > 1 ? pair[1] : "";
                }

                Hashtable state = new Hashtable();
                installer.Install(state);
                installer.Commit(state);
                Console.WriteLine(type.FullName + ": Install and Commit done");
            }
        }
    }
}
