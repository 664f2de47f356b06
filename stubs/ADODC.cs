// Stand-in for the ADO data control of the VB6 compatibility library, which can't be had here:
// a plain control with just the properties and enums that the Hospital login's designer sets.
namespace Microsoft.VisualBasic.Compatibility.VB6
{
    public class ADODC : System.Windows.Forms.Control
    {
        public enum BOFActionEnum { adDoMoveFirst }

        public enum EOFActionEnum { adDoMoveLast }

        public enum OrientationEnum { adHorizontal }

        public BOFActionEnum BOFAction { get; set; }

        public int CommandTimeout { get; set; }

        public ADODB.CommandTypeEnum CommandType { get; set; }

        public string ConnectionString { get; set; }

        public ADODB.CursorLocationEnum CursorLocation { get; set; }

        public ADODB.CursorTypeEnum CursorType { get; set; }

        public EOFActionEnum EOFAction { get; set; }

        public ADODB.LockTypeEnum LockType { get; set; }

        public ADODB.ConnectModeEnum Mode { get; set; }

        public OrientationEnum Orientation { get; set; }
    }
}
