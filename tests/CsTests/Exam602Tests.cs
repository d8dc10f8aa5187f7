/*
 * Checks the multiplication-table form: one process click opens a message box for each table, and
 * exit asks before closing.
 */
using System.Windows.Forms;
using Xunit;
using static CsTests.Ui;

namespace CsTests
{
    public class Exam602Tests
    {
        [Fact]
        public void ProcessShowsTheTablesOneToTwelve()
        {
            var form = new exam6_02.Form1();
            using (var dialogs = new Dialogs())
            {
                // No answers are queued, so Dialogs closes each box with OK and records all
                // twelve. The numbers are padded to a fixed width, so 1 x 1 lines up with 12 x 12.
                Click(form, "BtnProcess");
                Assert.Equal(12, dialogs.Captions.Count);
                Assert.Equal("สูตรคูณแม่ 1", dialogs.Captions[0]);
                Assert.StartsWith("1 x  1 =   1\r\n", dialogs.Texts[0]);
                Assert.Equal("สูตรคูณแม่ 12", dialogs.Captions[11]);
                Assert.EndsWith("12 x 12 = 144\r\n", dialogs.Texts[11]);
            }
        }

        [Fact]
        public void ExitClosesOnlyOnYes()
        {
            var form = new exam6_02.Form1();
            using (new Dialogs("No", "Yes"))
            {
                Click(form, "BtnExit");
                Assert.False(form.IsDisposed);
                Click(form, "BtnExit");
                Assert.True(form.IsDisposed);
            }
        }
    }
}
