/*
 * Drives a real EditorFooty inside a shown Form against temporary files. The first test goes
 * through open, a byte-exact copy, search, replace, context-menu edits and save. The second checks
 * the colours that the emphasis rules give to tags, brackets, attributes and strings, in both
 * loaded and typed text.
 */
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using ManagedFooty2;
using MlIDE.Properties;
using Xunit;

namespace MlIDE.Tests
{
    public class EditorFootyTests
    {
        private static readonly Encoding ShiftJis = Encoding.GetEncoding("shift_jis");

        [Fact]
        public void OpensSearchesReplacesAndSavesShiftJisWithCrLf()
        {
            // A fresh random directory keeps page.html and copy.html apart from other runs.
            string dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName;
            string path = Path.Combine(dir, "page.html"), copy = Path.Combine(dir, "copy.html");
            System.IO.File.WriteAllBytes(path, ShiftJis.GetBytes("<html>\r\n日本語 abc\r\nabc 終わり\r\n</html>"));
            using (var form = new Form())
            {
                var editor = new EditorFooty();
                form.Controls.Add(editor);
                // Showing the form creates the controls and raises the editor's Load before any
                // file is opened.
                form.Show();
                string opened = null;
                EventArgsEditState caret = null;
                editor.FileIn += (sender, e) => opened = e.Message;
                editor.EditCurChanged += (sender, e) => caret = e;

                Assert.True(editor.Open(path));
                Assert.Equal(path, opened);
                Assert.False(editor.Modified);
                editor.sSave(copy);
                // With the text unchanged, the Shift JIS and CRLF write reproduces the input bytes
                // exactly.
                Assert.Equal(System.IO.File.ReadAllBytes(path), System.IO.File.ReadAllBytes(copy));

                editor.SerchText("abc", true);
                Assert.Equal(2, caret.Line);
                Assert.Equal(5, caret.Column);
                editor.SerchText("abc", true);
                Assert.Equal(3, caret.Line);
                editor.SerchText("abc", false);
                Assert.Equal(2, caret.Line);
                editor.ReplaceText("置換");
                Assert.True(editor.Modified);

                // The editor's context menu: select all and cut empty it, undo brings the text back.
                Footy2Control footy = editor.Controls.OfType<Footy2Control>().Single();
                string text = footy.Text;
                // Indexes follow the menu order: 7 is select all, 3 is cut and 0 is undo.
                footy.ContextMenuStrip.Items[7].PerformClick();
                footy.ContextMenuStrip.Items[3].PerformClick();
                Assert.Equal("", footy.Text);
                footy.ContextMenuStrip.Items[0].PerformClick();
                Assert.Equal(text, footy.Text);
                // path exists, so Save rewrites it in place and the control's edited flag is
                // cleared.
                Assert.True(editor.Save());
                Assert.False(editor.Modified);
                Assert.Equal(ShiftJis.GetBytes("<html>\r\n日本語 置換\r\nabc 終わり\r\n</html>"), System.IO.File.ReadAllBytes(path));
            }
        }

        [Fact]
        public void ColoursTheTagsThatResourcesName()
        {
            string path = Path.GetTempFileName();
            System.IO.File.WriteAllText(path, "<html><body class=\"x\"></body></html>");
            using (var form = new Form())
            {
                var editor = new EditorFooty();
                form.Controls.Add(editor);
                // Shown first so the emphasis rules exist before the file is loaded and coloured.
                form.Show();
                editor.Open(path);
                Footy2Control footy = editor.Controls.OfType<Footy2Control>().Single();
                // In <html><body class="x">, index 1 with length 4 is html, index 0 is <, index 12
                // with length 5 is class, and index 18 with length 3 is the quoted "x".
                footy.Select(1, 4);
                Assert.Equal(Settings.Default.HTMLTAGCOLOR.ToArgb(), footy.SelectionColor.ToArgb());
                footy.Select(0, 1);
                Assert.Equal(Settings.Default.BracketCOLOR.ToArgb(), footy.SelectionColor.ToArgb());
                footy.Select(12, 5);
                Assert.Equal(Settings.Default.HTMLPROPCOLOR.ToArgb(), footy.SelectionColor.ToArgb());
                footy.Select(18, 3);
                Assert.Equal(Settings.Default.HTMLSTRINGCOLOR.ToArgb(), footy.SelectionColor.ToArgb());

                // Typed text is coloured too: the tags by their rules, the word after them plainly.
                footy.Select(footy.TextLength, 0);
                editor.ReplaceText("<b>x</b> y");
                // Lets the control handle pending messages before its colours are read.
                Application.DoEvents();
                // The inserted text is 10 characters, so TextLength - 9 is the b of <b> and
                // TextLength - 1 is the final y.
                footy.Select(footy.TextLength - 9, 1);
                Assert.Equal(Settings.Default.HTMLTAGCOLOR.ToArgb(), footy.SelectionColor.ToArgb());
                footy.Select(footy.TextLength - 1, 1);
                Assert.Equal(footy.ForeColor.ToArgb(), footy.SelectionColor.ToArgb());
            }
        }
    }
}
