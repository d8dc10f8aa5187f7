/*
 * Drives the BMI form through Ui, filling its boxes and clicking its buttons, while Dialogs
 * answers any message box a click opens. Processed builds a fresh form on each call, so each case
 * starts from the form's initial state.
 */
using System;
using System.IO;
using System.Windows.Forms;
using Xunit;
using static CsTests.Ui;

namespace CsTests
{
    /// <summary>Runs from the repository root, where the pictures are under C:/vb_project.</summary>
    public class Exam503Tests
    {
        public Exam503Tests()
        {
            // The first .. drops the assembly's file name, so this points five folders above the
            // folder holding the test assembly, and relative paths then resolve from there.
            Environment.CurrentDirectory = Path.GetFullPath(Path.Combine(new Uri(typeof(Exam503Tests).Assembly.CodeBase).LocalPath, "../../../../../.."));
        }

        private static exam5_03.Form1 Processed(string weight, string height)
        {
            var form = new exam5_03.Form1();
            Ctl(form, "TextBox_Name").Text = "Somchai";
            Ctl(form, "TextBox_Weight").Text = weight;
            Ctl(form, "TextBox_Tall").Text = height;
            Click(form, "BtnProcess");
            return form;
        }

        [Fact]
        public void ProcessShowsTheBmiItsBandAndPicture()
        {
            // Height is entered in centimetres: 70 / 1.75² = 22.857…, and a successful process
            // disables the button.
            var form = Processed("70", "175");
            Assert.StartsWith("BMI = 22.857", Ctl(form, "TextBox_BMI").Text);
            Assert.Equal("น้ำหนักปกติ", Ctl(form, "TextBox_Desc").Text);
            Assert.NotNull(((PictureBox)Ctl(form, "Picture")).Image);
            Assert.False(Ctl(form, "BtnProcess").Enabled);
        }

        [Fact]
        public void BandEdgesGoToTheHigherBand()
        {
            // With a 100 cm height the BMI equals the weight, so 23.5, 40 and 18 are the exact BMI
            // values whose band text is checked.
            Assert.Equal("น้ำหนักเกิน/อวบ", Ctl(Processed("23.5", "100"), "TextBox_Desc").Text);
            Assert.Equal("โรคอ้วนขั้นสูงสุด", Ctl(Processed("40", "100"), "TextBox_Desc").Text);
            Assert.Equal("ต่ำกว่าเกณฑ์/ผอม", Ctl(Processed("18", "100"), "TextBox_Desc").Text);
        }

        [Fact]
        public void EmptyOrZeroInputGetsAMessageAndNoResult()
        {
            using (var dialogs = new Dialogs())
            {
                // An empty weight or a zero height leaves the process button enabled and shows one
                // message each, which gives two identical texts in order.
                Assert.True(Ctl(Processed("", "175"), "BtnProcess").Enabled);
                Assert.True(Ctl(Processed("70", "0"), "BtnProcess").Enabled);
                Assert.Equal(new[] { "กรุณากรอกข้อมูลให้ถูกต้อง..", "กรุณากรอกข้อมูลให้ถูกต้อง.." }, dialogs.Texts);
            }
        }

        [Fact]
        public void ReportNamesThePersonAndBandThenNewClears()
        {
            var form = Processed("90", "170");
            using (var dialogs = new Dialogs())
            {
                Click(form, "BtnReport");
                // 90 / 1.70² ≈ 31.1. The report text joins the name and the band with CRLF breaks
                // and ends with one.
                Assert.Equal("คุณ Somchai\r\nด้วยน้ำหนักและส่วนสูงของคุณนั้น\r\n\r\nจัดอยู่ในระดับ : โรคอ้วนขั้น 1\r\n", dialogs.Texts[0]);
            }
            // This click comes after Dialogs is disposed, so New must open no modal box, or
            // nothing would close it.
            Click(form, "BtnNew");
            Assert.Equal("", Ctl(form, "TextBox_BMI").Text);
            Assert.Equal("", Ctl(form, "TextBox_Weight").Text);
            Assert.False(Ctl(form, "BtnReport").Enabled);
            Assert.True(Ctl(form, "BtnProcess").Enabled);
        }

        [Fact]
        public void ExitClosesOnlyOnYes()
        {
            var form = new exam5_03.Form1();
            // The answers are used in order: No keeps the form open, and Yes lets the second click
            // dispose it.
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
