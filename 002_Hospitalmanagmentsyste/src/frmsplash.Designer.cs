namespace Hospital_managment_syste
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmsplash : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;

        internal global::System.Windows.Forms.Label Label1;

        internal global::System.Windows.Forms.Timer Timer1;

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.components = new global::System.ComponentModel.Container();
            this.Label1 = new global::System.Windows.Forms.Label();
            this.Timer1 = new global::System.Windows.Forms.Timer(this.components);
            this.SuspendLayout();
            //
            // Label1
            //
            this.Label1.Dock = global::System.Windows.Forms.DockStyle.Fill;
            this.Label1.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 15.75F, global::System.Drawing.FontStyle.Bold);
            this.Label1.Name = "Label1";
            this.Label1.Text = "Hospital Management System";
            this.Label1.TextAlign = global::System.Drawing.ContentAlignment.MiddleCenter;
            //
            // Timer1
            //
            this.Timer1.Enabled = true;
            this.Timer1.Interval = 3000;
            this.Timer1.Tick += new global::System.EventHandler(this.Timer1_Tick);
            //
            // frmsplash
            //
            this.ClientSize = new global::System.Drawing.Size(400, 200);
            this.Controls.Add(this.Label1);
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
            this.Name = "frmsplash";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "Hospital Management System";
            this.ResumeLayout(false);
        }
    }
}
