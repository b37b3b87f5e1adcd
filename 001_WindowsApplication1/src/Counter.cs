/*
 * Declares the state of the Counter form: private fields for its Windows Forms controls and
 * components, one component container and one string field, with no methods or logic of its own.
 * The fields cover a tab control with tab pages, group boxes and panels, buttons, text boxes,
 * labels, picture boxes, combo boxes, date pickers, progress bars, a vertical scroll bar, a data
 * grid with text and button columns, and a print document with a print dialog. Each field except
 * components and tempstring is hidden from debugger variable windows and tagged with the name of
 * the property that reaches it. The order of the fields here sets neither the on-screen layout nor
 * the tab order, which come from each control's Location and TabIndex.
 */
using System.ComponentModel;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace WindowsApplication1
{
    [DesignerGenerated]
    public partial class Counter : Form
    {
        /// <summary>
        /// DebuggerBrowsable(Never) hides the field from debugger variable windows.
        /// AccessedThroughProperty records that the field is reached through a property of the
        /// given name. When renaming a control, keep the field name, the attribute string and the
        /// property name in step. For a VScrollBar, the user can only reach Maximum - LargeChange +
        /// 1. With the defaults (Minimum 0, Maximum 100, LargeChange 10), dragging or clicking
        /// stops at 91, while code can still set Value up to 100.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("VScrollBar1")]
        private VScrollBar _VScrollBar1;

        /// <summary>
        /// SelectedIndex is -1 and SelectedItem is null when nothing is chosen, so readers must
        /// handle that case. With the DropDown style, typed text that is not in Items leaves
        /// SelectedIndex at -1 even though Text is not blank. DropDownList prevents typing.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox47")]
        private ComboBox _ComboBox47;

        /// <summary>
        /// Value carries a time of day as well as a date, so compare Value.Date when only the day
        /// matters. Setting Value outside MinDate..MaxDate throws ArgumentOutOfRangeException.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DateTimePicker25")]
        private DateTimePicker _DateTimePicker25;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox46")]
        private ComboBox _ComboBox46;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox45")]
        private ComboBox _ComboBox45;

        /// <summary>
        /// Click is raised by a mouse click, by PerformClick, and by Enter when the button is the
        /// form's AcceptButton. If the button's DialogResult is set to anything but None, clicking
        /// it closes a form shown with ShowDialog and returns that result.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button2")]
        private Button _Button2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button3")]
        private Button _Button3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button4")]
        private Button _Button4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button6")]
        private Button _Button6;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button5")]
        private Button _Button5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button7")]
        private Button _Button7;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button8")]
        private Button _Button8;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button9")]
        private Button _Button9;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button10")]
        private Button _Button10;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button11")]
        private Button _Button11;

        /// <summary>
        /// SizeMode decides how an image fits. Normal draws it at the top-left and clips the
        /// overflow, StretchImage distorts it to fill the box, and Zoom keeps the aspect ratio.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox72")]
        private PictureBox _PictureBox72;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox71")]
        private PictureBox _PictureBox71;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox70")]
        private PictureBox _PictureBox70;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox68")]
        private PictureBox _PictureBox68;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox69")]
        private PictureBox _PictureBox69;

        /// <summary>
        /// The defaults are Minimum 0 and Maximum 100, and setting Value outside Minimum..Maximum
        /// throws ArgumentOutOfRangeException. The filled fraction is (Value - Minimum) / (Maximum
        /// - Minimum). For example, Minimum 0, Maximum 200 and Value 50 fill a quarter of the bar.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ProgressBar1")]
        private ProgressBar _ProgressBar1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ProgressBar2")]
        private ProgressBar _ProgressBar2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ProgressBar3")]
        private ProgressBar _ProgressBar3;

        /// <summary>
        /// Text is always a string, so numeric use needs parsing. int.Parse throws FormatException
        /// on text such as "12a", while int.TryParse returns false instead. MaxLength defaults to
        /// 32767 characters for typed input.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox234")]
        private TextBox _TextBox234;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox222")]
        private TextBox _TextBox222;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox220")]
        private TextBox _TextBox220;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox218")]
        private TextBox _TextBox218;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox217")]
        private TextBox _TextBox217;

        /// <summary>
        /// This is the standard container for non-control components. Disposing a Container
        /// disposes every component added to it. Controls in the form's Controls collection are
        /// disposed with the form, but components such as PrintDocument1 and PrintDialog1 are
        /// disposed only if they are added here or disposed directly.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Unlike the control fields, this field has no attributes, so it shows in debugger
        /// windows. It holds null until something assigns it, so code that reads it first must
        /// allow for null.
        /// </summary>
        private string tempstring;

        /// <summary>
        /// SelectedIndex is -1 while the control has no pages. Switching tabs raises Selecting,
        /// which can be cancelled, before SelectedIndexChanged. Controls on a page that has never
        /// been shown may not have their window handles created yet.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TabControl20")]
        private TabControl _TabControl20;

        /// <summary>
        /// A TabPage appears only after it is added to a TabControl's TabPages collection. Its
        /// position in that collection, not its number, sets the tab's place from left to right.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TabPage103")]
        private TabPage _TabPage103;

        /// <summary>
        /// UseMnemonic is true by default, so a single ampersand in Text underlines the next
        /// character and is not shown. For example, "A&amp;B" shows "AB" with B underlined, and
        /// "&amp;&amp;" shows one ampersand.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label660")]
        private Label _Label660;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label659")]
        private Label _Label659;

        /// <summary>
        /// A GroupBox is a captioned container. Setting Enabled to false disables every child,
        /// moving it moves the children with it, and it has no scroll bars.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox24")]
        private GroupBox _GroupBox24;

        /// <summary>
        /// These buttons are grouped under the same box as the text boxes declared below. Setting
        /// the box's Enabled or Visible property affects all of them at once. A single Click
        /// handler can serve several of them by checking the sender.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button349")]
        private Button _Button349;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button350")]
        private Button _Button350;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button351")]
        private Button _Button351;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button352")]
        private Button _Button352;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button353")]
        private Button _Button353;

        /// <summary>
        /// ReadOnly blocks typing but still lets the user select and copy, while Enabled false
        /// blocks both and greys out the text. Each box's Text can be set from code in either
        /// state.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox228")]
        private TextBox _TextBox228;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox229")]
        private TextBox _TextBox229;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox230")]
        private TextBox _TextBox230;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox231")]
        private TextBox _TextBox231;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox232")]
        private TextBox _TextBox232;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox240")]
        private TextBox _TextBox240;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox241")]
        private TextBox _TextBox241;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox242")]
        private TextBox _TextBox242;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox243")]
        private TextBox _TextBox243;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox244")]
        private TextBox _TextBox244;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label651")]
        private Label _Label651;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label652")]
        private Label _Label652;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label653")]
        private Label _Label653;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label654")]
        private Label _Label654;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label656")]
        private Label _Label656;

        /// <summary>
        /// Image is null until an image is assigned, and the box then draws only its BackColor and
        /// border. Assigning a new Image does not dispose the one it replaces.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox73")]
        private PictureBox _PictureBox73;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox74")]
        private PictureBox _PictureBox74;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox75")]
        private PictureBox _PictureBox75;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox76")]
        private PictureBox _PictureBox76;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox77")]
        private PictureBox _PictureBox77;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox246")]
        private TextBox _TextBox246;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label658")]
        private Label _Label658;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox245")]
        private TextBox _TextBox245;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label657")]
        private Label _Label657;

        /// <summary>
        /// The Controls collections of the group boxes are separate, so the same child cannot sit
        /// in two boxes. Adding a control to one box removes it from its previous parent.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox23")]
        private GroupBox _GroupBox23;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button348")]
        private Button _Button348;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button347")]
        private Button _Button347;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button346")]
        private Button _Button346;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button345")]
        private Button _Button345;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button344")]
        private Button _Button344;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox235")]
        private TextBox _TextBox235;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox236")]
        private TextBox _TextBox236;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox237")]
        private TextBox _TextBox237;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox238")]
        private TextBox _TextBox238;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox239")]
        private TextBox _TextBox239;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox227")]
        private TextBox _TextBox227;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox226")]
        private TextBox _TextBox226;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox225")]
        private TextBox _TextBox225;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox224")]
        private TextBox _TextBox224;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox223")]
        private TextBox _TextBox223;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label655")]
        private Label _Label655;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label649")]
        private Label _Label649;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label650")]
        private Label _Label650;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label647")]
        private Label _Label647;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label648")]
        private Label _Label648;

        /// <summary>
        /// The buttons, labels and picture boxes declared next share this box as a likely parent,
        /// though parenthood is set by Controls.Add, not by declaration order.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox22")]
        private GroupBox _GroupBox22;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button343")]
        private Button _Button343;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button342")]
        private Button _Button342;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label646")]
        private Label _Label646;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label645")]
        private Label _Label645;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox34")]
        private PictureBox _PictureBox34;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox23")]
        private PictureBox _PictureBox23;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button341")]
        private Button _Button341;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button340")]
        private Button _Button340;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button339")]
        private Button _Button339;

        /// <summary>
        /// The text boxes and labels from here to Label116 follow the same pattern: a label's text
        /// names a field and a text box holds its value. Reading a value means parsing the box's
        /// Text.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox21")]
        private GroupBox _GroupBox21;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox221")]
        private TextBox _TextBox221;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox219")]
        private TextBox _TextBox219;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label644")]
        private Label _Label644;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label643")]
        private Label _Label643;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label642")]
        private Label _Label642;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label641")]
        private Label _Label641;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label640")]
        private Label _Label640;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label639")]
        private Label _Label639;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label638")]
        private Label _Label638;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button338")]
        private Button _Button338;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button337")]
        private Button _Button337;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label116")]
        private Label _Label116;

        /// <summary>
        /// Like TabPage103, this page shows only once it is in a TabPages collection. Its index
        /// there is what SelectedIndex reports when it is the active tab.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TabPage104")]
        private TabPage _TabPage104;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TabPage105")]
        private TabPage _TabPage105;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox1")]
        private TextBox _TextBox1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label2")]
        private Label _Label2;

        /// <summary>
        /// A cell's Value is an object and can be null or DBNull, so convert it with care. With
        /// AllowUserToAddRows on, the last row is the empty new-row placeholder, so Rows.Count is
        /// one more than the number of data rows.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DataGridView1")]
        private DataGridView _DataGridView1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label3")]
        private Label _Label3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button1")]
        private Button _Button1;

        /// <summary>
        /// Columns are indexed by their position in the grid's Columns collection, and DisplayIndex
        /// sets the on-screen order. The number in a column's name has no effect on either.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column1")]
        private DataGridViewTextBoxColumn _Column1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column2")]
        private DataGridViewTextBoxColumn _Column2;

        /// <summary>
        /// Column8 is declared between Column2 and Column3, but the Columns collection and
        /// DisplayIndex, not the field order, decide where it sits. Code that refers to columns by
        /// index must follow the collection order.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column8")]
        private DataGridViewTextBoxColumn _Column8;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column3")]
        private DataGridViewTextBoxColumn _Column3;

        /// <summary>
        /// Cells in a DataGridViewButtonColumn draw as buttons. A click raises the grid's
        /// CellContentClick with that column's index, not a Button Click event, so handlers must
        /// compare e.ColumnIndex and ignore e.RowIndex -1, which is the header row. The same
        /// applies to Column5 and Column6.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column4")]
        private DataGridViewButtonColumn _Column4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column5")]
        private DataGridViewButtonColumn _Column5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column6")]
        private DataGridViewButtonColumn _Column6;

        /// <summary>
        /// This is a text column again, after three button columns. Its cell values are edited in
        /// place unless the column or the grid is ReadOnly.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Column7")]
        private DataGridViewTextBoxColumn _Column7;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label4")]
        private Label _Label4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox2")]
        private GroupBox _GroupBox2;

        /// <summary>
        /// Setting SelectedIndex from code raises SelectedIndexChanged just as a user choice does.
        /// Handlers that also set it must guard against running again.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox1")]
        private ComboBox _ComboBox1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label8")]
        private Label _Label8;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label7")]
        private Label _Label7;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox2")]
        private PictureBox _PictureBox2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label6")]
        private Label _Label6;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox3")]
        private PictureBox _PictureBox3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox3")]
        private TextBox _TextBox3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox2")]
        private TextBox _TextBox2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label5")]
        private Label _Label5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox1")]
        private PictureBox _PictureBox1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox1")]
        private GroupBox _GroupBox1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox6")]
        private TextBox _TextBox6;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label15")]
        private Label _Label15;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox7")]
        private TextBox _TextBox7;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label16")]
        private Label _Label16;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox2")]
        private ComboBox _ComboBox2;

        /// <summary>
        /// MinDate and MaxDate bound what the user can pick, and ShowCheckBox with Checked false
        /// means no date is chosen while Value still holds a date.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DateTimePicker1")]
        private DateTimePicker _DateTimePicker1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox3")]
        private ComboBox _ComboBox3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox4")]
        private TextBox _TextBox4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox5")]
        private TextBox _TextBox5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label9")]
        private Label _Label9;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label10")]
        private Label _Label10;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label11")]
        private Label _Label11;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label12")]
        private Label _Label12;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label13")]
        private Label _Label13;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label14")]
        private Label _Label14;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox8")]
        private TextBox _TextBox8;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label17")]
        private Label _Label17;

        /// <summary>
        /// This page sits in the same numbering scheme as the 103-105 pages, but its place among
        /// the tabs comes only from its index in a TabPages collection.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TabPage1")]
        private TabPage _TabPage1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox3")]
        private GroupBox _GroupBox3;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label20")]
        private Label _Label20;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox4")]
        private PictureBox _PictureBox4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label21")]
        private Label _Label21;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PictureBox5")]
        private PictureBox _PictureBox5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox10")]
        private TextBox _TextBox10;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox11")]
        private TextBox _TextBox11;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label22")]
        private Label _Label22;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("GroupBox4")]
        private GroupBox _GroupBox4;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox12")]
        private TextBox _TextBox12;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label23")]
        private Label _Label23;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox13")]
        private TextBox _TextBox13;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label24")]
        private Label _Label24;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox5")]
        private ComboBox _ComboBox5;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("DateTimePicker2")]
        private DateTimePicker _DateTimePicker2;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("ComboBox6")]
        private ComboBox _ComboBox6;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox14")]
        private TextBox _TextBox14;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("TextBox15")]
        private TextBox _TextBox15;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label25")]
        private Label _Label25;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label26")]
        private Label _Label26;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label27")]
        private Label _Label27;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label28")]
        private Label _Label28;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label29")]
        private Label _Label29;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label30")]
        private Label _Label30;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label31")]
        private Label _Label31;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label18")]
        private Label _Label18;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label586")]
        private Label _Label586;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label19")]
        private Label _Label19;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label32")]
        private Label _Label32;

        /// <summary>
        /// A Panel has no caption. With AutoScroll on, it shows scroll bars once its children
        /// extend past its client area.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Panel1")]
        private Panel _Panel1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label33")]
        private Label _Label33;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label34")]
        private Label _Label34;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label36")]
        private Label _Label36;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label37")]
        private Label _Label37;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label38")]
        private Label _Label38;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label39")]
        private Label _Label39;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label40")]
        private Label _Label40;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label41")]
        private Label _Label41;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label42")]
        private Label _Label42;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label43")]
        private Label _Label43;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label44")]
        private Label _Label44;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label45")]
        private Label _Label45;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label46")]
        private Label _Label46;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label47")]
        private Label _Label47;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label48")]
        private Label _Label48;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label49")]
        private Label _Label49;

        /// <summary>
        /// Docked children are laid out in reverse z-order, so the last child added with Dock set
        /// is placed first against the edge.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Panel55")]
        private Panel _Panel55;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label54")]
        private Label _Label54;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label55")]
        private Label _Label55;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label56")]
        private Label _Label56;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label57")]
        private Label _Label57;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label58")]
        private Label _Label58;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label53")]
        private Label _Label53;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label52")]
        private Label _Label52;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label51")]
        private Label _Label51;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label50")]
        private Label _Label50;

        /// <summary>
        /// This field is declared fully qualified because the file has no using for
        /// System.Drawing.Printing. Print() raises BeginPrint, then PrintPage once per page while
        /// the handler sets e.HasMorePages to true, then EndPrint. For example, setting it true on
        /// the first two calls prints three pages.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PrintDocument1")]
        private System.Drawing.Printing.PrintDocument _PrintDocument1;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label35")]
        private Label _Label35;

        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label59")]
        private Label _Label59;

        /// <summary>
        /// Any ampersand in this button's Text creates an Alt-key shortcut, as with the labels,
        /// which raises Click without the mouse.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button12")]
        private Button _Button12;

        /// <summary>
        /// ShowDialog returns DialogResult.OK only when the user accepts. When the dialog's
        /// Document property refers to a PrintDocument, the printer chosen is written to that
        /// document's PrinterSettings, so printing should wait until OK is returned.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("PrintDialog1")]
        private PrintDialog _PrintDialog1;
    }
}
