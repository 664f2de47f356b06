using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace Hospital_managment_syste
{
    public partial class frmlogin
    {
        private ADODB.Connection cn;

        private ADODB.Recordset rs;

        public frmlogin()
        {
            this.ResizeBegin += new global::System.EventHandler(this.frmlogin_ResizeBegin);
            this.Disposed += new global::System.EventHandler(this.frmlogin_Disposed);
            this.Load += new global::System.EventHandler(this.frmlogin_Load);
            cn = new ADODB.Connection();
            rs = new ADODB.Recordset();
            InitializeComponent();
        }

        private void frmlogin_Disposed(object sender, global::System.EventArgs e)
        {
            Close();
        }

        private void frmlogin_Load(object sender, global::System.EventArgs e)
        {
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=D:\\Sample User\\projects\\Sample User projects\\VB.net login nd splash\\db1.mdb";
            cn.Open("", "", "", -1);
        }

        private void Button2_Click(object sender, global::System.EventArgs e)
        {
            ProjectData.EndApp();
        }

        private void Button1_Click(object sender, global::System.EventArgs e)
        {
            bool found;
            string sql = "select * from login";
            found = false;
            if (Operators.CompareString(Strings.Trim(TextBox2.Text), "", false) == 0 | Operators.CompareString(Strings.Trim(TextBox1.Text), "", false) == 0 & Operators.CompareString(Strings.Trim(TextBox1.Text), "", false) == 0)
            {
                Interaction.MsgBox("enter user name and password", MsgBoxStyle.OkOnly, null);
                TextBox1.Select();
            }
            else
            {
                rs.Open(sql, cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, -1);
                while (!rs.EOF)
                {
                    if (Conversions.ToBoolean(Operators.AndObject(Operators.CompareObjectEqual(TextBox1.Text, rs.Fields[0].Value, false), Operators.CompareObjectEqual(TextBox2.Text, rs.Fields[1].Value, false))))
                    {
                        found = true;
                        break;
                    }
                    rs.MoveNext();
                }
                rs.Close();
                if (found)
                {
                    this.Hide();
                    Hospital_managment_syste.My.MyProject.Forms.frmmdi.Show();
                }
                else
                {
                    Interaction.MsgBox("Login failed", MsgBoxStyle.OkOnly, null);
                }
            }
        }

        private void frmlogin_ResizeBegin(object sender, global::System.EventArgs e)
        {
            this.Cursor = global::System.Windows.Forms.Cursors.WaitCursor;
            this.FormBorderStyle = global::System.Windows.Forms.FormBorderStyle.None;
        }

        private void LinkLabel1_LinkClicked(object sender, global::System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
        {
        }
    }
}
