/*
 * Runs as an installer step during commit and regenerates the RCBot2 hook info file. It reads the
 * install path and a mod choice from the installer context and loads an XML settings file. The
 * file lists URL groups, each with keys, and some keys have derived "other" entries that carry
 * Windows and Linux offsets. For the chosen mod, one group looks up its offsets, and the resulting
 * lines are written ahead of a fixed block of default entries. Any failure leaves the install
 * untouched.
 */
using System;
using System.Collections.Generic;
using System.Collections;
using System.ComponentModel;
using System.Configuration.Install;
using System.Xml.Linq;
using System.IO;

namespace HookInfoUpdate
{
    [RunInstaller(true)]
    public partial class RCBot2HookInfoUpdate : Installer
    {
        /// <summary>
        /// Fixed tail of the output, appended after the looked-up lines on every write; its values
        /// are written verbatim and never parsed here.
        /// </summary>
        const string HookInfoDefault = "gamerules_win=5\r\n" +
"\n" +
"create_gamerules_object_win=\\x55\\x8B\\xEC\\x8B\\x0D\\x2A\\x2A\\x2A\\x2A\\x85\\xC9\\x74\\x07\r\n" +
"set_attribute_value_win =\\x55\\x8B\\xEC\\x83\\xEC\\x14\\x33\\xD2\\x53\\x8B\\xD9\\x56\\x57\\x8B\\x73\\x10\\x85\\xF6\r\n" +
"set_attribute_value_linux = @_ZN14CAttributeList24SetRuntimeAttributeValueEPK28CEconItemAttributeDefinitionf\r\n" +
"get_item_schema_win=\\xE8\\x2A\\x2A\\x2A\\x2A\\x83\\xC0\\x04\\xC3\r\n" +
"get_item_schema_linux = @_Z15GEconItemSchemav\r\n" +
"get_attrib_definition_win=\\x55\\x8B\\xEC\\x83\\xEC\\x18\\x83\\x7D\\x08\\x00\\x53\\x56\\x57\\x8B\\xD9\\x75\\x2A\\x33\\xC0\\x5F\r\n" +
"get_attrib_definition_linux = @_ZN15CEconItemSchema28GetAttributeDefinitionByNameEPKc\r\n" +
"get_attrib_def_id_win=\\x55\\x8B\\xEC\\x83\\xEC\\x2A\\x53\\x56\\x8B\\xD9\\x8D\\x2A\\x2A\\x57\r\n" +
"get_attrib_def_id_linux = @_ZN15CEconItemSchema22GetAttributeDefinitionEi\r\n" +
"attributelist_get_attrib_by_id_win=\\x55\\x8B\\xEC\\x51\\x8B\\xC1\\x53\\x56\\x33\\xF6\\x89\\x45\\xFC\\x8B\\x58\\x10\r\n" +
"attributelist_get_attrib_by_id_linux = @_ZNK14CAttributeList16GetAttributeByIDEi\r\n";

        /// <summary>
        /// Initial value is only a starting point: Commit replaces it with the looked-up lines
        /// before any write.
        /// </summary>
        private string HookInfoUpdated = "removeplayeritem_linux = 27\r\n" +
"getweaponslot_win = 271\r\n" +
"getweaponslot_linux = 272\r\n" +
"runplayermove_tf2_win = 422\r\n" +
"runplayermove_tf2_linux = 423\r\n" +
"givenameditem_win = 475\r\n" +
"givenameditem_linux = 482\r\n" +
"removewearable_win = 431\r\n" +
"removewearable_linux = 432\r\n" +
"equipwearable_win = 430\r\n" +
"equipwearable_linux = 431\r\n";

        public RCBot2HookInfoUpdate()
        {
            InitializeComponent();
        }

        public override void Commit(IDictionary savedState)
        {
            base.Commit(savedState);

            String path = Context.Parameters["path"].ToString();
            // Removes any trailing backslash so joining with "\\" below yields one separator, e.g.
            // "C:\\Game\\" becomes "C:\\Game\\rcbot2_hookinfo_settings.xml".
            path = path.TrimEnd('\\');

            String xmlload = path + "\\rcbot2_hookinfo_settings.xml";
            XElement root;

            try
            {
                root = XElement.Load(xmlload);
            }
            catch (Exception)
            {
                // A missing or malformed settings file ends the commit silently with no
                // hookinfo.ini written.
                return;
            }

            String mod = Context.Parameters["mod"].ToString();

            try
            {
                List<HookInfoURLs> urlsList = new List<HookInfoURLs>();

                foreach (XElement xmlurls in root.Elements("urls"))
                {
                    // A missing "mod", "href", "hookinfoname" or "name" attribute throws here, and
                    // the outer catch abandons the whole update.
                    HookInfoURLs urls = new HookInfoURLs(xmlurls.Attribute("mod").Value);

                    foreach (XElement xmlurl in xmlurls.Elements("url"))
                    {
                        HookInfoURL url = new HookInfoURL(xmlurl.Attribute("href").Value);

                        foreach (XElement xmlkey in xmlurl.Elements("key"))
                        {
                            HookInfoKeyBasic key = new HookInfoKeyBasic(
                                xmlkey.Attribute("hookinfoname").Value,
                                xmlkey.Attribute("name").Value
                            );
                            url.Keys.Add(key);

                            if (xmlkey.HasElements)
                            {
                                foreach (XElement xmlother in xmlkey.Elements("other"))
                                {
                                    // int.Parse throws on a non-numeric offset, which likewise
                                    // aborts the update through the outer catch.
                                    int win = int.Parse(xmlother.Attribute("winoffset").Value);
                                    int lin = int.Parse(xmlother.Attribute("linoffset").Value);

                                    HookInfoOffset offset = new HookInfoOffset(win, lin, lin);

                                    HookInfoKeyFromOther keyFromOther = new HookInfoKeyFromOther(
                                        xmlother.Attribute("hookinfoname").Value,
                                        key, offset);

                                    // Each derived key follows its base key in the same list, so
                                    // the list keeps document order.
                                    url.Keys.Add(keyFromOther);
                                }
                            }
                        }

                        urls.URLS.Add(url);
                    }

                    urlsList.Add(urls);

                }

                String[] hookInfo = null;

                // The list index follows the order of the urls elements in the XML, not their mod
                // attribute: "2" uses the second group and "3" uses the first. If there are too
                // few groups, the lookup throws and the outer catch ends the update. "1" or any
                // other value leaves hookInfo null.
                switch (mod)
                {
                    case "2":
                        hookInfo = urlsList[1].FindOffsets();
                        break;
                    case "3":
                        hookInfo = urlsList[0].FindOffsets();
                        break;
                    case "1":
                        break;
                }

                if (hookInfo == null)
                    return;

                HookInfoUpdated = "";

                // Each line gets CRLF, so three returned lines produce three CRLF-terminated lines
                // before the defaults.
                foreach (String line in hookInfo)
                {
                    HookInfoUpdated += line;
                    HookInfoUpdated += "\r\n";
                }

                String output = HookInfoUpdated + HookInfoDefault;

                // Overwrites any existing hookinfo.ini and needs the rcbot2\config folder to
                // exist; a write failure is swallowed below.
                File.WriteAllText(path + "\\rcbot2\\config\\hookinfo.ini", output);

            }
            catch (Exception)
            {

            }

        }
    }
}
