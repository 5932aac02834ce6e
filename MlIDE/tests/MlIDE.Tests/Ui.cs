/*
 * Lets tests answer modal windows. A Windows Forms timer polls every 100 ms on the UI thread for
 * the newest modal form and hands it to the answer once. ChooseFile uses this to type a path into
 * a file dialog and accept it.
 */
using System;
using System.Linq;
using System.Windows.Forms;

namespace MlIDE.Tests
{
    /// <summary>Answers the modal windows that a command opens, as a user would.</summary>
    internal static class Ui
    {
        public static void OnNextDialog(Action<Form> answer)
        {
            var timer = new Timer { Interval = 100 };
            timer.Tick += (sender, e) =>
            {
                Form dialog = Application.OpenForms.Cast<Form>().LastOrDefault(form => form.Modal);
                if (dialog == null) return;
                // Disposing stops the ticks, so a later dialog is not answered again.
                timer.Dispose();
                answer(dialog);
            };
            timer.Start();
        }

        public static void ChooseFile(string path)
        {
            OnNextDialog(dialog =>
            {
                dialog.Controls.OfType<ComboBox>().First(box => box.DropDownStyle != ComboBoxStyle.DropDownList).Text = path;
                ((Button) dialog.AcceptButton).PerformClick();
            });
        }
    }
}
