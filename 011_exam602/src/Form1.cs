/*
 * Shows a small window with a title label and two buttons. Process builds the multiplication
 * tables from 1 to 12 and shows each table in its own message box. Exit asks a Yes/No question and
 * closes the form only on Yes. Each click handler is attached inside the setter of its button
 * property, so the handler follows whichever button object is currently stored there.
 */
using Microsoft.VisualBasic.CompilerServices;

namespace exam6_02
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form1 : System.Windows.Forms.Form
    {
        // Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // The base Dispose sits in finally so it still runs if disposing the component list
            // throws; that list is disposed only on an explicit Dispose call (disposing true) and
            // only when it is not null.
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        public Form1() : base()
        {
            // The property setters run during this call and attach the click handlers, so the
            // buttons respond only once it has finished.
            InitializeComponent();
        }

        private void BtnProcess_Click(object sender, global::System.EventArgs e)
        {
            // Holds the lines of a single table; it is emptied after each message box so that
            // every box shows just one table.
            string table = "";
            // Tables 1 through 12 are shown one after another; each message box is modal, so the
            // next appears only after the previous is closed.
            for (int number = 1; number <= 12; number++)
            {
                for (int multiplier = 1; multiplier <= 12; multiplier++)
                {
                    // In checked arithmetic an overflow throws OverflowException, but the largest
                    // product here is 12 x 12 = 144.
                    int product = checked(number * multiplier);
                    // The multiplier is right-aligned to width 2 and the product to width 3 so the
                    // columns line up. For example, number 7 and multiplier 3 give "7 x  3 =  21"
                    // followed by CRLF.
                    table = table + Conversions.ToString(number) + " x " + string.Format("{0,2}", multiplier) + " = " + string.Format("{0,3}", product) + "\r\n";
                }
                // The caption is fixed text followed by the table number, so the box for table 5
                // ends in "5".
                global::System.Windows.Forms.MessageBox.Show(table, "สูตรคูณแม่ " + Conversions.ToString(number));
                // Without this reset, each box would repeat all earlier tables before the current
                // one.
                table = "";
            }
        }

        private void BtnExit_Click(object sender, global::System.EventArgs e)
        {
            // Shows a Yes/No box with an asterisk icon, and the answer decides whether the form
            // closes.
            global::System.Windows.Forms.DialogResult answer = global::System.Windows.Forms.MessageBox.Show("ต้องการออกจากโปรแกรม", "Question", global::System.Windows.Forms.MessageBoxButtons.YesNo, global::System.Windows.Forms.MessageBoxIcon.Asterisk);
            if (answer == global::System.Windows.Forms.DialogResult.Yes)
            {
                // Any answer other than Yes leaves the form open.
                Close();
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label1 = new global::System.Windows.Forms.Label();
            BtnProcess = new global::System.Windows.Forms.Button();
            BtnExit = new global::System.Windows.Forms.Button();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new global::System.Drawing.Font("Tahoma", 20.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)222);
            Label1.ForeColor = global::System.Drawing.Color.FromArgb(192, 0, 0);
            Label1.Location = new global::System.Drawing.Point(52, 18);
            Label1.Name = "Label1";
            Label1.Size = new global::System.Drawing.Size(279, 33);
            Label1.TabIndex = 0;
            Label1.Text = "ตารางสูตรคูณแม่ 1 - 12";
            // 
            // BtnProcess
            // 
            BtnProcess.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 11.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)222);
            BtnProcess.Location = new global::System.Drawing.Point(139, 83);
            BtnProcess.Name = "BtnProcess";
            BtnProcess.Size = new global::System.Drawing.Size(109, 49);
            BtnProcess.TabIndex = 1;
            BtnProcess.Text = "Process";
            BtnProcess.UseVisualStyleBackColor = true;
            // 
            // BtnExit
            // 
            BtnExit.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 11.25f, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, (byte)222);
            BtnExit.Location = new global::System.Drawing.Point(139, 152);
            BtnExit.Name = "BtnExit";
            BtnExit.Size = new global::System.Drawing.Size(109, 49);
            BtnExit.TabIndex = 2;
            BtnExit.Text = "Exit";
            BtnExit.UseVisualStyleBackColor = true;
            // 
            // Form1
            // 
            AutoScaleDimensions = new global::System.Drawing.SizeF(6.0f, 13.0f);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new global::System.Drawing.Size(383, 245);
            Controls.Add(BtnExit);
            Controls.Add(BtnProcess);
            Controls.Add(Label1);
            Name = "Form1";
            Text = "exam6-02";
            ResumeLayout(false);
            PerformLayout();
        }

        /// <summary>
        /// The backing field for the Label1 property, which reads and writes it through
        /// synchronized accessors.
        /// </summary>
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private global::System.Windows.Forms.Label _Label1;

        internal virtual global::System.Windows.Forms.Label Label1
        {
            // MethodImplOptions.Synchronized makes each call hold a lock on this form instance
            // while it runs.
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BtnProcess")]
        private global::System.Windows.Forms.Button _BtnProcess;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("BtnExit")]
        private global::System.Windows.Forms.Button _BtnExit;

        internal virtual global::System.Windows.Forms.Button BtnProcess
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _BtnProcess;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // A new delegate is built on each set, yet -= still removes the earlier one
                // because delegates compare equal when their target and method match.
                global::System.EventHandler value_Click = new global::System.EventHandler(BtnProcess_Click);
                if (_BtnProcess != null)
                {
                    // Detaches the handler from the previous button, so a replaced button no
                    // longer runs BtnProcess_Click.
                    _BtnProcess.Click -= value_Click;
                }

                _BtnProcess = value;
                if (_BtnProcess != null)
                {
                    // Attaches the handler only when a non-null button is stored; assigning null
                    // just detaches.
                    _BtnProcess.Click += value_Click;
                }
            }
        }

        internal virtual global::System.Windows.Forms.Button BtnExit
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _BtnExit;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                // Uses the same detach-then-attach pattern as BtnProcess, here wiring
                // BtnExit_Click.
                global::System.EventHandler value_Click = new global::System.EventHandler(BtnExit_Click);
                if (_BtnExit != null)
                {
                    _BtnExit.Click -= value_Click;
                }

                _BtnExit = value;
                if (_BtnExit != null)
                {
                    _BtnExit.Click += value_Click;
                }
            }
        }

        /// <summary>
        /// Dispose releases this container when it is non-null.
        /// </summary>
        private global::System.ComponentModel.IContainer components;
    }
}
