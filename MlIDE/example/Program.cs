using System;
using System.Windows.Forms;

namespace MlIDE.Example
{
    /// <summary>
    /// The README's example of the library: a window that hosts TDIDEditor, with a File menu for its commands and the
    /// library's product name and version in the title.
    /// </summary>
    internal static class Program
    {
        [STAThread]
        private static void Main()
        {
            var editor = new TDIDEditor { Dock = DockStyle.Fill };
            var file = new ToolStripMenuItem("File");
            file.DropDownItems.Add("New", null, (sender, e) => editor.New());
            file.DropDownItems.Add("Open", null, (sender, e) => editor.Open());
            file.DropDownItems.Add("Save", null, (sender, e) => editor.Save());
            file.DropDownItems.Add("Save As", null, (sender, e) => editor.SaveName());
            var menu = new MenuStrip();
            menu.Items.Add(file);
            var form = new Form { Text = statics.GetPrductName() + " " + statics.GetVersion(), MainMenuStrip = menu };
            form.Controls.Add(editor);
            form.Controls.Add(menu);
            Application.Run(form);
        }
    }
}
