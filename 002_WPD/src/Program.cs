/*
 * Picks the UI language code from the embedded resource names, falling back to en-US when none
 * fits the current UI culture. It then reads the os.admin flag. If that flag is false it shows an
 * error message. If it is true it opens Form2 when EnumNetPrinters supplies a serverAddress, and
 * Form1 otherwise.
 */
using System;
using System.Windows.Forms;
using System.Globalization;
using System.Reflection;

namespace WPD
{
    static class Program
    {
        [STAThread]
        static void Main()
        {        
            Application.EnableVisualStyles();
            Application.SetCompatibleTextRenderingDefault(false);
            
            String lang_code = CultureInfo.CurrentUICulture.Name;
            bool lang_support = false;
            foreach (string resource in Assembly.GetExecutingAssembly().GetManifestResourceNames())
            {
                // With culture de-DE and resource X-de-DE.resources, the text after the first
                // hyphen, cut at the first dot, is de-DE, which matches, so de-DE is kept. With
                // culture de, that same resource gives de-DE, which differs, so the code becomes
                // en-US.
                if (resource.Contains("-" + lang_code))
                {
                    //get the language code of the resource
                    string resource_lang = resource.Substring(resource.IndexOf("-")+1);
                    lang_support = true;
                    if(resource_lang.Remove(resource_lang.IndexOf(".")) != lang_code)
                        lang_code = "en-US";
                }
            }
            // No resource name contained the code at all.
            if (!lang_support)
                lang_code = "en-US";

            Language languages = new Language();

            OSDetails os = new OSDetails();

            //if not running as administrator, do not start program
            if (os.admin == false)
            {
                //show error message
                MessageBox.Show(
                    languages.GetString("label22.Text", lang_code),
                    languages.GetString("Application.Title", lang_code),
                    MessageBoxButtons.OK,
                    MessageBoxIcon.Error);
            }

            if (os.admin == true)
            {
                EnumNetPrinters network_installer = new EnumNetPrinters();
                //if this is NOT a network printer
                if (network_installer.serverAddress == null) //server address is blank
                {
                    //start Form1 normally
                    Application.Run(new Form1(lang_code));
                } else
                {
                    //else start Form2
                    Application.Run(new Form2(network_installer.serverAddress, lang_code));                    
                }
            }
            // Runs after Run returns, and also on the non-admin path.
            Application.Exit();
        }
    }
}
