namespace Hospital_managment_syste
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class frmmdi : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            this.SuspendLayout();
            //
            // frmmdi
            //
            this.ClientSize = new global::System.Drawing.Size(659, 429);
            this.IsMdiContainer = true;
            this.Name = "frmmdi";
            this.Text = "Hospital Management System";
            this.WindowState = global::System.Windows.Forms.FormWindowState.Maximized;
            this.FormClosed += new global::System.Windows.Forms.FormClosedEventHandler(this.frmmdi_FormClosed);
            this.ResumeLayout(false);
        }
    }
}
