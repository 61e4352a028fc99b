using System;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace LanraNix.Utilities
{
    /// <summary>
    /// A message box whose buttons carry the caller's own labels.
    /// </summary>
    public static class MyMsg
    {
        [Flags]
        public enum FlagType
        {
            MB_YESNOCANCEL = 0x3,
            MB_YESNO = 0x4,
            MB_ICONQUESTION = 0x20,
            MF_NORETURN = 0x100,
            MF_NOREGISTRY = 0x200,
            MF_NOLOCATION = 0x400
        }

        public enum DefaultButton
        {
            Button1 = 0, DefaultButton1 = 0,
            Button2 = 1, DefaultButton2 = 1,
            Button3 = 2, DefaultButton3 = 2
        }

        /// <summary>
        /// Shows prompt with one button for each label given (button1 to button3) and returns
        /// MsgBoxResult Yes (6) for the first, No (7) for the second and Cancel (2) for the third or
        /// when the box is closed. MB_ICONQUESTION shows the question icon. The box is centred on
        /// the screen unless left or top is given. No help file is shown.
        /// </summary>
        public static int XMsgBox(string prompt, string title, FlagType flags, DefaultButton defaultButton, int left, int top,
            string button1, string button2, string button3, string helpFile, int helpContext)
        {
            using (Form box = new Form { Text = title, FormBorderStyle = FormBorderStyle.FixedDialog, MinimizeBox = false, MaximizeBox = false, ShowInTaskbar = false,
                StartPosition = left == 0 && top == 0 ? FormStartPosition.CenterScreen : FormStartPosition.Manual, Location = new Point(left, top) })
            {
                int textLeft = 12;
                if (flags.HasFlag(FlagType.MB_ICONQUESTION))
                {
                    box.Controls.Add(new PictureBox { Image = SystemIcons.Question.ToBitmap(), Location = new Point(12, 12), Size = new Size(32, 32) });
                    textLeft = 56;
                }
                int textWidth = 440 - textLeft - 12;
                int textHeight = TextRenderer.MeasureText(prompt, box.Font, new Size(textWidth, 0), TextFormatFlags.WordBreak).Height + 4;
                box.Controls.Add(new Label { Text = prompt, Location = new Point(textLeft, 16), Size = new Size(textWidth, textHeight) });
                int buttonsTop = Math.Max(16 + textHeight, 44) + 16;
                DialogResult[] answers = { DialogResult.Yes, DialogResult.No, DialogResult.Cancel };
                string[] labels = { button1, button2, button3 };
                Button[] shown = new Button[3];
                int right = 440 - 12;
                for (int i = 2; i >= 0; i--)
                {
                    if (labels[i] == null) continue;
                    shown[i] = new Button { Text = labels[i], DialogResult = answers[i], Size = new Size(100, 27), Location = new Point(right - 100, buttonsTop) };
                    box.Controls.Add(shown[i]);
                    right -= 108;
                }
                box.ClientSize = new Size(440, buttonsTop + 27 + 12);
                box.AcceptButton = shown[(int)defaultButton] ?? shown.First(b => b != null);
                box.Shown += (s, e) => ((Button)box.AcceptButton).Focus();
                DialogResult answer = box.ShowDialog();
                return (int)(answer == DialogResult.None ? DialogResult.Cancel : answer);
            }
        }
    }
}
