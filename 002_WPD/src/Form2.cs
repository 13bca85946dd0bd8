/*
 * Builds the network installer window: its title and explanation come from Language for lang_code,
 * and a second label shows serverAddress exactly as given.
 */
using System.Drawing;
using System.Windows.Forms;

namespace WPD
{
    // The network installer window for the print server serverAddress.
    class Form2 : Form
    {
        internal Label label1;
        internal Label lblServer;

        public Form2(string serverAddress, string lang_code)
        {
            Language languages = new Language();
            Text = languages.GetString("Form2.Text", lang_code);
            ClientSize = new Size(420, 120);
            label1 = new Label();
            label1.Text = languages.GetString("Form2.label1.Text", lang_code);
            label1.Location = new Point(20, 20);
            label1.Size = new Size(380, 40);
            lblServer = new Label();
            lblServer.Text = serverAddress;
            // label1 spans y 20 to 60, so the server label sits 5 pixels below it.
            lblServer.Location = new Point(20, 65);
            lblServer.Size = new Size(380, 20);
            Controls.Add(label1);
            Controls.Add(lblServer);
        }
    }
}
