Imports System.IO
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Math
Imports System.Threading
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Printing.PrinterSettings
Imports System.Resources
Imports System.Threading.Thread
Imports System.Timers
Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Each control field is declared WithEvents, so any Handles clause on it follows the field.
    ''' Assigning a new object to one of these fields moves its handlers to the new object and
    ''' detaches them from the old one.
    ''' </summary>
    Friend WithEvents P_Parametrers As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Button's Click event is raised by a mouse click, by Space or Enter while the button has
    ''' focus, and by PerformClick. A handler therefore cannot assume the mouse was used. If the
    ''' form's AcceptButton or CancelButton refers to a button, pressing Enter or Escape anywhere on
    ''' the form raises that button's Click as well.
    ''' </summary>
    Friend WithEvents B_ClosePanel As System.Windows.Forms.Button
    ''' <summary>
    ''' A Label cannot take focus or be edited, so its Text is whatever string was last assigned.
    ''' Reading a number back from a label means parsing that string again, and a label that was
    ''' never set holds its design-time text.
    ''' </summary>
    Friend WithEvents L_Sen_Input As System.Windows.Forms.Label


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the same assembly, not only from this
    ''' form. Renaming one breaks every such use, as well as the designer code that creates it.
    ''' </summary>
    Friend WithEvents DGV_Hold As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Send and Receive are plain words used as field names. Visual Basic treats identifiers
    ''' without regard to case and lets one class hold only one member per name, so a method or
    ''' property called send or RECEIVE in this class would not compile beside these fields.
    ''' </summary>
    Friend WithEvents Send As System.Windows.Forms.Button
    Friend WithEvents Receive As System.Windows.Forms.Button
    ''' <summary>
    ''' With AutoSize on, which is the default for a Label, the label widens to fit its Text and
    ''' never wraps. A long string assigned at run time can therefore run over the controls beside
    ''' it. Fixed-size labels wrap or clip the text instead.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox.Text is an empty string, not Nothing, when the box is blank. CInt or Integer.Parse
    ''' throws on an empty or non-numeric entry such as "12a". Integer.TryParse returns False and
    ''' sets its output to 0 instead of throwing, so 0 from TryParse can mean either a typed zero or
    ''' a failed parse.
    ''' </summary>
    Friend WithEvents TB_Sennum As System.Windows.Forms.TextBox
    Friend WithEvents TB_Command_R As System.Windows.Forms.TextBox
    Friend WithEvents TB_Address_R As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TB_Command_S As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A count parsed from a box like this controls how often any loop built on it runs. With n =
    ''' 0, both For i = 1 To n and For i = 0 To n - 1 run zero times. A negative n also gives zero
    ''' passes rather than an error, so bad input can silently do nothing.
    ''' </summary>
    Friend WithEvents TB_NumReg As System.Windows.Forms.TextBox
    Friend WithEvents B_Reg_4 As System.Windows.Forms.Button
    Friend WithEvents B_Reg_3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Setting Visible to False on a Panel hides every child control with it. Each child keeps its
    ''' own Visible setting, but reading a child's Visible returns False while its parent is hidden.
    ''' Code that tests a child's Visible to decide what is on screen therefore sees False for the
    ''' whole panel's contents.
    ''' </summary>
    Friend WithEvents P_InputRegisters As System.Windows.Forms.Panel
    ''' <summary>
    ''' AppendText adds to the end of a RichTextBox and keeps the formatting already there.
    ''' Assigning Text replaces the whole contents and drops that formatting. Text that is only ever
    ''' appended is never trimmed, so the control's memory grows for as long as the form runs unless
    ''' code clears or shortens it.
    ''' </summary>
    Friend WithEvents RTB_Error As System.Windows.Forms.RichTextBox
    ''' <summary>
    ''' Timer1 through Timer5 are Windows Forms timers. They tick on the UI thread, so one tick
    ''' never overlaps another or a UI event. A slow tick handler delays painting and input for its
    ''' whole run.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Shared means one reference for the whole process, held by the class and not by any one Form1
    ''' object. It stays set until code clears it, even after that form is closed.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As Form1
    ''' <summary>
    ''' This flag is Shared as well and starts as False. It has no per-instance copy, so every Form1
    ''' object reads the same value.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Setting Enabled to False on a button blocks mouse clicks, keyboard activation and
    ''' PerformClick, since PerformClick acts only when the button can be selected. Disabling a
    ''' button during a long action stops a second start. The button stays disabled after an
    ''' exception unless Enabled is restored in a Finally block.
    ''' </summary>
    Friend WithEvents B_Hold_SendAll As System.Windows.Forms.Button
    Friend WithEvents B_Input_ReceiveAll As System.Windows.Forms.Button
    ''' <summary>
    ''' Under the Visual Basic application framework's default shutdown mode, closing the startup
    ''' form ends the program. FormClosing runs first and can cancel the close by setting e.Cancel
    ''' to True. Any exit route, whether Me.Close or a menu item, passes through that same event.
    ''' </summary>
    Friend WithEvents B_Exit As System.Windows.Forms.Button
    ''' <summary>
    ''' When AllowUserToAddRows is True, Rows.Count includes the empty row kept for new entries at
    ''' the bottom. A loop from 0 to Rows.Count - 1 reaches that row, whose cell Values are Nothing.
    ''' IsNewRow identifies it so it can be skipped.
    ''' </summary>
    Friend WithEvents DGV_InputReg As System.Windows.Forms.DataGridView
    Friend WithEvents L_Input_Registers As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckedChanged fires both when the user clicks the box and when code assigns Checked.
    ''' Setting Checked from code therefore runs the same handler. Assigning the value the box
    ''' already holds raises nothing, so a handler cannot rely on running once at startup.
    ''' </summary>
    Friend WithEvents CBX_SensorRead As System.Windows.Forms.CheckBox
    Friend WithEvents P_ReadRegisters As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DataGridView cell's Value is an Object. It is Nothing for an empty unbound cell and
    ''' DBNull.Value for a null field in a bound DataTable. Calling Value.ToString throws
    ''' NullReferenceException on Nothing, while Convert.ToString returns an empty string for both
    ''' Nothing and DBNull.
    ''' </summary>
    Friend WithEvents DGV_Parm As System.Windows.Forms.DataGridView
    Friend WithEvents DGV_Input As System.Windows.Forms.DataGridView
    Friend WithEvents L_Sen_Read As System.Windows.Forms.Label
    ''' <summary>
    ''' If a delay taken from this box is passed to Thread.Sleep, the calling thread blocks for that
    ''' many milliseconds. On the UI thread the form neither repaints nor responds to input during
    ''' that time, and every Forms timer is held up as well. Thread.Sleep throws
    ''' ArgumentOutOfRangeException for values below -1.
    ''' </summary>
    Friend WithEvents TB_DelayT2R As System.Windows.Forms.TextBox
    Friend WithEvents P_Configuration As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents L_CommPort As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 and SelectedItem is Nothing when nothing is chosen. With the DropDown
    ''' style, Text can also hold typed text that matches no item. [Enum].Parse turns a name such as
    ''' "Even" into Parity.Even, but throws ArgumentException on a name the enum does not define.
    ''' </summary>
    Friend WithEvents CB_Parity As System.Windows.Forms.ComboBox
    Friend WithEvents TB_DelayLoop As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' SerialPort.BaudRate throws ArgumentOutOfRangeException for zero or negative values. A rate
    ''' the port driver does not accept fails only when the port opens, or at once when set on a
    ''' port that is already open. It then surfaces as an IOException rather than at parse time.
    ''' </summary>
    Friend WithEvents CB_BaudRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' PortName cannot change while a SerialPort is open; setting it throws
    ''' InvalidOperationException. A port switch therefore has to close the old port first, then set
    ''' the name, then open again. BaudRate, Parity and StopBits, by contrast, can be changed on an
    ''' open port.
    ''' </summary>
    Friend WithEvents B_ChangeComm As System.Windows.Forms.Button
    Friend WithEvents B_CommConfigClose As System.Windows.Forms.Button
    Friend WithEvents B_SaveConfig As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' Reading cells by number uses a column's Index. When AllowUserToOrderColumns lets the user
    ''' drag columns, only DisplayIndex changes and Index stays the same. Code that instead finds
    ''' columns by Name survives columns being added or removed at design time, which shifts Index.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A typed file name that contains any character from Path.GetInvalidFileNameChars makes File
    ''' methods and the FileStream constructor throw. Path.Combine joins a folder and a file name
    ''' with exactly one separator; for example, "C:\data" and "log.txt" give "C:\data\log.txt".
    ''' </summary>
    Friend WithEvents TB_FileName As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TB_LogInterval As System.Windows.Forms.TextBox
    Friend WithEvents CBX_Log As System.Windows.Forms.CheckBox
    Friend WithEvents TB_Time As System.Windows.Forms.TextBox
    Friend WithEvents TB_LogCount As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Interval is in milliseconds and must be at least 1; setting 0 or a negative value throws
    ''' ArgumentOutOfRangeException. Calling Stop or setting Enabled to False inside the Tick
    ''' handler prevents further ticks but lets the current handler finish.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A ToolStripMenuItem's Click fires after its drop-down has closed. Setting Enabled to False
    ''' on an item blocks its Click. Hiding an item with Visible = False removes it from the menu
    ''' but keeps the object and its handler attached.
    ''' </summary>
    Friend WithEvents MS_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_LoadValues As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_SaveValue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Configure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_RawRegisters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBX_Graphic As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_LargeGraphic As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A PictureBox does not dispose an Image it is given. Code that replaces
    ''' PB_LargeGraphic.Image, or the Image of any other PictureBox here, must dispose the old
    ''' Bitmap itself to release its GDI+ memory.
    ''' </summary>
    Friend WithEvents PB_LargeGraphic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Drawing done through CreateGraphics is lost at the next repaint, such as after the window is
    ''' covered or resized. Drawing kept in a Paint handler, and requested with Invalidate, is
    ''' redone every time the control paints.
    ''' </summary>
    Friend WithEvents P_LargeGraphic As System.Windows.Forms.Panel
    Friend WithEvents L_LargeMaxGraghic As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents L_LargeGraphic As System.Windows.Forms.Label
    Friend WithEvents P_Tank As System.Windows.Forms.Panel
    ''' <summary>
    ''' PictureBox.SizeMode decides how an Image is fitted. Normal draws it at its own pixel size
    ''' from the top-left corner and clips the rest. StretchImage distorts the image to the box's
    ''' size, and Zoom keeps its proportions.
    ''' </summary>
    Friend WithEvents PB_Tank As System.Windows.Forms.PictureBox
    Friend WithEvents L_TankMax As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TB_Tank_Bot As System.Windows.Forms.TextBox
    Friend WithEvents TB_Tank_Top As System.Windows.Forms.TextBox
    Friend WithEvents P_BigView As System.Windows.Forms.Panel
    ''' <summary>
    ''' Adding rows one at a time makes the grid lay out and repaint after each Add. For many rows,
    ''' Rows.AddRange or setting RowCount once does the work in fewer passes. A grid bound to a
    ''' DataSource does not accept Rows.Add at all and throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents DGV_Read_Big As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CBX_LargeScreen As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_ProbeRunner As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Forms timer's resolution is coarse, commonly around 15 ms, so an Interval of 1 does not
    ''' give 1000 ticks a second. Ticks do not queue: if the handler runs longer than Interval, the
    ''' missed ticks are dropped rather than delivered later.
    ''' </summary>
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents RTB_probeinfo As System.Windows.Forms.RichTextBox
    Friend WithEvents ProbeRunnerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Panels that overlap in the same parent are stacked by z-order. BringToFront puts this panel
    ''' above its siblings, and SendToBack moves it below them. Showing a panel with Visible = True
    ''' alone can leave it hidden behind a sibling that sits higher in z-order.
    ''' </summary>
    Friend WithEvents P_ProbeRunner As System.Windows.Forms.Panel
    Friend WithEvents TB_SerialNum As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TB_PartNum As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TB_WorkOrderOld As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument.Print goes to the printer named in PrinterSettings, which by default is the
    ''' system's default printer. It throws InvalidPrinterException when that printer is not valid,
    ''' for example when no printer is installed at all.
    ''' </summary>
    Friend WithEvents B_Printer As System.Windows.Forms.Button
    Friend WithEvents TB_ModelNum As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TB_Technician As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Date.Parse and CDate use the current culture's date order. "03/04" reads as 4 March under a
    ''' month-first setting and as 3 April under a day-first setting. Date.ParseExact with a fixed
    ''' format string gives the same result on every machine.
    ''' </summary>
    Friend WithEvents TB_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' PrintDocument raises PrintPage once per page. The handler sets HasMorePages to True to get
    ''' another call, and printing stops on the first call that leaves it False.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' A print preview renders by running the document's print events. PrintPage therefore runs
    ''' once for the preview and again for the real print. Any page counter or row index it advances
    ''' must be reset before each run, for example in BeginPrint.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents B_ProbeRunnerClose As System.Windows.Forms.Button
    ''' <summary>
    ''' A PrintDialog edits the PrinterSettings object it holds. The chosen printer reaches printing
    ''' only when that object is the PrintDocument's own. Assigning Document before ShowDialog links
    ''' the two, because it makes the dialog use the document's PrinterSettings.
    ''' </summary>
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PageSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' PageSetupDialog.ShowDialog throws an ArgumentException unless Document, PageSettings or
    ''' PrinterSettings is assigned first.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents P_ProbeRunner_B As System.Windows.Forms.Panel
    Friend WithEvents B_Testgraphic As System.Windows.Forms.Button
    Friend WithEvents PB_Probrunner As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The digits in these TextBox names are not an index. They appear here as 23, then 18 to 22,
    ''' then 17 down to 7, and nothing in their type links one box to the next. Code that fills them
    ''' in order must name each field.
    ''' </summary>
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents P_Production As System.Windows.Forms.Panel
    Friend WithEvents CBX_PrintAuto As System.Windows.Forms.CheckBox
    Friend WithEvents B_Production_Close As System.Windows.Forms.Button
    ''' <summary>
    ''' Incrementing a serial number parsed from text as an Integer loses leading zeros: "0099"
    ''' becomes 99 and then 100, so it prints as "100", not "0100". Values above Integer.MaxValue,
    ''' 2147483647, fail to parse at all. Format with a width, such as ToString("D4"), to keep the
    ''' length.
    ''' </summary>
    Friend WithEvents CBX_SernumAutoInc As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    ''' <summary>
    ''' Directory.Exists returns False rather than throwing for a path that is missing, empty or
    ''' malformed. Checking a folder typed here before writing to it gives a clear outcome, while a
    ''' FileStream opened on a missing folder throws DirectoryNotFoundException.
    ''' </summary>
    Friend WithEvents TB_FileDataPath As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LoadDataPointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDataPointsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MI_ProductionSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB_Temp As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents B_Proberunner As System.Windows.Forms.Button
    Friend WithEvents P_Input As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TB_PTime As System.Windows.Forms.TextBox
    Friend WithEvents TB_DiffL As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents P_test As System.Windows.Forms.Panel
    Friend WithEvents B_TempCal As System.Windows.Forms.Button
    Friend WithEvents TB_Diff As System.Windows.Forms.TextBox
    Friend WithEvents TB_CalDiff As System.Windows.Forms.TextBox
    Friend WithEvents TB_ZeroToFloat As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents CBX_SetupLevel As System.Windows.Forms.CheckBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Stop button's Click runs only when the UI thread is free to handle messages. A long loop
    ''' running on the UI thread never sees the click unless the loop calls Application.DoEvents or
    ''' the work runs on another thread that checks a flag the click sets.
    ''' </summary>
    Friend WithEvents B_Stop As System.Windows.Forms.Button
    Friend WithEvents P_TestProbeRunner As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents P_TestSenstivity As System.Windows.Forms.Panel
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TB_SernumSave As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents B_SaveSerial As System.Windows.Forms.Button
    ''' <summary>
    ''' FolderBrowserDialog has to be shown from a single-threaded apartment thread such as the UI
    ''' thread. It fails when called from a timer or worker thread.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents B_AutoCalibrate As System.Windows.Forms.Button
    Friend WithEvents P_Communication As System.Windows.Forms.Panel
    Friend WithEvents B_TXRX_Size As System.Windows.Forms.Button
    ''' <summary>
    ''' SelectionColor applies only to the selected text and to text inserted at the caret
    ''' afterwards. Coloring a new line therefore means setting SelectionStart to TextLength and
    ''' SelectionLength to 0, then setting SelectionColor, then calling AppendText. ScrollToCaret
    ''' then brings the end into view.
    ''' </summary>
    Friend WithEvents RTB_TXRX As System.Windows.Forms.RichTextBox
    Friend WithEvents TB_GoodBad As System.Windows.Forms.TextBox
    Friend WithEvents MI_ShowCommunication As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB_CommInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_ReadingB As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents B_Reading2Blanking As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TB_BlankingV As System.Windows.Forms.TextBox
    ''' <summary>
    ''' RadioButtons with AutoCheck on clear one another only within the same parent container.
    ''' Buttons placed in different GroupBoxes or Panels therefore act as separate groups, and each
    ''' group can have one checked button at the same time.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents P_ProbeInfo As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PB_Equation As System.Windows.Forms.PictureBox
    Friend WithEvents PB_LinearTable As System.Windows.Forms.PictureBox
    Friend WithEvents PB_SphereEnds As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Circle As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Rect_Weir As System.Windows.Forms.PictureBox
    Friend WithEvents PB_RectC_Weir As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Pipe_Weir As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Triangle_weir As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Trap_Weir As System.Windows.Forms.PictureBox
    Friend WithEvents PB_SphereTank As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Parshall_Flume As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Level As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Distance As System.Windows.Forms.PictureBox
    Friend WithEvents PB_CutThroat_Flume As System.Windows.Forms.PictureBox
    Friend WithEvents PB_Rectangle As System.Windows.Forms.PictureBox
    Friend WithEvents PB_ConeBottom As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Setting Visible to False keeps a PictureBox and its Image in memory. Only clearing Image and
    ''' disposing the old Bitmap releases that memory. Swapping which picture shows by toggling
    ''' Visible therefore keeps all of these images loaded together.
    ''' </summary>
    Friend WithEvents PB_Setup2 As System.Windows.Forms.PictureBox
    Friend WithEvents TB_Application As System.Windows.Forms.TextBox
    Friend WithEvents CBX_AutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents TB_volume_cal As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents B_GoodBadClear As System.Windows.Forms.Button
    Friend WithEvents CBX_USB As System.Windows.Forms.CheckBox
    Friend WithEvents cmdFindDevice As System.Windows.Forms.Button
    ''' <summary>
    ''' With AutoCheck on, clicking a RadioButton unchecks every other RadioButton in the same
    ''' container. A RadioButton alone in its container can be checked by clicking but never
    ''' unchecked that way; only code can set it back to False.
    ''' </summary>
    Friend WithEvents optHoldOutput As System.Windows.Forms.RadioButton
    Friend WithEvents GB_USB As System.Windows.Forms.GroupBox
    Friend WithEvents GB_Serial As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Items.Add puts an entry at the end of a ListBox without scrolling to it. Setting TopIndex or
    ''' SelectedIndex to Items.Count - 1 brings it into view. Wrapping many adds in BeginUpdate and
    ''' EndUpdate avoids repainting after each one.
    ''' </summary>
    Friend WithEvents lstResults As System.Windows.Forms.ListBox
    Friend WithEvents txtHoldReportBufferSize As System.Windows.Forms.TextBox
    Friend WithEvents txtProductID As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Integer.Parse reads digits as decimal, so "1234" gives 1234, not hexadecimal 0x1234, which
    ''' is 4660. A hexadecimal entry such as "0A1B" needs Convert.ToInt32(text, 16), and plain
    ''' Integer.Parse throws FormatException on the letters in it.
    ''' </summary>
    Friend WithEvents txtVendorID As System.Windows.Forms.TextBox
    Friend WithEvents cmdHoldReportBufferSize As System.Windows.Forms.Button
    Friend WithEvents chkUseControlTransfersOnly As System.Windows.Forms.CheckBox
    Friend WithEvents P_GrapgicLogging As System.Windows.Forms.Panel
    Friend WithEvents L_PSI_Range As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A drawing kept across repaints is made on a Bitmap through Graphics.FromImage and then
    ''' assigned to Image. That Graphics object must be disposed after drawing. Drawing straight
    ''' onto the PictureBox surface is erased when it next paints.
    ''' </summary>
    Friend WithEvents PB_psi_time As System.Windows.Forms.PictureBox
    Friend WithEvents TB_S_data2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_S_data4 As System.Windows.Forms.TextBox
    Friend WithEvents TB_S_data3 As System.Windows.Forms.TextBox
    Friend WithEvents B_Start As System.Windows.Forms.Button
    ''' <summary>
    ''' PdfSharp's XGraphics measures in points by default, at 72 points per inch, so an A4 page is
    ''' about 595 by 842. PdfDocument.Save throws when the document has no pages. It also fails when
    ''' another program holds the target file open.
    ''' </summary>
    Friend WithEvents B_PDF As System.Windows.Forms.Button
    Friend WithEvents P_Control As System.Windows.Forms.Panel
    Friend WithEvents B_StopGraph As System.Windows.Forms.Button
    Friend WithEvents MI_View As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents CB_SenType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents B_SenTypeDetect As System.Windows.Forms.Button
    Friend WithEvents FileNamePDF As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents MyGroupBox1 As rs485.myGroupBox
    Friend WithEvents LR_LeftGraphic As rs485.LabelRotation
    Friend WithEvents MyGroupBox2 As rs485.myGroupBox
    ''' <summary>
    ''' LR_TimeStamp1 through LR_TimeStamp21 are separate fields with no array or list behind them.
    ''' Code that treats them as a sequence must name each one, and adding a label means updating
    ''' every such place.
    ''' </summary>
    Friend WithEvents LR_TimeStamp20 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp21 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp16 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp17 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp18 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp19 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp15 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp14 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp13 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp12 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp11 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp10 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp9 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp8 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp7 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp6 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp5 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp4 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp3 As rs485.LabelRotation
    Friend WithEvents LR_TimeStamp2 As rs485.LabelRotation
    ''' <summary>
    ''' The order of declarations in this class has no effect on the form. Position comes from each
    ''' control's Location, tab order from TabIndex, and stacking from its place in the parent's
    ''' Controls collection. LR_TimeStamp1 being declared last therefore does not put it last on
    ''' screen.
    ''' </summary>
    Friend WithEvents LR_TimeStamp1 As rs485.LabelRotation
    Friend WithEvents B_Pause As System.Windows.Forms.Button
    Friend WithEvents TB_S_data1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TB_S_data5 As System.Windows.Forms.TextBox
    Friend WithEvents TB_S_data7 As System.Windows.Forms.TextBox
    Friend WithEvents TB_S_data6 As System.Windows.Forms.TextBox
    Friend WithEvents B_SaveSetup As System.Windows.Forms.Button
    Friend WithEvents TB_NumOfLogs As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents TB_MaxNumLog As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' RichTextBox.LoadFile expects RTF by default and throws ArgumentException on a plain text
    ''' file. Passing RichTextBoxStreamType.PlainText reads plain text instead. LoadFile replaces
    ''' the whole contents rather than adding to them.
    ''' </summary>
    Friend WithEvents B_ViewLogData As System.Windows.Forms.Button
    Friend WithEvents P_ViewLogData As System.Windows.Forms.Panel
    Friend WithEvents RTB_ViewLogData As System.Windows.Forms.RichTextBox
    Friend WithEvents B_CloseDataPanel As System.Windows.Forms.Button
    Friend WithEvents MyGroupBox3 As rs485.myGroupBox
    Friend WithEvents TB_TitleText As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TB_HeaderGraphic As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    ''' <summary>
    ''' Image.FromFile keeps the source file locked until that Image is disposed, so the file cannot
    ''' be overwritten or deleted while it is shown. Loading through a stream and copying into a new
    ''' Bitmap releases the file immediately.
    ''' </summary>
    Friend WithEvents PB_Logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LB_data As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MI_MonitorRS485Comm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBX_monitor As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Application.DoEvents inside a Tick handler lets queued messages run, and those can include
    ''' another Tick of this same timer. A handler that calls DoEvents can therefore be re-entered
    ''' before it finishes, and shared state it is part-way through changing is seen half-updated.
    ''' </summary>
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents CBX_LogGood As System.Windows.Forms.CheckBox
    Friend WithEvents DGV_SenNumbers As System.Windows.Forms.DataGridView
    Friend WithEvents Label64 As System.Windows.Forms.Label
    ''' <summary>
    ''' Once DataSource is set on a ComboBox, calling Items.Add throws ArgumentException. New
    ''' entries then go into the source list instead. SelectedValue returns the field named by
    ''' ValueMember, and it is Nothing when nothing is selected.
    ''' </summary>
    Friend WithEvents CB_SenNum As System.Windows.Forms.ComboBox
    Friend WithEvents CBX_LoadParms As System.Windows.Forms.CheckBox
    Friend WithEvents L_Level As System.Windows.Forms.Label
    ''' <summary>
    ''' ToString("F2") fixes two decimal places: 3.14159 shows as "3.14" and 2.5 as "2.50". Only the
    ''' text changes; the number used in calculations keeps its full precision. The decimal
    ''' separator follows the current culture.
    ''' </summary>
    Friend WithEvents CBX_ShowDecimal As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_SensorWrite As System.Windows.Forms.CheckBox
    Friend WithEvents B_Input_SendAll As System.Windows.Forms.Button
    Friend WithEvents B_Setup As System.Windows.Forms.Button
    Friend WithEvents P_Setup As System.Windows.Forms.Panel
    Friend WithEvents B_SetupClose As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents MI_Setup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Production As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' FolderBrowserDialog.ShowDialog returns DialogResult.OK only when a folder is chosen. On
    ''' Cancel, SelectedPath keeps whatever value it held before, so that value is meaningful only
    ''' after checking for OK.
    ''' </summary>
    Friend WithEvents B_Folder As System.Windows.Forms.Button
    Friend WithEvents MyGroupBox4 As rs485.myGroupBox
    Friend WithEvents P_SerialFolder As System.Windows.Forms.Panel
    Friend WithEvents TB_FileSerialPath As System.Windows.Forms.TextBox
    Friend WithEvents B_Serial_Folder As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents MI_LoadModesThenSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' If this choice is applied to a SerialPort, StopBits.None is rejected with an
    ''' ArgumentOutOfRangeException. Only One, OnePointFive and Two can be set.
    ''' </summary>
    Friend WithEvents CB_Stopbit As System.Windows.Forms.ComboBox
    Friend WithEvents TB_ParamFile As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents MI_LoadStartupParameters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_AutoCalibrate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_CheckSensitivty As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_SetDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBX_SaveDefaults As System.Windows.Forms.CheckBox
    Friend WithEvents B_ProbeInfo_Close As System.Windows.Forms.Button
    Friend WithEvents MyGroupBox5 As rs485.myGroupBox
    Friend WithEvents CB_Default_Sensor As System.Windows.Forms.ComboBox
    Friend WithEvents B_Load_Defaults As System.Windows.Forms.Button
    Friend WithEvents P_WarningSensitivity As System.Windows.Forms.Panel
    Friend WithEvents B_WarningSensitivity As System.Windows.Forms.Button
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBX_AutoCalAfterSen As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Setting Interval while a Forms timer is enabled restarts the countdown with the new value. A
    ''' timer whose Interval is changed at every tick therefore waits the full new interval before
    ''' it ticks again.
    ''' </summary>
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents CB_MinMax As System.Windows.Forms.ComboBox
    Friend WithEvents TB_NumOgLogsView As System.Windows.Forms.TextBox
    Friend WithEvents MI_DefaultTo175Feet As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite the P_ prefix that the panels in this class use, this field is declared as
    ''' rs485.myGroupBox, not Panel. Code that handles all P_ fields as Panels cannot include it
    ''' without a conversion that fits its real type.
    ''' </summary>
    Friend WithEvents P_RelayDelay As rs485.myGroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TB_PowerOn As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TB_PowerOff As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents CBX_PowerUp As System.Windows.Forms.CheckBox
    Friend WithEvents B_PowerOFF As System.Windows.Forms.Button
    Friend WithEvents B_PowerON As System.Windows.Forms.Button
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents TB_Starttime As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents CBX_OnlyOne As System.Windows.Forms.CheckBox
    Friend WithEvents B_ZeroHold As System.Windows.Forms.Button
    Friend WithEvents RTB_Error_Data As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents CBX_SaveList As System.Windows.Forms.CheckBox
    Friend WithEvents CB_Product As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A BindingSource holds its own Position and Current item for the list it wraps. Values edited
    ''' in bound controls stay pending until EndEdit is called. Saving the underlying data before
    ''' EndEdit can therefore miss the last edit.
    ''' </summary>
    Friend WithEvents ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MI_Database As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' BindingSources that share a name pattern are still separate objects. Each keeps its own
    ''' Position, Filter and Sort, so moving or filtering one does not move or filter the others,
    ''' even when they wrap the same data.
    ''' </summary>
    Friend WithEvents ProductBindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A BindingSource whose DataSource is a DataSet lists the rows of one table only when
    ''' DataMember names that table. Otherwise it shows the DataSet's tables rather than rows.
    ''' </summary>
    Friend WithEvents MpxDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents B_ProductLoad As System.Windows.Forms.Button
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents B_Default As System.Windows.Forms.Button
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TB_RoomTemp As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents SensorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TB_RX_USB As System.Windows.Forms.TextBox
    Friend WithEvents TB_TX_USB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Port names can change between runs as adapters are plugged in or removed. Opening a
    ''' SerialPort on a name that no longer exists throws, so a saved name may need checking against
    ''' SerialPort.GetPortNames.
    ''' </summary>
    Friend WithEvents CB_Commport As System.Windows.Forms.ComboBox
    Friend WithEvents SenIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Despite its name, this column is a DataGridViewComboBoxColumn. A cell value that is not in
    ''' the column's item list raises the grid's DataError event when the cell is shown.
    ''' </summary>
    Friend WithEvents ProductIDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    ''' <summary>
    ''' For a grid bound to a DataTable, a database null arrives in the cell as DBNull.Value, not
    ''' Nothing. A test such as IsNothing(cell.Value) misses it; comparing with DBNull.Value or
    ''' using Convert.IsDBNull catches it.
    ''' </summary>
    Friend WithEvents SerialnumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkorderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatedoneDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TopdistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BottomdistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The trailing 1 is what separates this field from UnitsDataGridViewTextBoxColumn, declared
    ''' further down. They are two distinct column objects, so changing the width, format or
    ''' visibility of one has no effect on the other.
    ''' </summary>
    Friend WithEvents UnitsDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumnunitDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DecimalplaceDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxdistDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FulldistDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmptydistDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SensiDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PulsesDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlankingDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GaincontrolDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AverageDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WindowDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OorDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SamplerateDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MultiplierDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffsetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefilterDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoiseDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempcompDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RtdoffsetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FloatwinDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Float1offsetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Float2offsetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GainoffsetDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Visual Basic ignores case in identifiers. This serialnum would therefore clash with any
    ''' other member of the class spelled SerialNum or SERIALNUM, while names such as
    ''' SerialnumDataGridViewTextBoxColumn remain distinct.
    ''' </summary>
    Friend WithEvents serialnum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_Final As System.Windows.Forms.Panel
    Friend WithEvents CB_TestType As System.Windows.Forms.ComboBox
    Friend WithEvents MyGroupBox6 As rs485.myGroupBox
    Friend WithEvents CBX_GraphicChart As System.Windows.Forms.CheckBox
    Friend WithEvents CB_LogType As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents CB_LogFile As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents L_RST As System.Windows.Forms.Label
    Friend WithEvents P_TestParm As System.Windows.Forms.Panel
    Friend WithEvents B_Defaults As System.Windows.Forms.Button
    Friend WithEvents B_LowTest As System.Windows.Forms.Button
    Friend WithEvents B_HighTest As System.Windows.Forms.Button
    Friend WithEvents B_7300 As System.Windows.Forms.Button
    Friend WithEvents CBX_Tooltips As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' One ToolTip component holds the text for many controls through SetToolTip. Setting its
    ''' Active property to False turns off all of those tips at once.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents P_Converter As System.Windows.Forms.Panel
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TB_ValueTo As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Double.Parse uses the current culture's separators. "1,5" gives 1.5 where a comma is the
    ''' decimal mark, but 15 where it is the thousands separator, such as en-US. Passing
    ''' CultureInfo.InvariantCulture always reads "1.5" as 1.5.
    ''' </summary>
    Friend WithEvents TB_ValueFrom As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents CB_Convert As System.Windows.Forms.ComboBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents MI_ShowUnitConverter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P_About As System.Windows.Forms.Panel
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents B_About As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents CBX_ForceLog As System.Windows.Forms.CheckBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TB_PG7_ID As System.Windows.Forms.TextBox
    Friend WithEvents P_Polynominal As System.Windows.Forms.Panel
    ''' <summary>
    ''' Double.Parse accepts exponent notation by default. "1.2E-05" reads as 0.000012, and "-3e2"
    ''' as -300. Integer.Parse rejects both forms, so any of these boxes holding a very small or
    ''' large value has to be parsed as Double.
    ''' </summary>
    Friend WithEvents TB_AA3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_AA2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_AA1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_AA0 As System.Windows.Forms.TextBox
    Friend WithEvents B_PolynominalClose As System.Windows.Forms.Button
    Friend WithEvents B_PolynominalCal As System.Windows.Forms.Button
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents DGV_Polynominal As System.Windows.Forms.DataGridView
    Friend WithEvents MI_Polynomial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents B_PolyPast As System.Windows.Forms.Button
    ''' <summary>
    ''' Looking up a series by name with Series("name") throws ArgumentException when no series has
    ''' that name. Calling Points.Clear and then AddXY rebuilds a series. Points.SuspendUpdates and
    ''' ResumeUpdates around a large batch of points avoid redrawing after each one.
    ''' </summary>
    Friend WithEvents CH_LogFile As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents B_LogChart As System.Windows.Forms.Button
    Friend WithEvents CB_Chartlist As System.Windows.Forms.ComboBox
    Friend WithEvents P_BarChart As System.Windows.Forms.Panel
    Friend WithEvents CT_Bar As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents B_PDF_Column As System.Windows.Forms.Button
    ''' <summary>
    ''' An axis Minimum or Maximum left at Double.NaN, which is the default, is set automatically
    ''' from the data. Fixed values clip any points outside them. Setting them back to Double.NaN
    ''' restores automatic scaling.
    ''' </summary>
    Friend WithEvents CH_LineMain As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents B_Input_Receive_Close As System.Windows.Forms.Button
    Friend WithEvents TB_InputRegisterHeader As System.Windows.Forms.TextBox
    Friend WithEvents TB_CommGoodBad As System.Windows.Forms.TextBox
    Friend WithEvents L_GraphMPX As System.Windows.Forms.Label
    Friend WithEvents CB_GraphMPX As System.Windows.Forms.ComboBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents CB_LineViewType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents CBX_ScaleToWindow As System.Windows.Forms.CheckBox
    Friend WithEvents DGV_GraphicLogging As System.Windows.Forms.DataGridView
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A check box cell commits its new value only when it leaves edit mode or when CommitEdit is
    ''' called. CellValueChanged does not fire on the click itself without one of these.
    ''' </summary>
    Friend WithEvents ChartG As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    ''' <summary>
    ''' A ProgressBar throws an ArgumentOutOfRangeException when Value is set outside Minimum
    ''' through Maximum. A count that can exceed Maximum must be clamped first.
    ''' </summary>
    Friend WithEvents PB_Numsen As System.Windows.Forms.ProgressBar
    Friend WithEvents CBX_ZeroOnError As System.Windows.Forms.CheckBox
    Friend WithEvents CBX_MPR_Top As System.Windows.Forms.CheckBox
    Friend WithEvents L_ColumnNoneSelect As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_IDfound As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TB_FindID As System.Windows.Forms.TextBox
    Friend WithEvents B_FindID As System.Windows.Forms.Button
    Friend WithEvents B_ResetID As System.Windows.Forms.Button
    Friend WithEvents TB_Poly_Error As System.Windows.Forms.TextBox
    Friend WithEvents B_SavePoly As System.Windows.Forms.Button
    Friend WithEvents B_LoadPoly As System.Windows.Forms.Button
    Friend WithEvents B_SavePolyToSensor As System.Windows.Forms.Button
    Friend WithEvents Column1X As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnY As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Rows.Clear throws InvalidOperationException on a grid bound to a DataSource. A bound grid is
    ''' emptied by clearing its source instead. On an unbound grid with AllowUserToAddRows on, the
    ''' empty new-entry row remains after Rows.Clear.
    ''' </summary>
    Friend WithEvents B_PolyClear As System.Windows.Forms.Button
    Friend WithEvents CBX_ModeDisable As System.Windows.Forms.CheckBox
    Friend WithEvents B_LoadLogfile As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    ''' <summary>
    ''' Directory.GetFiles returns full paths in no guaranteed order and throws when the folder does
    ''' not exist. Path.GetFileName strips the folder for display, and Array.Sort puts the names in
    ''' order before a list is filled.
    ''' </summary>
    Friend WithEvents CB_LogFileName As System.Windows.Forms.ComboBox
    Friend WithEvents CB_TestApp As System.Windows.Forms.ComboBox
    Friend WithEvents P_TestApp As System.Windows.Forms.Panel
    Friend WithEvents B_LoadTestApp As System.Windows.Forms.Button
    Friend WithEvents CBX_TestApp As System.Windows.Forms.CheckBox
    Friend WithEvents B_Convert As System.Windows.Forms.Button
    Friend WithEvents ProductIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RoiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AddressDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ApplicationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VolumnunitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DecimalplaceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxdistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FulldistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmptydistDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SensiDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PulsesDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlankingDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GaincontrolDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AverageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WindowDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SamplerateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MultiplierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OffsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrefilterDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoiseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TempcompDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RtdoffsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FloatwinDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Float1offsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Float2offsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GainoffsetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These columns, from set4ma to high_blank, are found through Columns("name") by each column's
    ''' Name property. Name is a separate string from the field name. Renaming the field alone
    ''' leaves string lookups of the old name in place.
    ''' </summary>
    Friend WithEvents set4ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents set20ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cal4ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cal20ma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t1d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t1w As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t1t As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t2d As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t2w As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents t2t As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parm1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parm2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parm3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parm4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parm5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents stem_sens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_sen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_puls As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_blank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_gainc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_averg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_fw As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_oor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents low_sr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents high_sens As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents high_puls As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents high_blank As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TB_VertText As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents B_RawData As System.Windows.Forms.Button
    Friend WithEvents RTB_RawData As System.Windows.Forms.RichTextBox
    Friend WithEvents P_InternalLogging As System.Windows.Forms.Panel
    Friend WithEvents B_Int_Log_Receive As System.Windows.Forms.Button
    Friend WithEvents B_Int_Log_Close As System.Windows.Forms.Button
    ''' <summary>
    ''' Adding thousands of rows through Rows.Add is slow and keeps a full copy of every value in
    ''' the grid. VirtualMode with a CellValueNeeded handler asks for each value only when it is
    ''' displayed.
    ''' </summary>
    Friend WithEvents DGV_Int_Log As System.Windows.Forms.DataGridView
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents B_Int_Log_Load As System.Windows.Forms.Button
    ''' <summary>
    ''' A StreamWriter keeps written text in a buffer until it is flushed. Lines still buffered are
    ''' lost if it is never closed or disposed, which a Using block does even on an exception.
    ''' File.WriteAllLines opens, writes and closes in one call.
    ''' </summary>
    Friend WithEvents B_Int_Log_Save As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents B_ChangeSennum As System.Windows.Forms.Button
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents TB_ChangeSennum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SerialPort.DiscardInBuffer and DiscardOutBuffer throw InvalidOperationException on a closed
    ''' port. Clearing the on-screen log does not touch the driver buffers; only these calls empty
    ''' them.
    ''' </summary>
    Friend WithEvents B_ClearComm As System.Windows.Forms.Button
    Friend WithEvents B_Int_Log_Receive1000 As System.Windows.Forms.Button
    Friend WithEvents B_Int_Log_Receive6000 As System.Windows.Forms.Button
    Friend WithEvents P_Logo As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents P_MPR As System.Windows.Forms.Panel
    Friend WithEvents TB_Model As System.Windows.Forms.TextBox
    Friend WithEvents CB_Products As System.Windows.Forms.ComboBox
    Friend WithEvents CB_WorkOrders As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TB_DefaultID As System.Windows.Forms.TextBox
    Friend WithEvents P_ParmDefualtsSetup As System.Windows.Forms.Panel
    Friend WithEvents B_LoadParmDefaults As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents B_SaveParmHighTest As System.Windows.Forms.Button
    Friend WithEvents B_LoadParmHighTest As System.Windows.Forms.Button
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TB_HighID As System.Windows.Forms.TextBox
    Friend WithEvents B_SaveParmLowTest As System.Windows.Forms.Button
    Friend WithEvents B_LoadParmLowTest As System.Windows.Forms.Button
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents TB_LowID As System.Windows.Forms.TextBox
    Friend WithEvents B_SaveParmDefaults As System.Windows.Forms.Button
    Friend WithEvents MI_WorkOrderCreate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_WorkOrderEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_ProductCreate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_ProductEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P_WorkOrderProduct As System.Windows.Forms.Panel
    Friend WithEvents P_Workorder As System.Windows.Forms.Panel
    Friend WithEvents P_workorder_NE_Load As System.Windows.Forms.Panel
    Friend WithEvents TB_WorkOrderID As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents B_workorder_Load As System.Windows.Forms.Button
    Friend WithEvents Label119 As System.Windows.Forms.Label
    ''' <summary>
    ''' CB_Workorder and CB_WorkOrders differ only by the final s. Because names ignore case, a
    ''' field named CB_WorkOrder would be the same identifier as CB_Workorder and could not be
    ''' declared beside it.
    ''' </summary>
    Friend WithEvents CB_Workorder As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Product_PartNum As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents TB_SalesOrder As System.Windows.Forms.TextBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents TB_CustNum As System.Windows.Forms.TextBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents TB_PONumber As System.Windows.Forms.TextBox
    ''' <summary>
    ''' An OleDbCommand matches its parameters by position, not by name, so they must be added in
    ''' the same order as the ? marks in the SQL. A value containing a single quote, such as O'Neil,
    ''' ends the literal early when concatenated into SQL text, and the command then fails. Passed
    ''' as a parameter, it goes through as data.
    ''' </summary>
    Friend WithEvents B_workorder_Save As System.Windows.Forms.Button
    Friend WithEvents TB_WorkOrder_Error As System.Windows.Forms.TextBox
    Friend WithEvents DGV_SerialNumbers As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_ProductNumber As System.Windows.Forms.Panel
    Friend WithEvents TB_Product_PartNum As System.Windows.Forms.TextBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents B_Product_Save As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents TB_Product_RangeCust As System.Windows.Forms.TextBox
    Friend WithEvents TB_Product_CustNum As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_OutputTrip As System.Windows.Forms.ComboBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_Operations As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Product_TempRange As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents TB_Product_Range_PSI As System.Windows.Forms.TextBox
    Friend WithEvents CB_Product_Defaults As System.Windows.Forms.ComboBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_RangeType As System.Windows.Forms.ComboBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents B_Product_Update As System.Windows.Forms.Button
    Friend WithEvents CB_Product_Output As System.Windows.Forms.ComboBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_AutoOff As System.Windows.Forms.ComboBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_PeakH As System.Windows.Forms.ComboBox
    Friend WithEvents CB_Product_PType As System.Windows.Forms.ComboBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_UnitType As System.Windows.Forms.ComboBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TB_Product_Range As System.Windows.Forms.TextBox
    Friend WithEvents TB_Product_Model As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents CB_Product_Accuracy As System.Windows.Forms.ComboBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents B_WP_Close As System.Windows.Forms.Button
    Friend WithEvents P_PartNumberList As System.Windows.Forms.Panel
    Friend WithEvents P_Parm_Pressure As System.Windows.Forms.Panel
    Friend WithEvents P_Seriel_Num As System.Windows.Forms.Panel
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents TB_ProductID As System.Windows.Forms.TextBox
    Friend WithEvents TB_Product_Error As System.Windows.Forms.TextBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TB_WorkOrder As System.Windows.Forms.TextBox
    Friend WithEvents B_ParmDefualtsClose As System.Windows.Forms.Button
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents TB_ParmSetupError As System.Windows.Forms.TextBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents TB_ProductIDEdit As System.Windows.Forms.TextBox
    Friend WithEvents B_CopyProduct As System.Windows.Forms.Button
    Friend WithEvents CB_ProductCopy As System.Windows.Forms.ComboBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents CB_ProductEdit As System.Windows.Forms.ComboBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents TB_ProductIDCopy As System.Windows.Forms.TextBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents B_LoadProductADB As System.Windows.Forms.Button
    Friend WithEvents B_HighLoadADB As System.Windows.Forms.Button
    Friend WithEvents B_LowLoadADB As System.Windows.Forms.Button
    Friend WithEvents B_DefaultLoadADB As System.Windows.Forms.Button
    Friend WithEvents B_StemTest As System.Windows.Forms.Button
    Friend WithEvents MI_ProductParms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P_ShowDefaults As System.Windows.Forms.Panel
    Friend WithEvents B_ShowDefaults As System.Windows.Forms.Button
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents DGV_ShowDefaults As System.Windows.Forms.DataGridView
    Friend WithEvents MI_ShowProductParameters As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_WorkOrderSerial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents P_WorkOrderSerial As System.Windows.Forms.Panel
    Friend WithEvents DGV_WorkOrderSerial As System.Windows.Forms.DataGridView
    Friend WithEvents B_WorkOrderSerial As System.Windows.Forms.Button
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents RTB_WorkOrderSerial As System.Windows.Forms.RichTextBox
    Friend WithEvents P_GetSerialData As System.Windows.Forms.Panel
    Friend WithEvents B_GetSerialDataLoad As System.Windows.Forms.Button
    Friend WithEvents Label145 As System.Windows.Forms.Label
    ''' <summary>
    ''' Pressing Enter in a single-line TextBox sounds a beep unless KeyDown sets e.SuppressKeyPress
    ''' to True. KeyDown with e.KeyCode = Keys.Enter is where code can start a lookup once the entry
    ''' is complete.
    ''' </summary>
    Friend WithEvents TB_SerialEnter As System.Windows.Forms.TextBox
    Friend WithEvents RTB_GetSerialData As System.Windows.Forms.RichTextBox
    Friend WithEvents DGV_GetSerialData As System.Windows.Forms.DataGridView
    Friend WithEvents B_GetSerialDataClose As System.Windows.Forms.Button
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents MI_GetSerialData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TB_RN3 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RN2 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RN1 As System.Windows.Forms.TextBox
    Friend WithEvents TB_RN0 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents P_Loading As System.Windows.Forms.Panel
    ''' <summary>
    ''' Text assigned to a control shows only when the UI thread paints. A long loop running on that
    ''' thread needs Refresh or Update after each change, otherwise the progress text jumps straight
    ''' to its final value.
    ''' </summary>
    Friend WithEvents TB_LoadingRows As System.Windows.Forms.TextBox
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents B_SaveRSTComm As System.Windows.Forms.Button
    Friend WithEvents B_LoadRSTComm As System.Windows.Forms.Button
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents L_RST6002 As System.Windows.Forms.Label
    Friend WithEvents B_Int_Log_Chart As System.Windows.Forms.Button
    Friend WithEvents MI_Registers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_BarGraph As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MI_LoggingChart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TB_Int_Loading As System.Windows.Forms.TextBox
    Friend WithEvents B_ZeroHoldColor As System.Windows.Forms.Button
    Friend WithEvents Column23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_BlankingP As System.Windows.Forms.Button
    Friend WithEvents B_BlankingN5 As System.Windows.Forms.Button
    Friend WithEvents B_BlankingP5 As System.Windows.Forms.Button
    Friend WithEvents MI_STARTCommunication As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CB_SelectSensorNum As System.Windows.Forms.ComboBox
    Friend WithEvents P_BarGraphSensors As System.Windows.Forms.Panel
    Friend WithEvents B_BarGraphClose As System.Windows.Forms.Button
    Friend WithEvents DGV_BarGraph As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' This is another check box column. Its value likewise changes only after the edit is
    ''' committed, not when the box is clicked.
    ''' </summary>
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents B_BarGraphSensors As System.Windows.Forms.Button
    Friend WithEvents Label149 As System.Windows.Forms.Label
    ''' <summary>
    ''' FirstDisplayedScrollingRowIndex scrolls a grid so that the given row is at the top. It
    ''' throws when the index is out of range or the row is hidden, so on an empty grid it must not
    ''' be set to Rows.Count - 1, which is -1.
    ''' </summary>
    Friend WithEvents CBX_AutoScroll As System.Windows.Forms.CheckBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents P_Testing As System.Windows.Forms.Panel
    Friend WithEvents B_SetIDtoTwo As System.Windows.Forms.Button
    Friend WithEvents B_SetIDtoOne As System.Windows.Forms.Button
    Friend WithEvents CB_P_SenNumInput As System.Windows.Forms.ComboBox
    Friend WithEvents B_DeviceInfo As System.Windows.Forms.Button
    Friend WithEvents TB_LoggingGraphError As System.Windows.Forms.TextBox
    Friend WithEvents PB_Blank As System.Windows.Forms.PictureBox
    Friend WithEvents B_PrintDGV As System.Windows.Forms.Button
    ''' <summary>
    ''' Each PrintDocument raises its own events, so a PrintPage handler written for one document
    ''' runs for the other only if its Handles clause names both. In PrintPage, e.Graphics and
    ''' e.MarginBounds are in hundredths of an inch by default, so a one-inch margin is 100 units.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CBX_InputFull As System.Windows.Forms.CheckBox
    Friend WithEvents P_Quick_Start As System.Windows.Forms.Panel
    Friend WithEvents RTB_QuickStart As System.Windows.Forms.RichTextBox
    Friend WithEvents B_CloseQS As System.Windows.Forms.Button
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents MI_InternalLoggingM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MI_QuickStart As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Description is a button column. Clicks on its cells arrive through the grid's
    ''' CellContentClick or CellClick events with a column index, not through a Button.Click
    ''' handler.
    ''' </summary>
    Friend WithEvents Description As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Read1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Read8 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Addr and Address are separate column fields. Code that looks columns up by name must use the
    ''' exact Name of each, since neither name is an alias for the other.
    ''' </summary>
    Friend WithEvents Addr As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Register is a button column. Its clicks come through the grid's cell events, like the other
    ''' button columns.
    ''' </summary>
    Friend WithEvents Register As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    ''' <summary>
    ''' In a data-bound grid, setting Visible to False on the row that holds the current cell throws
    ''' InvalidOperationException. The current cell has to move to another row, or be set to
    ''' Nothing, before that row can be hidden.
    ''' </summary>
    Friend WithEvents CBX_Hide_Registers As System.Windows.Forms.CheckBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Range As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' RegSend and RegRead are both button columns in one grid, so the grid's click handler has to
    ''' use the column index to tell them apart.
    ''' </summary>
    Friend WithEvents RegSend As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents RegRead As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PB_About As System.Windows.Forms.PictureBox

#End Region

    '*********************************************************************
    ' Purpose: Global declarations.
    '*********************************************************************

    Public deviceNotificationHandle As IntPtr      ' Receives the handle for unregistering for device events.
    ''' <summary>
    ''' This field starts as False until code sets it, so exclusive access is not requested by
    ''' default.
    ''' </summary>
    Private exclusiveAccess As Boolean             ' Request exclusive access to the device.
    ''' <summary>
    ''' A SafeFileHandle closes the operating system handle when it is disposed or finalized.
    ''' Release it by disposing the SafeFileHandle; closing a raw copy of its IntPtr would let the
    ''' handle be closed twice.
    ''' </summary>
    Private hidHandle As SafeFileHandle            ' A handle to the device.
    ''' <summary>
    ''' String fields start as Nothing. Calling Length, Trim or Equals on this field before it is
    ''' assigned throws NullReferenceException. String.IsNullOrEmpty tests for both Nothing and an
    ''' empty string in one call.
    ''' </summary>
    Private hidUsage As String                     ' The top-level usage for the device.
    Private myDevicePathName As String             ' Form1's device path name to find the device.
    ''' <summary>
    ''' readHandle and writeHandle are separate handle objects, so closing one leaves the other
    ''' open. Each must be disposed on its own when the device is released.
    ''' </summary>
    Private readHandle As SafeFileHandle           ' A handle used to issue successive reads.
    ''' <summary>
    ''' IsInvalid and IsClosed on a SafeFileHandle report whether it can still be used. A test for
    ''' Nothing alone misses a handle whose open failed, which is invalid, and one already closed.
    ''' Either kind makes a later read or write fail.
    ''' </summary>
    Private writeHandle As SafeFileHandle          ' A handle used to issue successive writes.

    ' Custom classes:

    Private MyDebugging As Debugging               ' For viewing results of API calls in debug.write statements.
    Private MyDeviceManagement As DeviceManagement ' For device management tasks. 
    ''' <summary>
    ''' Class-typed fields such as these start as Nothing. Calling any instance member on one before
    ''' New assigns an object throws NullReferenceException, so each must be created before its
    ''' first use.
    ''' </summary>
    Private MyHid As Hid                           ' For HID-specific tasks. 

    ''' <summary>
    ''' This flag starts as False. It only reflects a transfer if every start and end of a transfer
    ''' sets and clears it.
    ''' </summary>
    Private transferInProgress As Boolean          ' A flag to indicate a transfer is in progress

    ''' <summary>
    ''' An open FileStream keeps its file handle until it is closed or disposed. Whether other
    ''' programs can open the same file in the meantime depends on the FileShare value used when it
    ''' was opened.
    ''' </summary>
    Private fileStreamdevicedata As System.IO.FileStream ' used for writting data to file stream.

    ''' <summary>
    ''' The Timers.Timer type resolves to System.Timers.Timer through the System namespace. Its
    ''' Elapsed event runs on a thread-pool thread unless SynchronizingObject is set, so a handler
    ''' that touches controls must marshal the call back to the UI thread, for example with Invoke.
    ''' </summary>
    Private Shared tmrReadTimeout As Timers.Timer 'ReadTimeout timer
    ''' <summary>
    ''' Shared timer fields belong to the class, not to a form. AutoReset defaults to True, so
    ''' Elapsed repeats every Interval until the timer is stopped, and it keeps firing after a form
    ''' closes unless stopped or disposed. A handler that runs longer than Interval can overlap
    ''' itself on another thread-pool thread.
    ''' </summary>
    Private Shared tmrContinuousDataCollect As Timers.Timer 'Continuous Data Collect timer

    ''' <summary>
    ''' Declare Auto picks the ANSI or Unicode SendMessage entry point to suit the platform. The
    ''' handle and wParam parameters are IntPtr, so their width follows the process bitness, while
    ''' lParam is fixed at 32 bits.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32.dll" Alias "SendMessage" (ByVal handle As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As IntPtr

    ''' <summary>
    ''' WM_PRINT asks a window to draw itself into the device context passed in wParam. The lParam
    ''' flags choose what is drawn, such as the client area, the non-client area or child windows,
    ''' and the window is drawn even when hidden or covered.
    ''' </summary>
    Private Const WM_PRINT As Integer = &H317

    ''' <summary>
    ''' Dim at class level declares a Private field. A Bitmap holds unmanaged GDI+ memory until
    ''' Dispose is called, so replacing this field without disposing the old Bitmap leaves that
    ''' memory held until finalization.
    ''' </summary>
    Dim bmp As Bitmap

    ''' <summary>
    ''' The one Form1 of the program: the default instance (My.Forms.Form1, kept per thread), which
    ''' is also the window shown at start. While it is being created, the last one is returned.
    ''' </summary>
    Public Shared Property DefInstance() As Form1
        Get
            ' The flag guards against re-entry. My.Forms throws InvalidOperationException when a
            ' form is requested while it is still being constructed. If Form1's constructor, or
            ' anything it calls, reads DefInstance, that inner read finds the flag set and skips
            ' straight to the return.
            If Not m_InitializingDefInstance Then
                ' The flag is set before My.Forms is asked for the form, because the constructor
                ' that the request may run is exactly where a nested read of DefInstance would
                ' happen.
                m_InitializingDefInstance = True
                Try
                    ' My.Forms.Form1 creates a new Form1 when none exists yet or when the earlier
                    ' default instance has been disposed. After the main form has closed, reading
                    ' DefInstance therefore yields a fresh form that has not been shown.
                    m_vb6FormDefInstance = My.Forms.Form1
                Finally
                    ' Finally clears the flag even when the constructor throws. Otherwise every
                    ' later call would skip the refresh and keep returning the old field value.
                    m_InitializingDefInstance = False
                End Try
            End If
            ' Trace of the first call: the flag is False, so it is set to True and My.Forms builds
            ' a Form1. If the constructor reads DefInstance, the flag is True, so that nested call
            ' returns the field's current value, which is Nothing. The outer call then stores the
            ' new form and returns it here.
            Return m_vb6FormDefInstance
        End Get
        Set(ByVal value As Form1)
            ' The setter changes only this Shared field; My.Forms.Form1 is left as it was. The
            ' next Get, outside form creation, replaces the assigned value with My.Forms.Form1, so
            ' an assigned form lasts only until that read.
            m_vb6FormDefInstance = value
        End Set
    End Property
End Class
