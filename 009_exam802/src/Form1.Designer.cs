using System;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace exam8_02
{
    public partial class Form1 : Form
    {
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is not null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        private System.ComponentModel.IContainer components;

        // คำเดือน: กระบวนงาน ต่อไปนี้ จำเป็นสำหรับ Windows Form Designer
        // สามารถแก้ไขได้โดยใช้ Windows Form Designer
        // อย่าแก้ไขด้วย code editor
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label4 = new Label();
            BtnProcess = new Button();
            LabelMaxMin = new Label();
            LabelAvg = new Label();
            Label3 = new Label();
            Label2 = new Label();
            Label1 = new Label();
            TextBox1 = new TextBox();
            SuspendLayout();
            // Label4
            _Label4.AutoSize = true;
            _Label4.Font = new Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _Label4.Location = new Point(149, 23);
            _Label4.Name = "Label4";
            _Label4.Size = new Size(51, 18);
            _Label4.TabIndex = 15;
            _Label4.Text = "คะแนน";
            // BtnProcess
            _BtnProcess.Font = new Font("Microsoft Sans Serif", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _BtnProcess.Location = new Point(152, 270);
            _BtnProcess.Name = "BtnProcess";
            _BtnProcess.Size = new Size(75, 29);
            _BtnProcess.TabIndex = 0;
            _BtnProcess.Text = "Process";
            _BtnProcess.UseVisualStyleBackColor = true;
            // LabelMaxMin
            _LabelMaxMin.AutoSize = true;
            _LabelMaxMin.Font = new Font("Tahoma", 24f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _LabelMaxMin.ForeColor = Color.Brown;
            _LabelMaxMin.Location = new Point(270, 203);
            _LabelMaxMin.Name = "LabelMaxMin";
            _LabelMaxMin.Size = new Size(157, 39);
            _LabelMaxMin.TabIndex = 13;
            _LabelMaxMin.Text = "Max / Min";
            // LabelAvg
            _LabelAvg.AutoSize = true;
            _LabelAvg.Font = new Font("Tahoma", 24f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _LabelAvg.ForeColor = Color.Brown;
            _LabelAvg.Location = new Point(275, 82);
            _LabelAvg.Name = "LabelAvg";
            _LabelAvg.Size = new Size(133, 39);
            _LabelAvg.TabIndex = 12;
            _LabelAvg.Text = "Average";
            // Label3
            _Label3.AutoSize = true;
            _Label3.Font = new Font("Tahoma", 12f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _Label3.Location = new Point(273, 163);
            _Label3.Name = "Label3";
            _Label3.Size = new Size(147, 19);
            _Label3.TabIndex = 11;
            _Label3.Text = "คะแนนสูงสุด / ต่ำสุด";
            // Label2
            _Label2.AutoSize = true;
            _Label2.Font = new Font("Tahoma", 12f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _Label2.Location = new Point(273, 49);
            _Label2.Name = "Label2";
            _Label2.Size = new Size(89, 19);
            _Label2.TabIndex = 10;
            _Label2.Text = "คะแนนเฉลี่ย";
            // Label1
            _Label1.AutoSize = true;
            _Label1.Font = new Font("Tahoma", 11.25f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _Label1.Location = new Point(47, 23);
            _Label1.Name = "Label1";
            _Label1.Size = new Size(42, 18);
            _Label1.TabIndex = 9;
            _Label1.Text = "ลำดับ";
            // TextBox1
            _TextBox1.Font = new Font("Tahoma", 9.75f, FontStyle.Regular, GraphicsUnit.Point, (byte)222);
            _TextBox1.Location = new Point(48, 49);
            _TextBox1.Multiline = true;
            _TextBox1.Name = "TextBox1";
            _TextBox1.ReadOnly = true;
            _TextBox1.ScrollBars = ScrollBars.Vertical;
            _TextBox1.Size = new Size(179, 202);
            _TextBox1.TabIndex = 1;
            // Form1
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(465, 323);
            Controls.Add(Label4);
            Controls.Add(BtnProcess);
            Controls.Add(LabelMaxMin);
            Controls.Add(LabelAvg);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label1);
            Controls.Add(TextBox1);
            Name = "Form1";
            Text = "exam8-02";
            ResumeLayout(false);
            PerformLayout();
        }

        private Label _Label4;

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

        private Button _BtnProcess;

        internal virtual Button BtnProcess
        {
            get
            {
                return _BtnProcess;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = BtnProcess_Click;
                if (_BtnProcess is not null)
                {
                    _BtnProcess.Click -= handler;
                }

                _BtnProcess = value;
                if (_BtnProcess is not null)
                {
                    _BtnProcess.Click += handler;
                }
            }
        }

        private Label _LabelMaxMin;

        internal virtual Label LabelMaxMin
        {
            get
            {
                return _LabelMaxMin;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelMaxMin = value;
            }
        }

        private Label _LabelAvg;

        internal virtual Label LabelAvg
        {
            get
            {
                return _LabelAvg;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _LabelAvg = value;
            }
        }

        private Label _Label3;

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

        private Label _Label2;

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

        private Label _Label1;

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

        private TextBox _TextBox1;

        internal virtual TextBox TextBox1
        {
            get
            {
                return _TextBox1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox1 = value;
            }
        }
    }
}
