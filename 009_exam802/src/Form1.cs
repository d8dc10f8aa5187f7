/*
 * Keeps twenty fixed scores as boxed objects, lists them numbered in the text box when the form
 * loads, and works out their average, highest and lowest when Process is clicked. Both handlers
 * walk the array with a float counter from 1 to 20 and read element i - 1.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Windows.Forms;

namespace exam8_02
{
    [DesignerGenerated]
    public partial class Form1 : Form
    {
        private object[] Score;
        public Form1()
        {
            Load += Form1_Load;
            // The loops stop at a hard-coded 20, so changing the number of scores means changing
            // them too.
            Score = new object[] { 65, 70, 82, 58, 80, 66, 75, 66, 71, 70, 59, 60, 74, 60, 51, 63, 88, 79, 77, 72 };
            InitializeComponent();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            float i;
            string str = "";
            i = 1.0f;
            do
            {
                // The "0#" format pads to two digits, so 1 shows as "01".
                str = Conversions.ToString(Operators.ConcatenateObject(Operators.ConcatenateObject(str + Strings.Format(i, "0#") + ".\t\t", Score[checked((int)Math.Round(i - 1.0f))]), "\r\n"));
                i += 1.0f;
            }
            while (!(i > 20.0f));
            TextBox1.Text = str;
        }

        private void BtnProcess_Click(object sender, EventArgs e)
        {
            float i = 1.0f;
            float sum = default;
            do
            {
                sum = Conversions.ToSingle(Operators.AddObject(sum, Score[checked((int)Math.Round(i - 1.0f))]));
                i += 1.0f;
            }
            while (!(i > 20.0f));
            float max, min;
            // For these scores sum is 1386, so avg is 69.3.
            double avg = sum / 20.0;
            max = Conversions.ToSingle(Score[0]);
            min = Conversions.ToSingle(Score[0]);
            // Starts at the second score because the first already seeds max and min.
            i = 2.0f;
            do
            {
                if (Operators.ConditionalCompareObjectGreater(Score[checked((int)Math.Round(i - 1.0f))], max, false))
                    max = Conversions.ToSingle(Score[checked((int)Math.Round(i - 1.0f))]);
                if (Operators.ConditionalCompareObjectLess(Score[checked((int)Math.Round(i - 1.0f))], min, false))
                    min = Conversions.ToSingle(Score[checked((int)Math.Round(i - 1.0f))]);
                i += 1.0f;
            }
            while (!(i > 20.0f));
            LabelAvg.Text = Conversions.ToString(avg);
            // With these scores this shows "88 / 51".
            LabelMaxMin.Text = Conversions.ToString(max) + " / " + Conversions.ToString(min);
        }
    }
}
