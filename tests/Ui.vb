Imports System.Reflection

''' <summary>
''' Drives the program's default form instances as a user would: hovering and clicking boxes,
''' picking context-menu items, answering message boxes and the save dialog.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class Ui

    ''' <summary>
    ''' Each test starts from new default instances.
    ''' </summary>
    <TearDown>
    Public Sub CloseAll()
        Forms.Form5 = Nothing
        Forms.Form9 = Nothing
        Forms.Form1 = Nothing
        Forms.Form14 = Nothing
        Forms.Form16 = Nothing
        Forms.Form8 = Nothing
        Forms.Form10 = Nothing
    End Sub

    Protected Shared Function Opened(Of T As Form)(f As T) As T
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Raises a control's event (OnClick, OnMouseHover) as the mouse does.
    ''' </summary>
    Protected Shared Sub Raise(ctl As Control, onEvent As String)
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Hovers the box, then clicks the item of its context menu that ends with the code, e.g. "(A)".
    ''' </summary>
    Protected Shared Sub Grade(box As TextBox, code As String)
        Raise(box, "OnMouseHover")
        ' A right-click opens the box's own ContextMenu, when it has one, instead of this menu.
        Assert.IsNull(Field(box, "context_menu"), "a right-click opens another menu")
        Codes(box).Single(Function(i) i.Text.EndsWith("(" & code & ")")).PerformClick()
    End Sub

    Protected Shared Function Codes(box As TextBox) As IEnumerable(Of ToolStripItem)
        Return box.ContextMenuStrip.Items.Cast(Of ToolStripItem)()
    End Function

    ''' <summary>
    ''' Hovers the box and clicks it, as the two-click copy needs.
    ''' </summary>
    Protected Shared Sub ClickBox(box As TextBox)
        Raise(box, "OnMouseHover")
        Raise(box, "OnClick")
    End Sub

    ''' <summary>
    ''' A private field of the toolkit's own controls and dialogs, declared in the type or a base type.
    ''' </summary>
    Private Shared Function Field(owner As Object, name As String) As Object
        Dim t = owner.GetType()
        Do Until t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance) IsNot Nothing
            t = t.BaseType
        Loop
        Return t.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner)
    End Function

    ''' <summary>
    ''' Runs the action and closes each message box it shows; returns "caption: text" of each.
    ''' </summary>
    Protected Shared Function MessageBoxes(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                       seen.Add(box.Text & ": " & Field(box, "msgbox_text"))
                                       box.Close()
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return seen
    End Function

    ''' <summary>
    ''' Runs the action, answers the save dialog it opens with a new file name, and returns what
    ''' was written to that file.
    ''' </summary>
    Protected Shared Function SavedText(dialog As SaveFileDialog, action As Action) As String
        Dim fileName = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   Dim name As ComboBox = Field(dialog, "fileNameComboBox")
                                   If name Is Nothing OrElse name.FindForm() Is Nothing OrElse Not name.FindForm().Visible Then Return
                                   t.Stop()
                                   name.Text = fileName
                                   CType(Field(dialog, "openSaveButton"), Button).PerformClick()
                               End Sub
            t.Start()
            action()
        End Using
        Dim text = IO.File.ReadAllText(fileName)
        IO.File.Delete(fileName)
        Return text
    End Function

End Class
