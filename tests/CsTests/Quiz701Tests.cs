/*
 * Checks the password rule on one form reused for four tries, recording each click's message in
 * order.
 */
using System.Windows.Forms;
using Xunit;
using static CsTests.Ui;

namespace CsTests
{
    public class Quiz701Tests
    {
        [Fact]
        public void PasswordNeedsEightCharactersALetterAndADigit()
        {
            var form = new quiz7_01.Form1();
            using (var dialogs = new Dialogs())
            {
                // Only the first passes; the others in turn lack the length, a digit or a letter.
                foreach (var password in new[] { "abcd1234", "ab12", "abcdefgh", "12345678" })
                {
                    Ctl(form, "txtPSW").Text = password;
                    Click(form, "Button1");
                }
                const string refused = "กรุณาตั้งรหัสผ่านให้ตรงเงื่อนไข...";
                Assert.Equal(new[] { "ตั้งรหัสผ่านเรียบร้อยแล้ว", refused, refused, refused }, dialogs.Texts);
            }
        }
    }
}
