/*
 * A Windows Forms window that takes a name, a weight in kilograms and a height in centimetres,
 * works out the body-mass index, and shows a category text and a matching picture.
 * InitializeComponent creates the controls through wrapping properties, and the setters of the
 * four button properties attach their Click handlers. Process checks the input, stores the weight,
 * height, BMI, category text and picture name in fields, then shows the results and changes which
 * buttons are enabled. Report reads the stored category, New clears everything and restores the
 * starting state, and Exit asks before closing. The enabled buttons enforce the order: Process
 * comes first, and New and Report become usable only after a successful Process.
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace exam5_03
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form1 : Form
    {

        /// <summary>
        /// These fields hold the results of the last successful Process click. Report later reads
        /// mTxt, so it must be set before Report is enabled.
        /// </summary>
        float mBMI;
        float mWeight;
        float mTall;
        /// <summary>
        /// New resets mTxt and mPic to empty strings, so Report cannot run on stale text until
        /// Process runs again.
        /// </summary>
        string mTxt;
        string mPic;
        #region Windows Form Designer generated code
        /// <summary>
        /// The components container is disposed only when disposing is true and it exists. The base
        /// Dispose call sits in finally, so it still runs if that disposal throws.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }
        
        /// <summary>
        /// The controls exist, and their Click handlers are attached, only after
        /// InitializeComponent returns.
        /// </summary>
        public Form1()
        {
            InitializeComponent();
        }
        //Required by the Windows Form Designer

        private System.ComponentModel.IContainer components;

        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.Label1 = new Label();
            this.Label2 = new Label();
            this.Label3 = new Label();
            this.TextBox_Weight = new TextBox();
            this.TextBox_Tall = new TextBox();
            this.BtnProcess = new Button();
            this.BtnNew = new Button();
            this.BtnExit = new Button();
            this.TextBox_BMI = new TextBox();
            this.TextBox_Desc = new TextBox();
            this.Picture = new PictureBox();
            this.TextBox_Name = new TextBox();
            this.Label4 = new Label();
            this.BtnReport = new Button();
            ((System.ComponentModel.ISupportInitialize)this.Picture).BeginInit();
            this.SuspendLayout();
            //
            //Label1
            //
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("Tahoma", 20.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.Label1.Location = new System.Drawing.Point(125, 18);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(447, 33);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "โปรแกรมคำนวณค่าดัชนีมวลกาย (BMI)";
            //
            //Label2
            //
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("Tahoma", 12f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.Label2.Location = new System.Drawing.Point(44, 123);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(126, 19);
            this.Label2.TabIndex = 1;
            this.Label2.Text = "น้ำหนัก (กิโลกรัม)";
            //
            //Label3
            //
            this.Label3.AutoSize = true;
            this.Label3.Font = new System.Drawing.Font("Tahoma", 12f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.Label3.Location = new System.Drawing.Point(30, 162);
            this.Label3.Name = "Label3";
            this.Label3.Size = new System.Drawing.Size(140, 19);
            this.Label3.TabIndex = 2;
            this.Label3.Text = "ส่วนสูง (เซนติเมตร)";
            //
            //TextBox_Weight
            //
            this.TextBox_Weight.Font = new System.Drawing.Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.TextBox_Weight.Location = new System.Drawing.Point(179, 123);
            this.TextBox_Weight.Name = "TextBox_Weight";
            this.TextBox_Weight.Size = new System.Drawing.Size(60, 26);
            this.TextBox_Weight.TabIndex = 1;
            //
            //TextBox_Tall
            //
            this.TextBox_Tall.Font = new System.Drawing.Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.TextBox_Tall.Location = new System.Drawing.Point(179, 162);
            this.TextBox_Tall.Name = "TextBox_Tall";
            this.TextBox_Tall.Size = new System.Drawing.Size(60, 26);
            this.TextBox_Tall.TabIndex = 2;
            //
            //BtnProcess
            //
            this.BtnProcess.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.BtnProcess.Location = new System.Drawing.Point(104, 220);
            this.BtnProcess.Name = "BtnProcess";
            this.BtnProcess.Size = new System.Drawing.Size(81, 38);
            this.BtnProcess.TabIndex = 3;
            this.BtnProcess.Text = "Process";
            this.BtnProcess.UseVisualStyleBackColor = true;
            //
            //BtnNew
            //
            this.BtnNew.Enabled = false;
            this.BtnNew.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.BtnNew.Location = new System.Drawing.Point(201, 220);
            this.BtnNew.Name = "BtnNew";
            this.BtnNew.Size = new System.Drawing.Size(81, 38);
            this.BtnNew.TabIndex = 4;
            this.BtnNew.Text = "New";
            this.BtnNew.UseVisualStyleBackColor = true;
            //
            //BtnExit
            //
            this.BtnExit.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.BtnExit.Location = new System.Drawing.Point(201, 279);
            this.BtnExit.Name = "BtnExit";
            this.BtnExit.Size = new System.Drawing.Size(81, 38);
            this.BtnExit.TabIndex = 6;
            this.BtnExit.Text = "Exit";
            this.BtnExit.UseVisualStyleBackColor = true;
            //
            //TextBox_BMI
            //
            this.TextBox_BMI.BackColor = System.Drawing.Color.Black;
            this.TextBox_BMI.Font = new System.Drawing.Font("Tahoma", 20.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.TextBox_BMI.ForeColor = System.Drawing.Color.White;
            this.TextBox_BMI.Location = new System.Drawing.Point(413, 354);
            this.TextBox_BMI.Name = "TextBox_BMI";
            this.TextBox_BMI.Size = new System.Drawing.Size(224, 40);
            this.TextBox_BMI.TabIndex = 8;
            this.TextBox_BMI.TextAlign = HorizontalAlignment.Center;
            this.TextBox_BMI.Visible = false;
            //
            //TextBox_Desc
            //
            this.TextBox_Desc.BackColor = System.Drawing.Color.Yellow;
            this.TextBox_Desc.BorderStyle = BorderStyle.None;
            this.TextBox_Desc.Font = new System.Drawing.Font("Tahoma", 20.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.TextBox_Desc.ForeColor = System.Drawing.Color.Black;
            this.TextBox_Desc.Location = new System.Drawing.Point(413, 401);
            this.TextBox_Desc.Name = "TextBox_Desc";
            this.TextBox_Desc.Size = new System.Drawing.Size(224, 33);
            this.TextBox_Desc.TabIndex = 9;
            this.TextBox_Desc.Text = "---";
            this.TextBox_Desc.TextAlign = HorizontalAlignment.Center;
            this.TextBox_Desc.Visible = false;
            //
            //Picture
            //
            this.Picture.Image = My.Resources.Resources.BMI;
            this.Picture.Location = new System.Drawing.Point(391, 79);
            this.Picture.Name = "Picture";
            this.Picture.Size = new System.Drawing.Size(268, 247);
            this.Picture.SizeMode = PictureBoxSizeMode.Zoom;
            this.Picture.TabIndex = 10;
            this.Picture.TabStop = false;
            //
            //TextBox_Name
            //
            this.TextBox_Name.Font = new System.Drawing.Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.TextBox_Name.Location = new System.Drawing.Point(179, 81);
            this.TextBox_Name.Name = "TextBox_Name";
            this.TextBox_Name.Size = new System.Drawing.Size(175, 26);
            this.TextBox_Name.TabIndex = 0;
            //
            //Label4
            //
            this.Label4.AutoSize = true;
            this.Label4.Font = new System.Drawing.Font("Tahoma", 12f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.Label4.Location = new System.Drawing.Point(44, 83);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(92, 19);
            this.Label4.TabIndex = 12;
            this.Label4.Text = "ชื่อ-นามสกุล";
            //
            //BtnReport
            //
            this.BtnReport.Enabled = false;
            this.BtnReport.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            this.BtnReport.Location = new System.Drawing.Point(104, 279);
            this.BtnReport.Name = "BtnReport";
            this.BtnReport.Size = new System.Drawing.Size(81, 38);
            this.BtnReport.TabIndex = 5;
            this.BtnReport.Text = "Report";
            this.BtnReport.UseVisualStyleBackColor = true;
            //
            //Form1
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(713, 466);
            this.Controls.Add(this.BtnReport);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.TextBox_Name);
            this.Controls.Add(this.Picture);
            this.Controls.Add(this.TextBox_Desc);
            this.Controls.Add(this.TextBox_BMI);
            this.Controls.Add(this.BtnExit);
            this.Controls.Add(this.BtnNew);
            this.Controls.Add(this.BtnProcess);
            this.Controls.Add(this.TextBox_Tall);
            this.Controls.Add(this.TextBox_Weight);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Name = "Form1";
            this.Text = "exam5-03";
            ((System.ComponentModel.ISupportInitialize)this.Picture).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        /// <summary>
        /// This wrapper only stores the control. The setter is Synchronized, so it locks the form
        /// instance while assigning, and no handler is involved.
        /// </summary>
        internal virtual Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        internal virtual Label Label2
        {
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        internal virtual Label Label3
        {
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        internal virtual TextBox TextBox_Weight
        {
            get
            {
                return _TextBox_Weight;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox_Weight = value;
            }
        }

        internal virtual TextBox TextBox_Tall
        {
            get
            {
                return _TextBox_Tall;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox_Tall = value;
            }
        }

        internal virtual Button BtnProcess
        {
            get
            {
                return _BtnProcess;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The handler is removed from the old button before the new one is stored, then
                // added to the new one. It therefore follows whichever button the property holds
                // and is never attached twice, and assigning null simply detaches it.
                System.EventHandler handler = BtnProcess_Click;
                if (_BtnProcess != null)
                {
                    _BtnProcess.Click -= handler;
                }
                _BtnProcess = value;
                if (_BtnProcess != null)
                {
                    _BtnProcess.Click += handler;
                }
            }
        }

        internal virtual Button BtnNew
        {
            get
            {
                return _BtnNew;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same detach-then-attach pattern as BtnProcess. InitializeComponent assigning
                // this property is what connects BtnNew_Click.
                System.EventHandler handler = BtnNew_Click;
                if (_BtnNew != null)
                {
                    _BtnNew.Click -= handler;
                }
                _BtnNew = value;
                if (_BtnNew != null)
                {
                    _BtnNew.Click += handler;
                }
            }
        }

        internal virtual Button BtnExit
        {
            get
            {
                return _BtnExit;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same pattern again, binding BtnExit_Click to whichever button the property
                // currently holds.
                System.EventHandler handler = BtnExit_Click;
                if (_BtnExit != null)
                {
                    _BtnExit.Click -= handler;
                }
                _BtnExit = value;
                if (_BtnExit != null)
                {
                    _BtnExit.Click += handler;
                }
            }
        }

        internal virtual TextBox TextBox_BMI
        {
            get
            {
                return _TextBox_BMI;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox_BMI = value;
            }
        }

        internal virtual TextBox TextBox_Desc
        {
            get
            {
                return _TextBox_Desc;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox_Desc = value;
            }
        }

        internal virtual PictureBox Picture
        {
            get
            {
                return _Picture;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Picture = value;
            }
        }

        internal virtual TextBox TextBox_Name
        {
            get
            {
                return _TextBox_Name;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox_Name = value;
            }
        }

        internal virtual Label Label4
        {
            get
            {
                return _Label4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        internal virtual Button BtnReport
        {
            get
            {
                return _BtnReport;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same pattern, so BtnReport_Click is attached when InitializeComponent creates
                // the Report button.
                System.EventHandler handler = BtnReport_Click;
                if (_BtnReport != null)
                {
                    _BtnReport.Click -= handler;
                }
                _BtnReport = value;
                if (_BtnReport != null)
                {
                    _BtnReport.Click += handler;
                }
            }
        }

        /// <summary>
        /// The backing fields are hidden from the debugger. AccessedThroughProperty names the
        /// property that must be used instead, because assigning these fields directly would skip
        /// the handler wiring in the button setters.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label1")]
            private Label _Label1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label2")]
            private Label _Label2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label3")]
            private Label _Label3;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox_Weight")]
            private TextBox _TextBox_Weight;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox_Tall")]
            private TextBox _TextBox_Tall;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("BtnProcess")]
            private Button _BtnProcess;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("BtnNew")]
            private Button _BtnNew;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("BtnExit")]
            private Button _BtnExit;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox_BMI")]
            private TextBox _TextBox_BMI;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox_Desc")]
            private TextBox _TextBox_Desc;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Picture")]
            private PictureBox _Picture;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox_Name")]
            private TextBox _TextBox_Name;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label4")]
            private Label _Label4;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("BtnReport")]
            private Button _BtnReport;
        #endregion

        /// <summary>
        /// Reads the two input boxes, computes BMI, picks a category text and picture file, then
        /// switches the form into the result state.
        /// </summary>
        private void BtnProcess_Click(System.Object sender, System.EventArgs e)
        {
            // An empty box, text that is not a number or a height of zero gives a message, and
            // nothing changes.
            if (!float.TryParse(TextBox_Weight.Text, out _) || !float.TryParse(TextBox_Tall.Text, out float tall) || tall == 0f)
            {
                MessageBox.Show("กรุณากรอกข้อมูลให้ถูกต้อง..");
                return;
            }
            // The check above has already shown that both texts parse, so these conversions read
            // the same validated text into the fields.
            mWeight = Convert.ToSingle(TextBox_Weight.Text);
            mTall = Convert.ToSingle(TextBox_Tall.Text);

            // Height arrives in centimetres and is divided by 100 to get metres before squaring,
            // e.g. 70 kg at 175 cm gives 70 / 1.75² ≈ 22.86.
            mBMI = (float)(mWeight / Math.Pow(mTall / 100, 2));
            // The bands are tested from highest to lowest, and each lower bound is inclusive. For
            // example, exactly 23.5 lands in the 23.5–28.5 band with Fat03.jpg, and the 22.86 from
            // the example above lands in the 18.5–23.5 band with Fat02.jpg. A negative weight
            // gives a negative BMI, which falls into the below-18.5 band.
            if (mBMI >= 40f)
            {
                mTxt = "โรคอ้วนขั้นสูงสุด";
                mPic = "Fat06.jpg";
            }
            else if ((mBMI >= 35f) && (mBMI < 40f))
            {
                mTxt = "โรคอ้วนขั้น 2";
                mPic = "Fat05.jpg";
            }
            else if ((mBMI >= 28.5f) && (mBMI < 35f))
            {
                mTxt = "โรคอ้วนขั้น 1";
                mPic = "Fat04.jpg";
            }
            else if ((mBMI >= 23.5f) && (mBMI < 28.5f))
            {
                mTxt = "น้ำหนักเกิน/อวบ";
                mPic = "Fat03.jpg";
            }
            else if ((mBMI >= 18.5f) && (mBMI < 23.5f))
            {
                mTxt = "น้ำหนักปกติ";
                mPic = "Fat02.jpg";
            }
            else if (mBMI < 18.5f)
            {
                mTxt = "ต่ำกว่าเกณฑ์/ผอม";
                mPic = "Fat01.jpg";
            }
            else
            {
                // Only a NaN BMI could reach this branch, since every real or infinite value
                // matches one of the comparisons above, and the check on the input rules it out.
                mTxt = "Error!";
            }
            // Process is disabled so another calculation requires New first. Report is enabled
            // only now because it depends on mTxt being set.
            TextBox_BMI.Visible = true;
            TextBox_Desc.Visible = true;
            BtnProcess.Enabled = false;
            BtnNew.Enabled = true;
            BtnReport.Enabled = true;

            // The value is turned into text without any rounding step here.
            TextBox_BMI.Text = "BMI = " + Conversions.ToString(mBMI);
            TextBox_Desc.Text = mTxt;
            // The picture is read from disk by file name at run time rather than from
            // resources.
            Picture.Image = Image.FromFile("C:/vb_project/" + mPic);

        }

        /// <summary>
        /// Returns the form to its starting state: buttons as at startup, result boxes hidden and
        /// emptied, input boxes cleared, and focus on the name box.
        /// </summary>
        private void BtnNew_Click(System.Object sender, System.EventArgs e)
        {
            BtnNew.Enabled = false;
            BtnProcess.Enabled = true;
            BtnReport.Enabled = false;
            TextBox_BMI.Text = "";
            TextBox_Desc.Text = "";
            TextBox_Name.Text = "";
            TextBox_BMI.Visible = false;
            TextBox_Desc.Visible = false;
            TextBox_Weight.Clear();
            TextBox_Tall.Clear();
            TextBox_Name.Focus();
            // The default picture is loaded from the same folder as the category pictures.
            // Image.FromFile throws if the file is not there.
            Picture.Image = Image.FromFile("C:/vb_project/BMI.jpg");
            mPic = "";
            mTxt = "";
        }

        /// <summary>
        /// Builds a multi-line message joined with CRLF line breaks. The name is read from the box
        /// at click time, so an edit made after Process shows up in the report.
        /// </summary>
        private void BtnReport_Click(System.Object sender, System.EventArgs e)
        {
            string Report = "";

            Report = Report + "คุณ " + TextBox_Name.Text + "\r\n";
            Report = Report + "ด้วยน้ำหนักและส่วนสูงของคุณนั้น" + "\r\n"  + "\r\n" ;
            Report = Report + "จัดอยู่ในระดับ : " + mTxt + "\r\n";

            MessageBox.Show(Report, "Report", MessageBoxButtons.OK, MessageBoxIcon.Asterisk);
        }

        private void BtnExit_Click(System.Object sender, System.EventArgs e)
        {
            bool ans;

            // Only a Yes answer closes the form; No leaves it open unchanged.
            ans = MessageBox.Show("ต้องการออกจากโปรแกรม", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Asterisk) == DialogResult.Yes;

            if (ans == true) //Yes
            {
                Close();
            }
            else
            {
                // No
            }

        }
    }

}
