' Partial Windows Forms class that declares the form's shared public state (a string-keyed sorted
' collection of Mode5 entries, decimal values with visibility flags and counters, and click and
' text bookkeeping) along with Win32 declarations for reading and editing the window's system
' menu.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CardiacMagneticResonanceScoresToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' SortedList keeps its entries ordered by key, and Add throws if the key is already present.
    ''' </summary>
    Public FicheMode5 As New SortedList(Of String, Mode5)
    Public Switch As Integer
    Public Ef1, Ef2, Ef3, Ef4, Ef5, Ef6 As Decimal
    Public Ef1Visible, Ef2Visible, Ef3Visible, Ef4Visible, Ef5Visible, Ef6Visible As Integer
    Public EfTotal1, EfTotal2, EfGrandTotal As Decimal
    Public SourceTextbox As String
    Public TargetTextbox As String
    Public FirstClick As Integer
    Public SecondClick As Integer
    Public LVEFModel As String
    Public SourceText, SourcePourcentage As String
    Public SourceColor As Color
    Public SourceIndex As Integer
    Public MidAndApicalOnlySwitch As Boolean
    Public Legende5 As String
    Public EfTotalCounter1, EfTotalCounter2, EfGrandTotalCounter, EfTotal1Counter, EfTotal2Counter As Integer
    Public StartupSwitch As Integer
    Public OneBoxChecked As Boolean
    Public NumberOfOptions As Integer
    Public UsedScore As Integer

    ''' <summary>
    ''' GetSystemMenu with bRevert set to zero returns a handle to the window's system menu that can
    ''' be changed; DrawMenuBar redraws the menu bar afterwards.
    ''' </summary>
    Private Declare Auto Function GetSystemMenu Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal bRevert As Integer) As IntPtr
    Private Declare Auto Function GetMenuItemCount Lib "user32.dll" (ByVal hMenu As IntPtr) As Integer
    Private Declare Function DrawMenuBar Lib "user32.dll" (ByVal hwnd As IntPtr) As Boolean
    Private Declare Auto Function RemoveMenu Lib "user32.dll" (ByVal hMenu As IntPtr, ByVal nPosition As Integer, ByVal wFlags As Integer) As Integer

    ''' <summary>
    ''' With MF_BYPOSITION, RemoveMenu reads nPosition as a zero-based index, so the last item sits
    ''' at GetMenuItemCount minus one.
    ''' </summary>
    Private Const MF_BYPOSITION As Integer = &H400
    Private Const MF_REMOVE As Integer = &H1000

End Class
