using System.Drawing;
using System.Windows.Forms;

namespace LanraNix.Utilities.View.WinForms
{
    /// <summary>
    /// The colors of the program's data-entry screens.
    /// </summary>
    public static class Style
    {
        static readonly Color FormColor = Color.FromArgb(236, 240, 246);

        public static void ChangeFormColors(Control form)
        {
            form.BackColor = FormColor;
            form.ForeColor = Color.Black;
        }

        /// <summary>
        /// Every editable text box below control gets a white background; the other controls take
        /// their container's.
        /// </summary>
        public static void ChangeControlColors(Control control)
        {
            foreach (Control child in control.Controls)
            {
                if (child is TextBox box && !box.ReadOnly) box.BackColor = Color.White;
                ChangeControlColors(child);
            }
        }
    }
}
