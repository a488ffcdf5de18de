Imports System.ComponentModel
Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Main
    Inherits Form

    ''' <summary>
    ''' Field declarations of the Main form. Because the class is Partial, every field here is
    ''' shared by all other Partial Main parts, and all of them compile into one class that inherits
    ''' Form.
    ''' </summary>
    Private components As IContainer
    ''' <summary>
    ''' Every control and component is declared WithEvents so a Handles clause anywhere in Main can
    ''' bind to its events. Removing WithEvents from a field stops every Handles clause that names
    ''' it from compiling.
    ''' </summary>
    Friend WithEvents readTimer As Timer
    ''' <summary>
    ''' Friend makes this and every other control field reachable from any code in the same
    ''' assembly, not only from Main. Assigning a different grid to a WithEvents field detaches the
    ''' Handles bindings from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents programList As DataGridView
    ''' <summary>
    ''' Each control field is Nothing until something assigns it. Reading a property such as
    ''' TabCANOBD.Text before then throws NullReferenceException.
    ''' </summary>
    Friend WithEvents TabCANOBD As TabPage
    Friend WithEvents GroupBox34 As GroupBox
    ''' <summary>
    ''' When a ComboBox has no selection, SelectedIndex is -1 and SelectedItem is Nothing. Code that
    ''' reads the selection has to handle that case before it indexes a list with the index.
    ''' </summary>
    Friend WithEvents ComboBoxCANECUType As ComboBox
    ''' <summary>
    ''' The numeric suffixes on these Label names have gaps and do not follow declaration order, so
    ''' they say nothing about position on the form or tab order.
    ''' </summary>
    Friend WithEvents Label52 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    ''' <summary>
    ''' The order in which tab pages are declared has no effect. The order of tabs in TabControl1
    ''' comes from its TabPages collection.
    ''' </summary>
    Friend WithEvents TabMath As TabPage
    ''' <summary>
    ''' The caption a user sees on a tab comes from the page's Text property, not from its field
    ''' name. TabAnalogs can therefore carry any caption.
    ''' </summary>
    Friend WithEvents TabAnalogs As TabPage
    Friend WithEvents TabDyno As TabPage
    Friend WithEvents TabRealTime As TabPage
    Friend WithEvents TabTest As TabPage
    ''' <summary>
    ''' SelectedIndex here refers to positions in TabPages. It is -1 only while the collection is
    ''' empty. Removing a page shifts the indexes of every page after it down by one.
    ''' </summary>
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents Label32 As Label
    ''' <summary>
    ''' Menu structure comes from each item's DropDownItems collection and from MenuStrip1.Items.
    ''' Declaring a ToolStripMenuItem field does not place it in any menu.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises Click only while it is Enabled. Unchecked CheckOnClick items do
    ''' not toggle Checked on their own.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RealtimeTestToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GraphsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConfigurationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabMixture As TabPage
    Friend WithEvents GroupBox54 As GroupBox
    ''' <summary>
    ''' TextBox.Text is always a String, and an empty box gives an empty String rather than Nothing.
    ''' Double.Parse throws FormatException on such text, while Double.TryParse returns False and
    ''' leaves 0.
    ''' </summary>
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents Label75 As Label
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    ''' <summary>
    ''' ComboBox15 follows the same selection rules as ComboBoxCANECUType. With DropDownStyle set to
    ''' DropDown, Text can also hold typed text that matches no item.
    ''' </summary>
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Label181 As Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal limited to Minimum..Maximum. Assigning a value outside that
    ''' range throws ArgumentOutOfRangeException, so clamp values from readings or files before
    ''' setting them. Converting the value to the Double fields below needs an explicit conversion.
    ''' </summary>
    Friend WithEvents NumericUpDown26 As NumericUpDown
    Friend WithEvents TextBox186 As TextBox
    Friend WithEvents TextBox187 As TextBox
    Friend WithEvents TextBox188 As TextBox
    Friend WithEvents TextBox189 As TextBox
    Friend WithEvents TextBox190 As TextBox
    Friend WithEvents TextBox191 As TextBox
    Friend WithEvents TextBox192 As TextBox
    Friend WithEvents TextBox193 As TextBox
    Friend WithEvents TextBox194 As TextBox
    Friend WithEvents TextBox195 As TextBox
    Friend WithEvents TextBox196 As TextBox
    Friend WithEvents TextBox197 As TextBox
    Friend WithEvents TextBox198 As TextBox
    Friend WithEvents Label182 As Label
    Friend WithEvents TextBox199 As TextBox
    Friend WithEvents Label183 As Label
    Friend WithEvents Label184 As Label
    ''' <summary>
    ''' Checked is a Boolean. With ThreeState enabled, CheckState can also be Indeterminate, and
    ''' Checked then reports True.
    ''' </summary>
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents Label185 As Label
    Friend WithEvents Label186 As Label
    Friend WithEvents TabEGT As TabPage
    Friend WithEvents GroupBox41 As GroupBox
    Friend WithEvents Label196 As Label
    ''' <summary>
    ''' This box follows the same Minimum..Maximum rule as NumericUpDown26. Its Increment only sets
    ''' the step used by the arrow buttons and keys.
    ''' </summary>
    Friend WithEvents NumericUpDown28 As NumericUpDown
    ''' <summary>
    ''' Each of these pages appears only once it sits in TabControl1.TabPages. A page outside that
    ''' collection still exists as an object but is never shown.
    ''' </summary>
    Friend WithEvents TabGeneral As TabPage
    Friend WithEvents TabDebug As TabPage
    Friend WithEvents TabLogo As TabPage
    Friend WithEvents TabGraph As TabPage
    Friend WithEvents GroupBoxTopLeft As GroupBox
    Friend WithEvents LabelTopLeft As Label
    Friend WithEvents GroupBoxBigUpper As GroupBox
    Friend WithEvents LabelBigUpper As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    ''' <summary>
    ''' ProgressBar.Value must stay within Minimum..Maximum, which defaults to 0..100, or setting it
    ''' throws ArgumentOutOfRangeException. For example, with the defaults Math.Max(0, Math.Min(100,
    ''' 104)) gives 100, which is safe to assign.
    ''' </summary>
    Friend WithEvents ProgressBarDuty1R As ProgressBar
    Friend WithEvents ProgressBarDuty1L As ProgressBar
    Friend WithEvents GroupBox22 As GroupBox
    ''' <summary>
    ''' A Label displays its Text exactly as assigned. Any unit, rounding or format has to be
    ''' applied before assignment, for example value.ToString("F1") turns 123.456 into "123.5".
    ''' </summary>
    Friend WithEvents LabelTotalTorque As Label
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents LabelTotalPower As Label
    ''' <summary>
    ''' A Button raises Click only while it is both Enabled and Visible. Disabling it blocks mouse
    ''' clicks and also PerformClick.
    ''' </summary>
    Friend WithEvents ButtonRealTime As Button
    Friend WithEvents TabF5 As TabPage
    ''' <summary>
    ''' Like the other menu fields, this one takes part in a menu only through a parent's
    ''' DropDownItems or MenuStrip1.Items.
    ''' </summary>
    Friend WithEvents RPMBrakeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EasyTuneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabEasyTune As TabPage
    Friend WithEvents GroupBox33 As GroupBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents Label101 As Label
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents Label99 As Label
    Friend WithEvents TextBox113 As TextBox
    Friend WithEvents Label97 As Label
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents Label92 As Label
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents Label91 As Label
    Friend WithEvents TextBox206 As TextBox
    Friend WithEvents TextBox207 As TextBox
    Friend WithEvents TextBox208 As TextBox
    Friend WithEvents TextBox209 As TextBox
    Friend WithEvents TextBox210 As TextBox
    Friend WithEvents TextBox211 As TextBox
    ''' <summary>
    ''' The value of this box is text like any TextBox. Any numeric use has to parse it and handle
    ''' the empty or invalid case.
    ''' </summary>
    Friend WithEvents EasytuneTargetTextBox As TextBox
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox137 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox141 As TextBox
    Friend WithEvents TextBox142 As TextBox
    Friend WithEvents TextBox200 As TextBox
    Friend WithEvents TextBox201 As TextBox
    Friend WithEvents TextBox202 As TextBox
    Friend WithEvents TextBox203 As TextBox
    Friend WithEvents Label100 As Label
    Friend WithEvents TextBox204 As TextBox
    Friend WithEvents Label102 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label105 As Label
    Friend WithEvents Label107 As Label
    Friend WithEvents Label106 As Label
    Friend WithEvents TabValues As TabPage
    ''' <summary>
    ''' When AllowUserToAddRows is True, the grid keeps an extra blank new row at the end, so
    ''' Rows.Count is one higher than the number of data rows. Rows.Add(values) fills cells by
    ''' column index.
    ''' </summary>
    Friend WithEvents DataGridView1 As DataGridView
    ''' <summary>
    ''' The grid shows these columns in DataGridView1.Columns order (DisplayIndex), not in the order
    ''' they are declared here. The grid numbers hubs 1 to 4, while the per-hub fields use 1L, 1R,
    ''' 2L and 2R.
    ''' </summary>
    Friend WithEvents Time As DataGridViewTextBoxColumn
    Friend WithEvents RPMHub1 As DataGridViewTextBoxColumn
    Friend WithEvents RPMHub2 As DataGridViewTextBoxColumn
    Friend WithEvents RPMHub3 As DataGridViewTextBoxColumn
    Friend WithEvents RPMHub4 As DataGridViewTextBoxColumn
    Friend WithEvents EngRPM As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The Raw and Torque boxes pair up by trailing digit within one hub. In the 2L and 1L groups
    ''' below there are seven of each, numbered 1 to 7 but declared out of numeric order.
    ''' </summary>
    Friend WithEvents TextBoxLoadCell1RTorque6 As TextBox
    Friend WithEvents TextBoxLoadCell1RTorque2 As TextBox
    Friend WithEvents TextBoxLoadCell1RRaw4 As TextBox
    Friend WithEvents TextBoxLoadCell1RTorque1 As TextBox
    Friend WithEvents Label40 As Label
    Friend WithEvents TextBoxLoadCell1RRaw7 As TextBox
    Friend WithEvents TextBoxLoadCell1RRaw1 As TextBox
    Friend WithEvents TextBoxLoadCell1RRaw3 As TextBox
    Friend WithEvents TextBoxLoadCell1RTorque7 As TextBox
    Friend WithEvents TextBoxLoadCell1RTorque3 As TextBox
    ''' <summary>
    ''' A GroupBox contains the controls placed in its Controls collection. Hiding or disabling the
    ''' group hides or disables all of them together.
    ''' </summary>
    Friend WithEvents GroupBox31 As GroupBox
    ''' <summary>
    ''' The 2L and 1L groups each have six labels with the suffixes Dynamic, Torque, BrakeTemp,
    ''' BrakeDuty, RPM and LoadCell. A change made for one hub usually needs the same change for the
    ''' other.
    ''' </summary>
    Friend WithEvents LabelDynamic2L As Label
    Friend WithEvents LabelTorque2L As Label
    Friend WithEvents LabelBrakeTemp2L As Label
    Friend WithEvents LabelBrakeDuty2L As Label
    Friend WithEvents LabelRPM2L As Label
    Friend WithEvents LabelLoadCell2L As Label
    Friend WithEvents Label69 As Label
    ''' <summary>
    ''' The per-hub box names differ only in the hub token, 1R, 2L or 1L. Copying code between hubs
    ''' needs every token changed, or one hub's values land in another hub's boxes.
    ''' </summary>
    Friend WithEvents TextBoxLoadCell2LTorque4 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque5 As TextBox
    Friend WithEvents TextBoxLoadCell2LRaw5 As TextBox
    Friend WithEvents Label70 As Label
    Friend WithEvents TextBoxLoadCell2LRaw6 As TextBox
    Friend WithEvents Label71 As Label
    Friend WithEvents TextBoxLoadCell2LRaw2 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque6 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque2 As TextBox
    Friend WithEvents TextBoxLoadCell2LRaw4 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque1 As TextBox
    Friend WithEvents Label90 As Label
    Friend WithEvents TextBoxLoadCell2LRaw7 As TextBox
    Friend WithEvents TextBoxLoadCell2LRaw1 As TextBox
    Friend WithEvents TextBoxLoadCell2LRaw3 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque7 As TextBox
    Friend WithEvents TextBoxLoadCell2LTorque3 As TextBox
    Friend WithEvents GroupBox38 As GroupBox
    ''' <summary>
    ''' These 1L labels match the 2L set one for one but are declared in a different order, so
    ''' declaration order cannot be used to line them up.
    ''' </summary>
    Friend WithEvents LabelDynamic1L As Label
    Friend WithEvents LabelTorque1L As Label
    Friend WithEvents LabelLoadCell1L As Label
    Friend WithEvents LabelBrakeTemp1L As Label
    Friend WithEvents LabelBrakeDuty1L As Label
    Friend WithEvents LabelRPM1L As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents TextBoxLoadCell1LTorque4 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque5 As TextBox
    Friend WithEvents TextBoxLoadCell1LRaw5 As TextBox
    Friend WithEvents Label74 As Label
    Friend WithEvents TextBoxLoadCell1LRaw6 As TextBox
    Friend WithEvents Label73 As Label
    Friend WithEvents TextBoxLoadCell1LRaw2 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque6 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque2 As TextBox
    Friend WithEvents TextBoxLoadCell1LRaw4 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque1 As TextBox
    Friend WithEvents Label72 As Label
    Friend WithEvents TextBoxLoadCell1LRaw7 As TextBox
    Friend WithEvents TextBoxLoadCell1LRaw1 As TextBox
    Friend WithEvents TextBoxLoadCell1LRaw3 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque7 As TextBox
    Friend WithEvents TextBoxLoadCell1LTorque3 As TextBox
    ''' <summary>
    ''' There is one inertia box per hub, in the same 2R, 1R, 2L, 1L order as the groups above.
    ''' </summary>
    Friend WithEvents TextBoxInertia2R As TextBox
    ''' <summary>
    ''' Inertia entered here arrives as text, like every TextBox value, and has to be parsed before
    ''' any arithmetic.
    ''' </summary>
    Friend WithEvents TextBoxInertia1R As TextBox
    Friend WithEvents TextBoxInertia2L As TextBox
    Friend WithEvents TextBoxInertia1L As TextBox
    ''' <summary>
    ''' A Button raises Click only while it is both Enabled and Visible.
    ''' </summary>
    Friend WithEvents ButtonSaveDatafile As Button
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents GroupBox32 As GroupBox
    ''' <summary>
    ''' The unit combos report their choice through SelectedIndex or SelectedItem. An index of -1
    ''' means no unit is chosen and has to be handled before any conversion.
    ''' </summary>
    Friend WithEvents ComboBoxSpeedUnit As ComboBox
    Friend WithEvents Label45 As Label
    Friend WithEvents ComboBoxMixtureUnit As ComboBox
    Friend WithEvents Label46 As Label
    Friend WithEvents ComboBoxTorqueUnit As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents ComboBoxTemperatureUnit As ComboBox
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents ComboBoxPowerUnit As ComboBox
    Friend WithEvents GroupBox42 As GroupBox
    Friend WithEvents Label115 As Label
    ''' <summary>
    ''' The contact boxes return exactly what was typed, including leading and trailing spaces. Use
    ''' Trim before saving or comparing.
    ''' </summary>
    Friend WithEvents TextBoxWebsite As TextBox
    Friend WithEvents Label116 As Label
    Friend WithEvents TextBoxMail As TextBox
    Friend WithEvents Label117 As Label
    Friend WithEvents TextBoxPhone As TextBox
    Friend WithEvents TextBoxCountry As TextBox
    Friend WithEvents TextBoxZIP As TextBox
    Friend WithEvents TextBoxStreet As TextBox
    Friend WithEvents Label118 As Label
    Friend WithEvents Label119 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents TextBoxCompany As TextBox
    Friend WithEvents GroupBox27 As GroupBox
    ''' <summary>
    ''' A Label shows text and raises no input events from typing.
    ''' </summary>
    Friend WithEvents LabelDynoHours As Label
    ''' <summary>
    ''' Double.TryParse without a culture argument uses the current culture. Under a culture whose
    ''' decimal separator is a comma and whose group separator is a point, "1.02" parses as 102,
    ''' while "1,02" gives 1.02.
    ''' </summary>
    Friend WithEvents TextBoxDINCorrectionFactor As TextBox
    ''' <summary>
    ''' These numbered menu items have gaps in their numbering. Their display order comes from their
    ''' parents' DropDownItems collections, not from the numbers.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem54 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem70 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem71 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem72 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem87 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem89 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem103 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem104 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem105 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem108 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem109 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem110 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem111 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem112 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem113 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem114 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem115 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem116 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem117 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem118 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem119 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem120 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem121 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem122 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem123 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem124 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem125 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem126 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem127 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem128 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem129 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem130 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem131 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem132 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem133 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem134 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem135 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem136 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem137 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem138 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem139 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem140 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem141 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem142 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem143 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem144 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem145 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem146 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem147 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem148 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem52 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem56 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem57 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem58 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem59 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem61 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem63 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem64 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As ToolStripMenuItem
    ''' <summary>
    ''' ComboBoxExternalRPMMathSel and ComboBoxStandardSel follow the same rule that SelectedIndex
    ''' -1 means nothing is chosen.
    ''' </summary>
    Friend WithEvents ComboBoxExternalRPMMathSel As ComboBox
    Friend WithEvents Label50 As Label
    Friend WithEvents ComboBoxStandardSel As ComboBox
    ''' <summary>
    ''' This group and its two labels are ordinary controls. Their visibility and text are set
    ''' through their properties like every other control here.
    ''' </summary>
    Friend WithEvents GroupBoxAllLiveExtRPM As GroupBox
    Friend WithEvents LabelAllDataEXTRPMData As Label
    Friend WithEvents LabelAllDataEXTRPMLabel As Label
    Friend WithEvents LabelPowerSource As Label
    Friend WithEvents Label51 As Label
    ''' <summary>
    ''' Double fields start at 0.0, and Double division never throws. For example, 1.0 / 0 gives
    ''' PositiveInfinity and 0.0 / 0 gives NaN, so these values need checks before display.
    ''' </summary>
    Private oldRatioData1 As Double
    ''' <summary>
    ''' In one Dim with a single As clause, every listed name takes that type. All three fields are
    ''' Doubles that start at 0.0.
    ''' </summary>
    Private LastDINTest1, LastDINTest2, LastDINTest3 As Double
    ''' <summary>
    ''' A ReadOnly field can be assigned only in its declaration or in a constructor of Main. After
    ''' construction no code can change it.
    ''' </summary>
    Private ReadOnly ComputerID As Long
    ''' <summary>
    ''' ULong is unsigned 64-bit, with a range of 0 to 18,446,744,073,709,551,615. Under Visual
    ''' Basic's default overflow checking, assigning a negative Long to it throws OverflowException.
    ''' </summary>
    Private Licence As ULong
    ''' <summary>
    ''' ProVersion, StdVersion and LicenseFound all start False, and no declaration here ties them
    ''' to one another.
    ''' </summary>
    Private ProVersion As Boolean
    ''' <summary>
    ''' Like ProVersion, this Boolean starts False until some code sets it.
    ''' </summary>
    Private StdVersion As Boolean
    ''' <summary>
    ''' These Doubles start at 0.0 and follow the same division rules as oldRatioData1, giving
    ''' Infinity or NaN rather than an exception.
    ''' </summary>
    Private RatioTempValue As Double
    Private VehicleSpeed As Double
    ''' <summary>
    ''' Integer fields hold whole numbers. Converting from a Double rounds half to even, so 1500.5
    ''' becomes 1500 and 1501.5 becomes 1502.
    ''' </summary>
    Private rpmTemp As Integer
    ''' <summary>
    ''' This field follows the same rounding as rpmTemp, so CInt(-0.5) gives 0. Converting a Double
    ''' above 2,147,483,647 throws OverflowException.
    ''' </summary>
    Private exRpmTemp As Integer
    ''' <summary>
    ''' A Byte holds 0 to 255. Under default overflow checking, assigning 256 or -1 throws
    ''' OverflowException rather than wrapping.
    ''' </summary>
    Private TimeSource As Byte
    Private ms As Double
    ''' <summary>
    ''' Like Runtime, these start as Nothing until assigned.
    ''' </summary>
    Private messageresult As String

    ''' <summary>
    ''' Knock values are Integers. KnockCyl1 to KnockCyl8 and their CNT counterparts match by
    ''' cylinder digit.
    ''' </summary>
    Private KnockRPM, KnockLOAD, KnockLevel1, KnockLevel2, KnockTreshold, KnockRetard As Integer
    ''' <summary>
    ''' Because they are eight separate fields rather than an array, code that visits every cylinder
    ''' has to name each field.
    ''' </summary>
    Private KnockCyl1, KnockCyl2, KnockCyl3, KnockCyl4, KnockCyl5, KnockCyl6, KnockCyl7, KnockCyl8 As Integer
    ''' <summary>
    ''' These counters start at 0. Under default overflow checking they throw OverflowException past
    ''' 2,147,483,647, the same as IdleTicks.
    ''' </summary>
    Private KnockCyl1CNT, KnockCyl2CNT, KnockCyl3CNT, KnockCyl4CNT, KnockCyl5CNT, KnockCyl6CNT, KnockCyl7CNT, KnockCyl8CNT As Integer
    ''' <summary>
    ''' As a ULong, this gives 64 flag bits with no sign bit. Testing bit 63 with (FeatureBits And
    ''' (1UL &lt;&lt; 63)) yields 9,223,372,036,854,775,808 rather than a negative number.
    ''' </summary>
    Private FeatureBits As ULong
    ''' <summary>
    ''' This Boolean starts False, and only assignments elsewhere in Main or in the same assembly
    ''' can change it.
    ''' </summary>
    Private RampState As Boolean
    ''' <summary>
    ''' This is an Integer counter. Under default overflow checking, counting past 2,147,483,647
    ''' throws OverflowException instead of wrapping to a negative value.
    ''' </summary>
    Private IdleTicks As Integer
End Class
