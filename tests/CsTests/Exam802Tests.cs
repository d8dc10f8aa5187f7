/*
 * Checks the score form: Load fills a text box with twenty numbered scores, and process shows
 * their average and their maximum / minimum.
 */
using System.Windows.Forms;
using Xunit;
using static CsTests.Ui;

namespace CsTests
{
    public class Exam802Tests
    {
        [Fact]
        public void LoadListsTheScoresAndProcessGivesAverageMaxAndMin()
        {
            var form = new exam8_02.Form1();
            // Load is raised directly because the form is never shown. Each row is a two-digit
            // index, two tabs, then the score.
            Raise(form, "Load");
            var list = Ctl(form, "TextBox1").Text.Split(new[] { "\r\n" }, System.StringSplitOptions.RemoveEmptyEntries);
            Assert.Equal(20, list.Length);
            Assert.Equal("01.\t\t65", list[0]);
            Assert.Equal("20.\t\t72", list[19]);
            Click(form, "BtnProcess");
            Assert.Equal("69.3", Ctl(form, "LabelAvg").Text);
            Assert.Equal("88 / 51", Ctl(form, "LabelMaxMin").Text);
        }
    }
}
