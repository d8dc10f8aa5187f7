/*
 * Checks the trimmed password text when Button1 is clicked, and reports success only if it has at
 * least eight characters, an ASCII letter and an ASCII digit.
 */
using System;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace quiz7_01
{
    public partial class Form1
    {
        public Form1()
        {
            InitializeComponent();
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            int I;
            bool b1 = false;
            bool b2 = false;
            bool b3 = false;
            // Trimming comes first, so outer spaces don't count toward the length: "  abc1234 "
            // trims to 7 characters and fails.
            string s = Strings.Trim(txtPSW.Text);
            if (s.Length >= 8)
                b1 = true;
            for (I = 1; I <= Strings.Len(s); I++)
            {
                // Codes 65–90 and 97–122 are A–Z and a–z.
                if ((Strings.Asc(s.Substring(I - 1, 1)) >= 65 & Strings.Asc(s.Substring(I - 1, 1)) <= 90) | (Strings.Asc(s.Substring(I - 1, 1)) >= 97 & Strings.Asc(s.Substring(I - 1, 1)) <= 122))
                {
                    b2 = true;
                    break;
                }
            }
            for (I = 1; I <= Strings.Len(s); I++)
            {
                // Codes 48–57 are 0–9, so "abcdefgh" fails this check.
                if (Strings.Asc(s.Substring(I - 1, 1)) >= 48 & Strings.Asc(s.Substring(I - 1, 1)) <= 57)
                {
                    b3 = true;
                    break;
                }
            }
            if (b1 & b2 & b3)
                MessageBox.Show("ตั้งรหัสผ่านเรียบร้อยแล้ว", "Result");
            else
                MessageBox.Show("กรุณาตั้งรหัสผ่านให้ตรงเงื่อนไข...", "Result", MessageBoxButtons.OK, MessageBoxIcon.Hand);
        }
    }
}
