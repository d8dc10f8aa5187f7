namespace quiz7_01 {
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : global::System.Windows.Forms.Form {
        
        //Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing) {
            try {
                if (disposing && components != null) {
                    components.Dispose();
                }
            }
            finally {
                base.Dispose(disposing);
            }
        }
        
        private global::System.ComponentModel.IContainer components;
        
        //NOTE: The following procedure is required by the Windows Form Designer
        //It can be modified using the Windows Form Designer.  
        //Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.Button1 = new global::System.Windows.Forms.Button();
            this.Label1 = new global::System.Windows.Forms.Label();
            this.txtPSW = new global::System.Windows.Forms.TextBox();
            this.SuspendLayout();
            //
            //Button1
            //
            this.Button1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 9.75F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Button1.Location = new global::System.Drawing.Point(156, 73);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(75, 23);
            this.Button1.TabIndex = 5;
            this.Button1.Text = "Submit";
            this.Button1.UseVisualStyleBackColor = true;
            //
            //Label1
            //
            this.Label1.AutoSize = true;
            this.Label1.Font = new global::System.Drawing.Font("Tahoma", 11.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.Label1.Location = new global::System.Drawing.Point(67, 29);
            this.Label1.Name = "Label1";
            this.Label1.Size = new global::System.Drawing.Size(58, 18);
            this.Label1.TabIndex = 4;
            this.Label1.Text = "รหัสผ่าน";
            //
            //txtPSW
            //
            this.txtPSW.Font = new global::System.Drawing.Font("Tahoma", 11.25F, global::System.Drawing.FontStyle.Regular, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.txtPSW.Location = new global::System.Drawing.Point(131, 26);
            this.txtPSW.Name = "txtPSW";
            this.txtPSW.Size = new global::System.Drawing.Size(100, 26);
            this.txtPSW.TabIndex = 3;
            //
            //Form1
            //
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new global::System.Drawing.Size(325, 130);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.txtPSW);
            this.Name = "Form1";
            this.Text = "ตั้งรหัสผ่าน";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        
        private global::System.Windows.Forms.Button _Button1;
        
        internal virtual global::System.Windows.Forms.Button Button1 {
            get {
                return this._Button1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                global::System.EventHandler handler = new global::System.EventHandler(this.Button1_Click);
                if (this._Button1 != null) {
                    this._Button1.Click -= handler;
                }
                this._Button1 = value;
                if (this._Button1 != null) {
                    this._Button1.Click += handler;
                }
            }
        }
        
        private global::System.Windows.Forms.Label _Label1;
        
        internal virtual global::System.Windows.Forms.Label Label1 {
            get {
                return this._Label1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label1 = value;
            }
        }
        
        private global::System.Windows.Forms.TextBox _txtPSW;
        
        internal virtual global::System.Windows.Forms.TextBox txtPSW {
            get {
                return this._txtPSW;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._txtPSW = value;
            }
        }
    }
}
