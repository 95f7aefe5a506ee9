' Declares the fields of a Windows Forms window: numeric spinners, labels, check boxes, combo
' boxes, buttons, text boxes, a picture box, an image list, a context menu, a tooltip,
' DataSet/DataTable/DataColumn objects and two BackgroundWorker components. Every designer field
' is Friend WithEvents, so another class in the same assembly can reach it, and any method of this
' class can bind to its events with a Handles clause. A second group of fields at the end holds
' state at form level: a DataTable with a current DataRow, four DataViews, string arrays and
' integer counters. Those fields outlive any single event handler, so a value set in one handler
' is still there in the next. Importing System.IO.Directory brings that type's shared methods into
' scope, so any member of this class can call them without a type prefix.
Imports System.ComponentModel
Imports System.IO.Directory

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal and must stay between Minimum and Maximum; setting it
    ''' outside that range throws ArgumentOutOfRangeException, so values copied in from outside data
    ''' may need clamping before they are assigned.
    ''' </summary>
    Friend WithEvents NUDVitMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDCondPhys As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDEqui As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDDefense As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDAttaque As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A GroupBox only frames and groups its child controls; it is declared WithEvents like every
    ''' other designer field here.
    ''' </summary>
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' An ImageList stores images that other controls, such as buttons or labels, can show by index
    ''' or key; an index outside its Images collection fails when it is looked up.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Static text labels; they are declared WithEvents like the other designer fields, so any of
    ''' them can also take a Handles clause.
    ''' </summary>
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each CheckBox exposes Checked as a Boolean, plus CheckState, which can also be Indeterminate
    ''' when ThreeState is on; changing Checked in code raises CheckedChanged just as a click does.
    ''' </summary>
    Friend WithEvents CheckBoxToucheLg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGB1vs1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxGBTab As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDefenLigne As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCouv As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTacleGlis As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxMarquage As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxExt As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPasseSSCont As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTirPenalty As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCentre As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCote As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTirCentre As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLignes As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxJoueurPointe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxBut1vs1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxButeur As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPasseur As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxLeader As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxReflexe As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPlacement As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox has SelectedIndex -1 while nothing is chosen, so reading SelectedItem at that
    ''' point yields Nothing.
    ''' </summary>
    Friend WithEvents ComboPosEnreg As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it; assigning Nothing clears it.
    ''' </summary>
    Friend WithEvents PictureBoxPos As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A second ComboBox, with the same -1 SelectedIndex rule when nothing is selected.
    ''' </summary>
    Friend WithEvents ComboCotePref As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A ContextMenuStrip opens on right-click only for controls whose ContextMenuStrip property
    ''' points at it.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A separate spinner, with the same Minimum/Maximum rule as the other NumericUpDown fields.
    ''' </summary>
    Friend WithEvents NUDMinimumAge As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' One ToolTip component can serve many controls, each getting its own text through SetToolTip.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Text is always a String, so any numeric use of this box means parsing it, and parsing fails
    ''' on empty or non-numeric input.
    ''' </summary>
    Friend WithEvents TextBoxSquadNumber As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Buttons raise Click both when pressed and when PerformClick is called.
    ''' </summary>
    Friend WithEvents ButtonImportTeam As System.Windows.Forms.Button
    Friend WithEvents ButtonUpdateStats As System.Windows.Forms.Button
    Friend WithEvents ButtonImportPlayer As System.Windows.Forms.Button
    ''' <summary>
    ''' A DataTable can belong to only one DataSet at a time; adding one that already has a DataSet
    ''' throws ArgumentException.
    ''' </summary>
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataSet2 As System.Data.DataSet
    Friend WithEvents table As System.Data.DataTable
    ''' <summary>
    ''' Each DataColumn can sit in only one table's Columns collection; adding it to a second table
    ''' throws ArgumentException, and column names must be unique within a table.
    ''' </summary>
    Friend WithEvents DataColumn110 As System.Data.DataColumn
    Friend WithEvents DataColumn111 As System.Data.DataColumn
    Friend WithEvents DataColumn112 As System.Data.DataColumn
    Friend WithEvents DataColumn113 As System.Data.DataColumn
    Friend WithEvents DataColumn114 As System.Data.DataColumn
    Friend WithEvents DataColumn115 As System.Data.DataColumn
    Friend WithEvents DataColumn116 As System.Data.DataColumn
    Friend WithEvents DataColumn117 As System.Data.DataColumn
    Friend WithEvents DataColumn118 As System.Data.DataColumn
    Friend WithEvents DataColumn119 As System.Data.DataColumn
    Friend WithEvents DataColumn120 As System.Data.DataColumn
    Friend WithEvents DataColumn121 As System.Data.DataColumn
    Friend WithEvents DataColumn122 As System.Data.DataColumn
    Friend WithEvents DataColumn123 As System.Data.DataColumn
    Friend WithEvents DataColumn124 As System.Data.DataColumn
    Friend WithEvents DataColumn125 As System.Data.DataColumn
    Friend WithEvents DataColumn126 As System.Data.DataColumn
    Friend WithEvents DataColumn127 As System.Data.DataColumn
    Friend WithEvents DataColumn128 As System.Data.DataColumn
    Friend WithEvents DataColumn129 As System.Data.DataColumn
    Friend WithEvents DataColumn130 As System.Data.DataColumn
    Friend WithEvents DataColumn131 As System.Data.DataColumn
    Friend WithEvents DataColumn132 As System.Data.DataColumn
    Friend WithEvents DataColumn133 As System.Data.DataColumn
    Friend WithEvents DataColumn134 As System.Data.DataColumn
    Friend WithEvents DataColumn135 As System.Data.DataColumn
    Friend WithEvents DataColumn136 As System.Data.DataColumn
    Friend WithEvents DataColumn137 As System.Data.DataColumn
    Friend WithEvents DataColumn138 As System.Data.DataColumn
    Friend WithEvents DataColumn139 As System.Data.DataColumn
    Friend WithEvents DataColumn140 As System.Data.DataColumn
    Friend WithEvents DataColumn141 As System.Data.DataColumn
    Friend WithEvents DataColumn142 As System.Data.DataColumn
    Friend WithEvents DataColumn143 As System.Data.DataColumn
    Friend WithEvents DataColumn144 As System.Data.DataColumn
    Friend WithEvents DataColumn145 As System.Data.DataColumn
    Friend WithEvents DataColumn146 As System.Data.DataColumn
    Friend WithEvents DataColumn147 As System.Data.DataColumn
    Friend WithEvents DataColumn148 As System.Data.DataColumn
    Friend WithEvents DataColumn149 As System.Data.DataColumn
    Friend WithEvents DataColumn150 As System.Data.DataColumn
    Friend WithEvents DataColumn151 As System.Data.DataColumn
    Friend WithEvents DataColumn152 As System.Data.DataColumn
    Friend WithEvents DataColumn153 As System.Data.DataColumn
    Friend WithEvents DataColumn154 As System.Data.DataColumn
    Friend WithEvents DataColumn155 As System.Data.DataColumn
    Friend WithEvents DataColumn156 As System.Data.DataColumn
    Friend WithEvents DataColumn157 As System.Data.DataColumn
    Friend WithEvents DataColumn158 As System.Data.DataColumn
    Friend WithEvents DataColumn159 As System.Data.DataColumn
    Friend WithEvents DataColumn160 As System.Data.DataColumn
    Friend WithEvents DataColumn161 As System.Data.DataColumn
    Friend WithEvents DataColumn162 As System.Data.DataColumn
    Friend WithEvents DataColumn163 As System.Data.DataColumn
    Friend WithEvents DataColumn164 As System.Data.DataColumn
    Friend WithEvents DataColumn165 As System.Data.DataColumn
    Friend WithEvents DataColumn166 As System.Data.DataColumn
    Friend WithEvents DataColumn167 As System.Data.DataColumn
    Friend WithEvents DataColumn168 As System.Data.DataColumn
    Friend WithEvents DataColumn169 As System.Data.DataColumn
    Friend WithEvents DataColumn170 As System.Data.DataColumn
    Friend WithEvents DataColumn171 As System.Data.DataColumn
    Friend WithEvents DataColumn172 As System.Data.DataColumn
    Friend WithEvents DataColumn173 As System.Data.DataColumn
    Friend WithEvents DataColumn174 As System.Data.DataColumn
    Friend WithEvents DataColumn175 As System.Data.DataColumn
    Friend WithEvents DataColumn176 As System.Data.DataColumn
    Friend WithEvents DataColumn177 As System.Data.DataColumn
    Friend WithEvents DataColumn178 As System.Data.DataColumn
    Friend WithEvents DataColumn179 As System.Data.DataColumn
    Friend WithEvents DataColumn180 As System.Data.DataColumn
    Friend WithEvents DataColumn181 As System.Data.DataColumn
    Friend WithEvents DataColumn182 As System.Data.DataColumn
    Friend WithEvents DataColumn183 As System.Data.DataColumn
    Friend WithEvents DataColumn184 As System.Data.DataColumn
    Friend WithEvents DataColumn185 As System.Data.DataColumn
    Friend WithEvents DataColumn186 As System.Data.DataColumn
    Friend WithEvents DataColumn187 As System.Data.DataColumn
    Friend WithEvents DataColumn188 As System.Data.DataColumn
    Friend WithEvents DataColumn189 As System.Data.DataColumn
    Friend WithEvents DataColumn190 As System.Data.DataColumn
    Friend WithEvents DataColumn191 As System.Data.DataColumn
    Friend WithEvents DataColumn192 As System.Data.DataColumn
    Friend WithEvents DataColumn193 As System.Data.DataColumn
    Friend WithEvents DataColumn194 As System.Data.DataColumn
    Friend WithEvents DataColumn195 As System.Data.DataColumn
    Friend WithEvents DataColumn196 As System.Data.DataColumn
    Friend WithEvents DataColumn197 As System.Data.DataColumn
    Friend WithEvents DataColumn211 As System.Data.DataColumn
    Friend WithEvents DataColumn212 As System.Data.DataColumn
    Friend WithEvents DataColumn213 As System.Data.DataColumn
    Friend WithEvents DataColumn214 As System.Data.DataColumn
    Friend WithEvents DataColumn215 As System.Data.DataColumn
    Friend WithEvents DataColumn216 As System.Data.DataColumn
    Friend WithEvents DataColumn217 As System.Data.DataColumn
    Friend WithEvents DataColumn218 As System.Data.DataColumn
    Friend WithEvents DataColumn219 As System.Data.DataColumn
    Friend WithEvents DataColumn220 As System.Data.DataColumn
    Friend WithEvents DataColumn221 As System.Data.DataColumn
    Friend WithEvents DataColumn222 As System.Data.DataColumn
    Friend WithEvents DataColumn223 As System.Data.DataColumn
    Friend WithEvents DataColumn224 As System.Data.DataColumn
    Friend WithEvents DataColumn225 As System.Data.DataColumn
    Friend WithEvents DataColumn226 As System.Data.DataColumn
    Friend WithEvents DataColumn227 As System.Data.DataColumn
    Friend WithEvents DataColumn228 As System.Data.DataColumn
    Friend WithEvents DataColumn229 As System.Data.DataColumn
    Friend WithEvents DataColumn230 As System.Data.DataColumn
    Friend WithEvents DataColumn231 As System.Data.DataColumn
    Friend WithEvents DataColumn232 As System.Data.DataColumn
    Friend WithEvents DataColumn233 As System.Data.DataColumn
    Friend WithEvents DataColumn234 As System.Data.DataColumn
    Friend WithEvents DataColumn235 As System.Data.DataColumn
    Friend WithEvents DataColumn236 As System.Data.DataColumn
    Friend WithEvents DataColumn237 As System.Data.DataColumn
    Friend WithEvents DataColumn238 As System.Data.DataColumn
    Friend WithEvents DataColumn239 As System.Data.DataColumn
    Friend WithEvents DataColumn240 As System.Data.DataColumn
    Friend WithEvents DataColumn241 As System.Data.DataColumn
    Friend WithEvents DataColumn242 As System.Data.DataColumn
    Friend WithEvents DataColumn243 As System.Data.DataColumn
    Friend WithEvents DataColumn244 As System.Data.DataColumn
    Friend WithEvents DataColumn245 As System.Data.DataColumn
    Friend WithEvents DataColumn246 As System.Data.DataColumn
    Friend WithEvents DataColumn247 As System.Data.DataColumn
    Friend WithEvents DataColumn248 As System.Data.DataColumn
    Friend WithEvents DataColumn249 As System.Data.DataColumn
    Friend WithEvents DataColumn250 As System.Data.DataColumn
    Friend WithEvents DataColumn251 As System.Data.DataColumn
    Friend WithEvents DataColumn252 As System.Data.DataColumn
    Friend WithEvents DataColumn253 As System.Data.DataColumn
    Friend WithEvents DataColumn254 As System.Data.DataColumn
    Friend WithEvents DataColumn255 As System.Data.DataColumn
    Friend WithEvents DataColumn256 As System.Data.DataColumn
    ''' <summary>
    ''' A check box of its own, with the same Checked and CheckedChanged behaviour as the ones
    ''' above.
    ''' </summary>
    Friend WithEvents CheckBoxSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' These text boxes hold plain strings; any count shown in them has to be parsed back before
    ''' arithmetic.
    ''' </summary>
    Friend WithEvents TextBoxSelectedPlayers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNbPlayerDestTeam As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread, where controls must not be touched;
    ''' ProgressChanged and RunWorkerCompleted come back on the UI thread when the worker was
    ''' started from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException, so each worker
    ''' can run only one job at a time.
    ''' </summary>
    Friend WithEvents BGW2 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' A DataTable outside DataSet2 until it is added to one.
    ''' </summary>
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A button like the others above, raising Click on press or PerformClick.
    ''' </summary>
    Friend WithEvents BtnLoadFMDatabase902 As System.Windows.Forms.Button

    ''' <summary>
    ''' Public fields are reachable from any code holding a reference to this form; as an Integer,
    ''' maxLine starts at 0.
    ''' </summary>
    Public maxLine As Integer
    ''' <summary>
    ''' Nothing until assigned; any DataView built over it, or any read of its Rows, throws
    ''' NullReferenceException before then.
    ''' </summary>
    Public tableFMtoPES As DataTable
    ''' <summary>
    ''' A DataRow stays tied to the table that created it; reading a field of a row that has been
    ''' deleted throws DeletedRowInaccessibleException.
    ''' </summary>
    Public row As DataRow

    ''' <summary>
    ''' Dim at class level makes the field Private; the array is Nothing until assigned, so reading
    ''' Length first throws NullReferenceException.
    ''' </summary>
    Dim LigneFichier() As String
    ''' <summary>
    ''' Being an Integer, any value stored here is whole; an implicit Double-to-Integer conversion
    ''' rounds half to even, so 72.5 becomes 72 and 73.5 becomes 74.
    ''' </summary>
    Dim Average As Integer
    ''' <summary>
    ''' A DataView gives a sorted or filtered view of a DataTable's rows without copying them, so
    ''' edits to the table show through. Each of the four views keeps its own Sort and RowFilter
    ''' independently.
    ''' </summary>
    Public vuetriee As DataView
    Public vuetriee2 As DataView
    Public vuetriee3 As DataView
    Public vuetriee4 As DataView

    ''' <summary>
    ''' A private string array, Nothing until assigned, like LigneFichier.
    ''' </summary>
    Dim valeur() As String
    ''' <summary>
    ''' A private Integer, 0 until set.
    ''' </summary>
    Dim SI2 As Integer

    ''' <summary>
    ''' A private String, Nothing until assigned.
    ''' </summary>
    Dim ParamConnexion As String
    ''' <summary>
    ''' A private Integer, 0 until set.
    ''' </summary>
    Dim OK As Integer
End Class
