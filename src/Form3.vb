''' <summary>
''' Form10's screen with the further segment and score boxes that Module1's
''' SelectedMenuItemMaintenance3 and SelectedMenuItemMaintenance4 name.
''' </summary>
Public Class Form3
    Inherits Form10

    ''' <summary>
    ''' As New applies to every name in the list, so each name gets its own TextBox. WithEvents lets
    ''' Handles clauses in this class attach to these boxes.
    ''' </summary>
    Friend WithEvents TextBox2, TextBox3, TextBox4 As New TextBox
    Friend WithEvents TextBox6, TextBox7, TextBox8 As New TextBox
    Friend WithEvents TextBox10, TextBox11, TextBox12 As New TextBox
    Friend WithEvents TextBox14, TextBox15, TextBox16 As New TextBox
    Friend WithEvents TextBox18, TextBox19, TextBox20 As New TextBox
    Friend WithEvents TextBox22, TextBox23, TextBox24 As New TextBox
    Friend WithEvents TextBox30, TextBox31, TextBox33, TextBox34 As New TextBox
    Friend WithEvents TextBox36, TextBox37, TextBox39, TextBox40 As New TextBox
    Friend WithEvents TextBox42, TextBox43, TextBox45, TextBox46 As New TextBox
    Friend WithEvents TextBox57, TextBox58, TextBox59, TextBox60, TextBox61, TextBox62 As New TextBox

End Class
