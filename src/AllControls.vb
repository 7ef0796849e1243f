' Partial Windows Forms form class that declares a large set of standard controls and dialogs as
' WithEvents fields. Construction runs InitializeComponent, and disposal releases the components
' container before handing off to the base form. Because every field is declared WithEvents,
' handlers in other parts of the class can bind to them through Handles clauses.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AllControls
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Required designer variable.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' InitializeComponent must run before any of the fields below are read, since they are not
	''' assigned anywhere else in this part of the class. DebuggerNonUserCode makes the debugger
	''' step over this constructor.
	''' </summary>
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()
		InitializeComponent()
	End Sub

	''' <summary>
	''' Clean up any resources being used.
	''' </summary>
	''' <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(disposing As Boolean)
		' Components are disposed only when disposing is True, meaning Dispose was called
		' explicitly. When the finalizer calls with False, other managed objects may already be
		' finalized. The Nothing check covers a form whose container was never created.
		If disposing AndAlso (Not components Is Nothing) Then
			components.Dispose()
		End If
		' This runs whether or not disposing is True, so the base form always gets to release its
		' own resources.
		MyBase.Dispose(disposing)
	End Sub

	''' <summary>
	''' A WithEvents field re-binds its Handles-based handlers whenever it is assigned, so replacing
	''' one of these controls at run time keeps its handlers attached to the new instance.
	''' </summary>
	Friend WithEvents FlatCheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents CheckDisabled As System.Windows.Forms.CheckBox
	Friend WithEvents ThreeStateCheck As System.Windows.Forms.CheckBox
	Friend WithEvents RightCheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents LeftCheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents SetCheckBox As System.Windows.Forms.Button
	Friend WithEvents SystemCheck As System.Windows.Forms.CheckBox
	Friend WithEvents LeftRadio As System.Windows.Forms.RadioButton
	''' <summary>
	''' Despite its name, this field is a GroupBox. Inside this class, the unqualified name CheckBox
	''' resolves to this field rather than to the control type, which is why every type here is
	''' written fully qualified.
	''' </summary>
	Friend WithEvents CheckBox As System.Windows.Forms.GroupBox
	Friend WithEvents GetCheckBox As System.Windows.Forms.Button
	Friend WithEvents PopupCheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents tabPage14 As System.Windows.Forms.TabPage
	Friend WithEvents colorDialog1 As System.Windows.Forms.ColorDialog
	Friend WithEvents ImageDisabled As System.Windows.Forms.Button
	Friend WithEvents ImageButton As System.Windows.Forms.Button
	Friend WithEvents SystemStyle As System.Windows.Forms.Button
	Friend WithEvents Popup As System.Windows.Forms.Button
	Friend WithEvents Flat As System.Windows.Forms.Button
	Friend WithEvents Disabled As System.Windows.Forms.Button
	Friend WithEvents Normal As System.Windows.Forms.Button
	Friend WithEvents PushButtons As System.Windows.Forms.GroupBox
	Friend WithEvents RightRadio As System.Windows.Forms.RadioButton
	''' <summary>
	''' The tab controls and tab pages are numbered out of order, so match pages to their controls
	''' by reference, not by number.
	''' </summary>
	Friend WithEvents tabControl4 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage9 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage10 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage11 As System.Windows.Forms.TabPage
	Friend WithEvents TabControls As System.Windows.Forms.TabPage
	Friend WithEvents tabControl3 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage8 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage17 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage18 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage7 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage6 As System.Windows.Forms.TabPage
	Friend WithEvents tabControl5 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage19 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage20 As System.Windows.Forms.TabPage
	Friend WithEvents tabControl2 As System.Windows.Forms.TabControl
	Friend WithEvents tabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage15 As System.Windows.Forms.TabPage
	Friend WithEvents tabPage16 As System.Windows.Forms.TabPage
	Friend WithEvents GetRadioBox As System.Windows.Forms.Button
	Friend WithEvents SetRadioBox As System.Windows.Forms.Button
	Friend WithEvents ImageRadio As System.Windows.Forms.RadioButton
	Friend WithEvents SystemRadio As System.Windows.Forms.RadioButton
	Friend WithEvents PopupRadio As System.Windows.Forms.RadioButton
	Friend WithEvents FlatRadio As System.Windows.Forms.RadioButton
	Friend WithEvents trackBar1 As System.Windows.Forms.TrackBar
	Friend WithEvents Buttons As System.Windows.Forms.TabPage
	Friend WithEvents RadioBox As System.Windows.Forms.GroupBox
	Friend WithEvents RadioDisabled As System.Windows.Forms.RadioButton
	''' <summary>
	''' Visual Basic identifiers are case-insensitive, so a new field may not differ from an
	''' existing one only by letter case. Here fontDialog1 is the dialog component and FontDialog is
	''' a button.
	''' </summary>
	Friend WithEvents fontDialog1 As System.Windows.Forms.FontDialog
	Friend WithEvents CloseThis As System.Windows.Forms.Button
	Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
	Friend WithEvents Progresses1 As System.Windows.Forms.TabPage
	Friend WithEvents dateTimePicker2 As System.Windows.Forms.DateTimePicker
	Friend WithEvents dateTimePicker1 As System.Windows.Forms.DateTimePicker
	Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
	Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
	Friend WithEvents domainUpDown4 As System.Windows.Forms.DomainUpDown
	Friend WithEvents domainUpDown3 As System.Windows.Forms.DomainUpDown
	Friend WithEvents domainUpDown2 As System.Windows.Forms.DomainUpDown
	Friend WithEvents trackBar7 As System.Windows.Forms.TrackBar
	Friend WithEvents trackBar6 As System.Windows.Forms.TrackBar
	Friend WithEvents trackBar5 As System.Windows.Forms.TrackBar
	Friend WithEvents trackBar4 As System.Windows.Forms.TrackBar
	Friend WithEvents trackBar3 As System.Windows.Forms.TrackBar
	Friend WithEvents trackBar2 As System.Windows.Forms.TrackBar
	Friend WithEvents domainUpDown1 As System.Windows.Forms.DomainUpDown
	Friend WithEvents StartAni As System.Windows.Forms.Button
	Friend WithEvents Progresses As System.Windows.Forms.GroupBox
	''' <summary>
	''' ShowTextProgressColor is a ProgressBar, while ShowTextProgress2 on the next line is a Label.
	''' </summary>
	Friend WithEvents ShowTextProgressColor As System.Windows.Forms.ProgressBar
	Friend WithEvents ShowTextProgress2 As System.Windows.Forms.Label
	Friend WithEvents splitter2 As System.Windows.Forms.Splitter
	Friend WithEvents dataGrid2 As System.Windows.Forms.DataGrid
	Friend WithEvents dataGrid3 As System.Windows.Forms.DataGrid
	Friend WithEvents CommonDialogs As System.Windows.Forms.TabPage
	''' <summary>
	''' These four fields are Buttons named after dialog types, so inside this class those
	''' unqualified names refer to the buttons and not to the dialog classes.
	''' </summary>
	Friend WithEvents FontDialog As System.Windows.Forms.Button
	Friend WithEvents FolderBrowserDialog As System.Windows.Forms.Button
	Friend WithEvents SaveFileDialog As System.Windows.Forms.Button
	Friend WithEvents OpenFileDialog As System.Windows.Forms.Button
End Class
