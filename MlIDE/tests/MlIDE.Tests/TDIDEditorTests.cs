/*
 * Checks TDIDEditor's file commands against real files in a fresh temporary folder. Each command
 * that opens a file dialog is preceded by Ui.ChooseFile, which answers that dialog once it is
 * shown, and the editor's RichTextBox is read to see what Open loaded. Files in Shift_JIS or UTF-8
 * must open to the same text, while each save here must write Shift_JIS.
 */
using System.IO;
using System.Linq;
using System.Text;
using System.Windows.Forms;
using Xunit;

namespace MlIDE.Tests
{
    public class TDIDEditorTests
    {
        [Fact]
        public void OpenShowsShiftJisAndUtf8TextAndSaveWritesShiftJis()
        {
            var editor = new TDIDEditor();
            using (var form = new Form())
            {
                form.Controls.Add(editor);
                form.Show();
                RichTextBox box = editor.Controls.OfType<RichTextBox>().Single();
                string dir = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName;
                string sjis = Path.Combine(dir, "sjis.txt"), utf8 = Path.Combine(dir, "utf8.txt"), saved = Path.Combine(dir, "saved.txt");
                System.IO.File.WriteAllBytes(sjis, Encoding.GetEncoding("shift_jis").GetBytes("あいうえお"));
                System.IO.File.WriteAllBytes(utf8, Encoding.UTF8.GetBytes("かきくけこ"));

                Ui.ChooseFile(sjis);
                Assert.True(editor.Open());
                Assert.Equal("あいうえお", box.Text);
                Ui.ChooseFile(utf8);
                Assert.True(editor.Open());
                Assert.Equal("かきくけこ", box.Text);

                Assert.True(editor.Save());
                // Save goes to the opened UTF-8 file without a dialog and turns its contents into
                // Shift_JIS bytes.
                Assert.Equal(Encoding.GetEncoding("shift_jis").GetBytes("かきくけこ"), System.IO.File.ReadAllBytes(utf8));
                Ui.ChooseFile(saved);
                Assert.True(editor.SaveName());
                Assert.Equal(Encoding.GetEncoding("shift_jis").GetBytes("かきくけこ"), System.IO.File.ReadAllBytes(saved));

                // Save writes again the file that Save As named, not the one opened.
                box.Text = "さしすせそ";
                Assert.True(editor.Save());
                Assert.Equal(Encoding.GetEncoding("shift_jis").GetBytes("さしすせそ"), System.IO.File.ReadAllBytes(saved));

                // DEBUG writes its sample to the temporary folder and leaves the document as it was.
                string sample = Path.Combine(Path.GetTempPath(), "test.rtf");
                // Deleting the sample first makes sure the text read below comes from this click.
                System.IO.File.Delete(sample);
                // The command opens a modal window, and clicking its first button lets the command
                // return.
                Ui.OnNextDialog(dialog => dialog.Controls.OfType<Button>().First().PerformClick());
                editor.Controls.OfType<ToolStrip>().Single().Items["_DEBUG"].PerformClick();
                Assert.Contains("world!", System.IO.File.ReadAllText(sample));
                Assert.Equal("さしすせそ", box.Text);
            }
        }
    }
}
