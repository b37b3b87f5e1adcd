namespace WindowsApplication1
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Encounter : System.Windows.Forms.Form
    {

        private System.ComponentModel.IContainer components;

        private System.Windows.Forms.Label _Label5;

        private System.Windows.Forms.GroupBox _GroupBox1;

        private System.Windows.Forms.Button _Button5;

        private System.Windows.Forms.Button _Button4;

        private System.Windows.Forms.Button _Button3;

        private System.Windows.Forms.Label _Label3;

        private System.Windows.Forms.Button _Button2;

        private System.Windows.Forms.Label _Label2;

        private System.Windows.Forms.Button _Button1;

        private System.Windows.Forms.Label _Label1;

        private System.Windows.Forms.TabControl _TabControl1;

        private System.Windows.Forms.TabPage _TabPage1;

        private System.Windows.Forms.TabPage _TabPage2;

        private System.Windows.Forms.TabPage _TabPage3;

        private System.Windows.Forms.Label _Label10;

        private System.Windows.Forms.Label _Label4;

        private System.Windows.Forms.Label _Label6;

        private System.Windows.Forms.TextBox _TextBox247;

        private System.Windows.Forms.Label _Label725;

        private System.Windows.Forms.TextBox _TextBox246;

        private System.Windows.Forms.Label _Label724;

        private System.Windows.Forms.TextBox _TextBox245;

        private System.Windows.Forms.Label _Label723;

        private System.Windows.Forms.TextBox _TextBox244;

        private System.Windows.Forms.Label _Label722;

        private System.Windows.Forms.ComboBox _ComboBox55;

        private System.Windows.Forms.Label _Label721;

        private System.Windows.Forms.DateTimePicker _DateTimePicker33;

        private System.Windows.Forms.Label _Label720;

        private System.Windows.Forms.TextBox _TextBox243;

        private System.Windows.Forms.Label _Label719;

        private System.Windows.Forms.ComboBox _ComboBox54;

        private System.Windows.Forms.Label _Label718;

        private System.Windows.Forms.TextBox _TextBox242;

        private System.Windows.Forms.Label _Label717;

        private System.Windows.Forms.TextBox _TextBox241;

        private System.Windows.Forms.Label _Label716;

        private System.Windows.Forms.TextBox _TextBox240;

        private System.Windows.Forms.Label _Label715;

        private System.Windows.Forms.TextBox _TextBox239;

        private System.Windows.Forms.Label _Label714;

        private System.Windows.Forms.TextBox _TextBox238;

        private System.Windows.Forms.Label _Label713;

        private System.Windows.Forms.TextBox _TextBox255;

        private System.Windows.Forms.Label _Label734;

        private System.Windows.Forms.TextBox _TextBox254;

        private System.Windows.Forms.TextBox _TextBox253;

        private System.Windows.Forms.Label _Label732;

        private System.Windows.Forms.TextBox _TextBox252;

        private System.Windows.Forms.Label _Label731;

        private System.Windows.Forms.TextBox _TextBox249;

        private System.Windows.Forms.Label _Label727;

        private System.Windows.Forms.ComboBox _ComboBox56;

        private System.Windows.Forms.Label _Label728;

        private System.Windows.Forms.TextBox _TextBox250;

        private System.Windows.Forms.Label _Label729;

        private System.Windows.Forms.TextBox _TextBox251;

        private System.Windows.Forms.Label _Label730;

        private System.Windows.Forms.TextBox _TextBox248;

        private System.Windows.Forms.Label _Label726;

        private System.Windows.Forms.TextBox _TextBox257;

        private System.Windows.Forms.Label _Label736;

        private System.Windows.Forms.TextBox _TextBox256;

        private System.Windows.Forms.Label _Label735;

        private System.Windows.Forms.PictureBox _PictureBox7;

        private System.Windows.Forms.PictureBox _PictureBox8;

        private System.Windows.Forms.PictureBox _PictureBox9;

        private System.Windows.Forms.PictureBox _PictureBox4;

        private System.Windows.Forms.PictureBox _PictureBox5;

        private System.Windows.Forms.PictureBox _PictureBox6;

        private System.Windows.Forms.PictureBox _PictureBox3;

        private System.Windows.Forms.PictureBox _PictureBox2;

        private System.Windows.Forms.PictureBox _PictureBox1;

        private System.Windows.Forms.Button _Button6;

        private System.Windows.Forms.Button _Button7;

        private System.Windows.Forms.Button _Button8;

        private System.Windows.Forms.TabPage _TabPage4;

        private System.Windows.Forms.Button _Button398;

        private System.Windows.Forms.ComboBox _ComboBox51;

        private System.Windows.Forms.Label _Label698;

        private System.Windows.Forms.ListBox _ListBox48;

        private System.Windows.Forms.VScrollBar _VScrollBar77;

        private System.Windows.Forms.DataGridView _DataGridView102;

        private System.Windows.Forms.Label _Label697;

        private System.Windows.Forms.Label _Label9;

        private System.Windows.Forms.Label _Label8;

        private System.Windows.Forms.Label _Label7;

        private System.Windows.Forms.Label _Label11;

        private System.Windows.Forms.ToolTip _ToolTip1;

        private System.Windows.Forms.DateTimePicker _DateTimePicker1;

        private System.Windows.Forms.Label _Label12;

        private System.Windows.Forms.ListBox _ListBox1;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn127;

        private System.Windows.Forms.DataGridViewTextBoxColumn _DataGridViewTextBoxColumn129;

        private System.Windows.Forms.DataGridViewButtonColumn _DataGridViewButtonColumn28;

        private System.Windows.Forms.PictureBox _PictureBox75;

        private System.Windows.Forms.TextBox _TextBox236;

        private System.Windows.Forms.TabPage _TabPage5;

        private System.Windows.Forms.RichTextBox _RichTextBox1;

        private System.Windows.Forms.PictureBox _PictureBox10;

        private System.Windows.Forms.TextBox _TextBox1;

        private System.Windows.Forms.Label _Label13;

        private System.Windows.Forms.TextBox _TextBox2;

        private System.Windows.Forms.Label _Label14;

        private System.Windows.Forms.PictureBox _PictureBox12;

        private System.Windows.Forms.PictureBox _PictureBox11;

        private System.Windows.Forms.ComboBox _ComboBox1;

        private System.Windows.Forms.Label _Label15;
    }
}
