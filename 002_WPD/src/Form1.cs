/*
 * Builds a fixed 420 by 120 window whose title and single label text come from Language for
 * lang_code.
 */
using System.Drawing;
using System.Windows.Forms;

namespace WPD
{
    // The local installer window.
    class Form1 : Form
    {
        internal Label label1;

        public Form1(string lang_code)
        {
            Language languages = new Language();
            Text = languages.GetString("Form1.Text", lang_code);
            ClientSize = new Size(420, 120);
            label1 = new Label();
            label1.Text = languages.GetString("Form1.label1.Text", lang_code);
            label1.Location = new Point(20, 20);
            // At x 20 and 380 wide, the label leaves 20-pixel margins on both sides of the
            // 420-pixel client area.
            label1.Size = new Size(380, 40);
            Controls.Add(label1);
        }
    }
}
