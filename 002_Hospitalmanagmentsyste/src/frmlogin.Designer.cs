namespace Hospital_managment_syste
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmlogin : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;
        
        private global::System.Windows.Forms.Label _Label1;
        
        private global::System.Windows.Forms.Label _Label2;
        
        private global::System.Windows.Forms.Label _Label3;
        
        private global::System.Windows.Forms.TextBox _TextBox1;
        
        private global::System.Windows.Forms.TextBox _TextBox2;
        
        private global::System.Windows.Forms.Button _Button1;
        
        private global::System.Windows.Forms.Button _Button2;
        
        private global::Microsoft.VisualBasic.Compatibility.VB6.ADODC _Adodc1;
        
        private global::System.Windows.Forms.Panel _Panel1;
        
        private global::System.Windows.Forms.LinkLabel _LinkLabel1;

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
        
        internal virtual global::System.Windows.Forms.Label Label1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Label1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label1 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Label2;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label2 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Label Label3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Label3;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox TextBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._TextBox1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._TextBox1 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.TextBox TextBox2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._TextBox2;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._TextBox2 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Button Button1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Button1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if ((this._Button1 != null))
                {
                    this._Button1.Click -= new global::System.EventHandler(this.Button1_Click);
                }
                this._Button1 = value;
                if ((this._Button1 != null))
                {
                    this._Button1.Click += new global::System.EventHandler(this.Button1_Click);
                }
            }
        }
        
        internal virtual global::System.Windows.Forms.Button Button2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Button2;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if ((this._Button2 != null))
                {
                    this._Button2.Click -= new global::System.EventHandler(this.Button2_Click);
                }
                this._Button2 = value;
                if ((this._Button2 != null))
                {
                    this._Button2.Click += new global::System.EventHandler(this.Button2_Click);
                }
            }
        }
        
        internal virtual global::Microsoft.VisualBasic.Compatibility.VB6.ADODC Adodc1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Adodc1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Adodc1 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.Panel Panel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._Panel1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                this._Panel1 = value;
            }
        }
        
        internal virtual global::System.Windows.Forms.LinkLabel LinkLabel1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return this._LinkLabel1;
            }
            [global::System.Diagnostics.DebuggerNonUserCode(), global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if ((this._LinkLabel1 != null))
                {
                    this._LinkLabel1.LinkClicked -= new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.LinkLabel1_LinkClicked);
                }
                this._LinkLabel1 = value;
                if ((this._LinkLabel1 != null))
                {
                    this._LinkLabel1.LinkClicked += new global::System.Windows.Forms.LinkLabelLinkClickedEventHandler(this.LinkLabel1_LinkClicked);
                }
            }
        }
        
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.Label1 = new global::System.Windows.Forms.Label();
            this.Label2 = new global::System.Windows.Forms.Label();
            this.Label3 = new global::System.Windows.Forms.Label();
            this.TextBox1 = new global::System.Windows.Forms.TextBox();
            this.TextBox2 = new global::System.Windows.Forms.TextBox();
            this.Button1 = new global::System.Windows.Forms.Button();
            this.Button2 = new global::System.Windows.Forms.Button();
            this.Adodc1 = new global::Microsoft.VisualBasic.Compatibility.VB6.ADODC();
            this.Panel1 = new global::System.Windows.Forms.Panel();
            this.LinkLabel1 = new global::System.Windows.Forms.LinkLabel();
            this.Panel1.SuspendLayout();
            this.SuspendLayout();
            //
            // Label1
            //
            this.Label1.AutoSize = true;
            this.Label1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 15.75F, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Label1.Location = new global::System.Drawing.Point(97, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new global::System.Drawing.Size(70, 25);
            this.Label1.TabIndex = 0;
            this.Label1.Text = "Login";
            //
            // Label2
            //
            this.Label2.AutoSize = true;
            this.Label2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25F);
            this.Label2.Location = new global::System.Drawing.Point(54, 60);
            this.Label2.Name = "Label2";
            this.Label2.Size = new global::System.Drawing.Size(60, 13);
            this.Label2.TabIndex = 1;
            this.Label2.Text = "User Name";
            //
            // Label3
            //
            this.Label3.AutoSize = true;
            this.Label3.Location = new global::System.Drawing.Point(64, 103);
            this.Label3.Name = "Label3";
            this.Label3.Size = new global::System.Drawing.Size(53, 13);
            this.Label3.TabIndex = 2;
            this.Label3.Text = "Password";
            //
            // TextBox1
            //
            this.TextBox1.Location = new global::System.Drawing.Point(118, 60);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new global::System.Drawing.Size(100, 20);
            this.TextBox1.TabIndex = 0;
            //
            // TextBox2
            //
            this.TextBox2.Location = new global::System.Drawing.Point(118, 96);
            this.TextBox2.Name = "TextBox2";
            this.TextBox2.Size = new global::System.Drawing.Size(100, 20);
            this.TextBox2.TabIndex = 1;
            //
            // Button1
            //
            this.Button1.Location = new global::System.Drawing.Point(39, 169);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(75, 23);
            this.Button1.TabIndex = 2;
            this.Button1.Text = "Sign In";
            this.Button1.UseVisualStyleBackColor = true;
            //
            // Button2
            //
            this.Button2.Location = new global::System.Drawing.Point(143, 169);
            this.Button2.Name = "Button2";
            this.Button2.Size = new global::System.Drawing.Size(75, 23);
            this.Button2.TabIndex = 4;
            this.Button2.Text = "Exit";
            this.Button2.UseVisualStyleBackColor = true;
            //
            // Adodc1
            //
            this.Adodc1.BackColor = global::System.Drawing.SystemColors.Control;
            this.Adodc1.BOFAction = global::Microsoft.VisualBasic.Compatibility.VB6.ADODC.BOFActionEnum.adDoMoveFirst;
            this.Adodc1.CommandTimeout = 0;
            this.Adodc1.CommandType = global::ADODB.CommandTypeEnum.adCmdUnknown;
            this.Adodc1.ConnectionString = null;
            this.Adodc1.CursorLocation = global::ADODB.CursorLocationEnum.adUseClient;
            this.Adodc1.CursorType = global::ADODB.CursorTypeEnum.adOpenStatic;
            this.Adodc1.EOFAction = global::Microsoft.VisualBasic.Compatibility.VB6.ADODC.EOFActionEnum.adDoMoveLast;
            this.Adodc1.Location = new global::System.Drawing.Point(85, 228);
            this.Adodc1.LockType = global::ADODB.LockTypeEnum.adLockOptimistic;
            this.Adodc1.Mode = global::ADODB.ConnectModeEnum.adModeUnknown;
            this.Adodc1.Name = "Adodc1";
            this.Adodc1.Orientation = global::Microsoft.VisualBasic.Compatibility.VB6.ADODC.OrientationEnum.adHorizontal;
            this.Adodc1.Size = new global::System.Drawing.Size(130, 26);
            this.Adodc1.TabIndex = 7;
            this.Adodc1.Text = "Adodc1";
            this.Adodc1.Visible = false;
            //
            // Panel1
            //
            this.Panel1.BorderStyle = global::System.Windows.Forms.BorderStyle.FixedSingle;
            this.Panel1.Controls.Add(this.LinkLabel1);
            this.Panel1.Controls.Add(this.Button2);
            this.Panel1.Controls.Add(this.Button1);
            this.Panel1.Controls.Add(this.TextBox2);
            this.Panel1.Controls.Add(this.TextBox1);
            this.Panel1.Controls.Add(this.Label3);
            this.Panel1.Controls.Add(this.Label2);
            this.Panel1.Controls.Add(this.Label1);
            this.Panel1.Location = new global::System.Drawing.Point(18, 15);
            this.Panel1.Name = "Panel1";
            this.Panel1.Size = new global::System.Drawing.Size(260, 236);
            this.Panel1.TabIndex = 8;
            //
            // LinkLabel1
            //
            this.LinkLabel1.AutoSize = true;
            this.LinkLabel1.Location = new global::System.Drawing.Point(167, 221);
            this.LinkLabel1.Name = "LinkLabel1";
            this.LinkLabel1.Size = new global::System.Drawing.Size(29, 13);
            this.LinkLabel1.TabIndex = 5;
            this.LinkLabel1.TabStop = true;
            this.LinkLabel1.Text = "Help";
            //
            // frmlogin
            //
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new global::System.Drawing.Size(290, 263);
            this.ControlBox = false;
            this.Controls.Add(this.Panel1);
            this.Controls.Add(this.Adodc1);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Name = "frmlogin";
            this.ShowInTaskbar = false;
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Panel1.ResumeLayout(false);
            this.Panel1.PerformLayout();
            this.ResumeLayout(false);
        }
    }
}
