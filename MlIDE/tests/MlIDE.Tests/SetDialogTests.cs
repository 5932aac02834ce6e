/*
 * Checks that the settings dialog edits Settings.Default in place and that its buttons decide
 * whether the edit lasts. The helper queues an answer before the blocking ShowDialog call. That
 * answer checks the grid's object, sets the bracket colour to green and clicks the named button,
 * and ShowDialog then returns that button's result.
 */
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using MlIDE.Properties;
using Xunit;

namespace MlIDE.Tests
{
    public class SetDialogTests
    {
        private static DialogResult ChangeColourAndPress(string button)
        {
            using (var dialog = new SetDialog())
            {
                Ui.OnNextDialog(shown =>
                {
                    Assert.Same(Settings.Default, shown.Controls.OfType<PropertyGridMarge>().Single().Controls.OfType<PropertyGrid>().Single().SelectedObject);
                    Settings.Default.BracketCOLOR = Color.Green;
                    shown.Controls.OfType<Button>().Single(b => b.Text == button).PerformClick();
                });
                return dialog.ShowDialog();
            }
        }

        [Fact]
        public void OkSavesTheSettingsAndCancelPutsThemBack()
        {
            Assert.Equal(DialogResult.OK, ChangeColourAndPress("OK"));
            // Reload rereads the stored values, so green surviving it means OK saved the change.
            Settings.Default.Reload();
            Assert.Equal(Color.Green, Settings.Default.BracketCOLOR);
            // After a restart the colours left at their defaults come back too.
            Assert.Equal(Color.Brown, new Settings().HTMLTAGCOLOR);

            Settings.Default.Reset();
            // After Reset, Cancel must leave the colour as it was before the dialog changed it.
            Assert.Equal(DialogResult.Cancel, ChangeColourAndPress("キャンセル"));
            Assert.Equal(Color.Blue, Settings.Default.BracketCOLOR);
            Settings.Default.Reset();
        }
    }
}
