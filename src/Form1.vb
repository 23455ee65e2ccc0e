' Holds the fields and controls of a Windows Forms window that stays a partial class, so its event
' handlers and layout code live elsewhere in the same type. Decimal totals, integer switch and
' click counters, references to the current text and combo boxes, source and target names, and
' legend strings are shared state that any member of the class can read and write between events.
' Win32 imports let the form take items off its system menu and redraw the menu bar. BitBlt copies
' screen pixels into the memoryImage bitmap.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decimal keeps base-ten sums exact, so adding values such as 0.1 and 0.2 gives exactly 0.3;
    ''' both totals start at 0 until code assigns them.
    ''' </summary>
    Public total As Decimal
    Public total2 As Decimal
    Public Switch As Integer
    ''' <summary>
    ''' CurrentTextBox, CurrentComboBox and CurrentTextBox2 are Nothing until assigned, so any code
    ''' that reads them must first check that a control has been stored.
    ''' </summary>
    Public CurrentTextBox As TextBox
    Public CurrentComboBox As ComboBox
    Public CurrentTextBox2 As TextBox
    ''' <summary>
    ''' SourceTextbox and TargetTextbox hold strings, not control references, and stay Nothing until
    ''' set; comparing them needs a string value, not a control.
    ''' </summary>
    Public SourceTextbox As String
    Public TargetTextbox As String
    ''' <summary>
    ''' FirstClick and SecondClick start at 0, so 0 cannot tell "no click yet" apart from a stored
    ''' value of zero.
    ''' </summary>
    Public FirstClick As Integer
    Public SecondClick As Integer

    Public LVEFModel As String

    Public SourceText As String
    Public SourceIndex As Integer
    Public Legende1 As String
    Public Legende2 As String
    Public Legende3 As String
    Public Legende4 As String
    Public Legende6 As String
    Public Legende4b As String
    ''' <summary>
    ''' With bRevert set to 0, GetSystemMenu returns the window's own modifiable copy of the system
    ''' menu; a nonzero value resets the menu to its default instead.
    ''' </summary>
    Private Declare Auto Function GetSystemMenu Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    ''' <summary>
    ''' GetMenuItemCount returns -1 on failure; menu positions are zero-based, so the last item sits
    ''' at the count minus one.
    ''' </summary>
    Private Declare Auto Function GetMenuItemCount Lib "user32.dll" (ByVal hMenu As IntPtr) As Integer
    ''' <summary>
    ''' Menu changes made through RemoveMenu only appear on screen after DrawMenuBar repaints the
    ''' window frame.
    ''' </summary>
    Private Declare Function DrawMenuBar Lib "user32.dll" (ByVal hwnd As IntPtr) As Boolean
    ''' <summary>
    ''' With MF_BYPOSITION, nPosition is a zero-based index; without it, the value is read as a menu
    ''' command identifier.
    ''' </summary>
    Private Declare Auto Function RemoveMenu Lib "user32.dll" (hMenu As IntPtr, nPosition As Integer, wFlags As Integer) As Integer
    Private Const MF_BYPOSITION As Integer = &H400
    Private Const MF_REMOVE As Integer = &H1000
    Private ref1 As String
    Private ref2 As String

    ' variables globales pour la copie d'écran
    Private memoryImage As Bitmap

    ''' <summary>
    ''' BitBlt copies a width-by-height block from the source device context to the destination, and
    ''' dwRop selects the raster operation. A handle taken with Graphics.GetHdc must be released
    ''' with ReleaseHdc before that Graphics object is used again.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Long

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields let Handles clauses attach to whatever control is currently assigned;
    ''' replacing the field's object moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FermerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ÀProposDeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label17 As Label
    ''' <summary>
    ''' Items on ContextMenuStrip1 are separate objects from the like-named items on MenuStrip1, so
    ''' a handler fires for both only if both appear in its Handles clause.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents FermerToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ÀProposDeToolStripMenuItem1 As ToolStripMenuItem
    ''' <summary>
    ''' The entries on ContextMenuStrip2 are distinct ToolStripMenuItem instances; each one needs
    ''' its own Click wiring.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents AkinesiaAToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AneurysmANToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DyskinesiaDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HypokinesiaHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MildHypokinesiaMHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NormalHyperkinesiaNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SevereHypokinesiaSHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents ComboBox17 As ComboBox
    Friend WithEvents ComboBox18 As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents ComboBox20 As ComboBox
    ''' <summary>
    ''' Items with a trailing 1 or 2 are further instances that share a caption pattern with earlier
    ''' items, not aliases of them; changing one does not change the others.
    ''' </summary>
    Friend WithEvents SevereHypokinesiaSHToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AneurysmANToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents MildHypokinesiaMHToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents SevereHypokinesiaSHToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AneurysmANToolStripMenuItem2 As ToolStripMenuItem
    ''' <summary>
    ''' ContextMenuStrip6 and the numbered ToolStripMenuItem fields get their text and placement
    ''' from the designer code, not from these declarations.
    ''' </summary>
    Friend WithEvents ContextMenuStrip6 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem12 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem14 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem18 As ToolStripMenuItem
    Friend WithEvents Label38 As Label
    Friend WithEvents TextBox54 As TextBox
    ''' <summary>
    ''' The NumricScores and NumericScores item groups are separate objects with their own show and
    ''' hide entries, so their Checked or Visible state must be kept in step by hand.
    ''' </summary>
    Friend WithEvents NumricScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowNumericScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HideNumricScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NumericScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowNumericScoresToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HideNumericScoresToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClassicalWallMotionScoreToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button1 As Button
    Friend WithEvents Label39 As Label
    Friend WithEvents MedicalReportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MedicalReportToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Label41 As Label
    Friend WithEvents OtherDiagnosticModelsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Initialiser3ValeursToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RéinitialiserToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents OtherToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiagnosticsModelToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DiagnosticsModelToolStripMenuItem1 As ToolStripMenuItem
    ''' <summary>
    ''' Labels from Label25 through Label63 are plain display controls; their text comes from the
    ''' designer or from code that sets it at run time.
    ''' </summary>
    Friend WithEvents Label25 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label54 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label63 As Label

End Class
