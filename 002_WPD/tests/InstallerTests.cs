/*
 * Drives the installer end to end: RunInstaller invokes WPD.Program.Main by reflection on a
 * separate STA thread in a chosen UI culture, while a timer records the first visible window's
 * type, title and control texts and then closes it. WithConnection adds a fake printer connection
 * to the current user's registry and removes it afterwards. Tests run serially because they share
 * that registry key and the process's open forms.
 */
using System;
using System.Globalization;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Microsoft.Win32;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace WPD.Tests
{
    public class InstallerTests
    {
        const string Connections = @"Printers\Connections";
        const string Connection = @",,printserver7,plotter";

        // Starts the installer as Program.Main does, in the given UI culture, and returns the type,
        // title and control texts of the window that opens; the window is then closed.
        static string[] RunInstaller(string culture)
        {
            string[] shown = null;
            Thread thread = new Thread(() =>
            {
                // Set on this thread before Main is invoked, so code running there sees the
                // requested culture.
                Thread.CurrentThread.CurrentUICulture = new CultureInfo(culture);
                // Ticks through this thread's message loop, so polling runs every 50 ms once a
                // loop is pumping here.
                System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 50 };
                timer.Tick += (s, e) =>
                {
                    // No visible form yet means the window is still starting; the next tick tries
                    // again.
                    Form form = Application.OpenForms.Cast<Form>().FirstOrDefault(f => f.Visible);
                    if (form == null)
                        return;
                    timer.Stop();
                    // Controls appear in the order they were added, so Form2 yields its type,
                    // title, explanation and server.
                    shown = new[] { form.GetType().Name, form.Text }
                        .Concat(form.Controls.Cast<Control>().Select(c => c.Text)).ToArray();
                    form.Close();
                };
                timer.Start();
                typeof(Form1).Assembly.GetType("WPD.Program")
                    .GetMethod("Main", BindingFlags.NonPublic | BindingFlags.Static).Invoke(null, null);
            });
            thread.SetApartmentState(ApartmentState.STA);
            thread.Start();
            // A window that never appears or never closes fails the test after 30 seconds instead
            // of hanging it.
            Assert.True(thread.Join(30000));
            return shown;
        }

        static void WithConnection(Action act)
        {
            // The name splits on commas into empty, empty, printserver7 and plotter, which is why
            // serverAddress reports printserver7.
            Registry.CurrentUser.CreateSubKey(Connections + @"\" + Connection).Close();
            try
            {
                act();
            }
            finally
            {
                // Runs even when an assertion throws, so later tests start without the connection.
                Registry.CurrentUser.DeleteSubKeyTree(Connections + @"\" + Connection);
            }
        }

        [Fact]
        public void WithoutAConnectionTheLocalInstallerOpensInTheUserLanguageOrUSEnglish()
        {
            // Requires that the current user has no real printer connection, or this fails.
            Assert.Null(new EnumNetPrinters().serverAddress);
            Assert.Equal(new[] { "Form1", "Druckertreiber-Installation", "Den Druckertreiber auf diesem Computer installieren." },
                RunInstaller("de-DE"));
            Assert.Equal(new[] { "Form1", "Printer Driver Installer", "Install the printer driver on this computer." },
                RunInstaller("fr-FR"));
        }

        [Fact]
        public void WithAConnectionTheNetworkInstallerOpensForItsServer()
        {
            WithConnection(() =>
            {
                Assert.Equal("printserver7", new EnumNetPrinters().serverAddress);
                Assert.Equal(new[] { "Form2", "Printer Driver Installer - Network", "Install the printer driver from the print server:", "printserver7" },
                    RunInstaller("en-US"));
            });
        }

        [Fact]
        public void LanguageGivesTheTextOfTheBundledResource()
        {
            Language languages = new Language();
            Assert.Equal("Die Installation muss als Administrator ausgeführt werden.", languages.GetString("label22.Text", "de-DE"));
            Assert.Equal("The installer must be run as an administrator.", languages.GetString("label22.Text", "en-US"));
        }

        [Fact]
        public void OnlyRootIsAnAdministrator()
        {
            Assert.Equal(Environment.UserName == "root", new OSDetails().admin);
        }
    }
}
