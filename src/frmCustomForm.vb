''' <summary>
''' A runtime designer in which labels, text boxes and combo boxes are placed on CallCustom_frame,
''' dragged and resized, with each control's type, position, text and size kept as a CustomMain row
''' and each combo entry as a CustomDetail row. On load the rows are rebuilt into controls that all
''' share button_Click. That handler makes the clicked control Currentcontrol and places four handle
''' controls around it through Load_8_Points. Dragging a handle between its MouseDown and MouseUp
''' feeds mouse offsets to ResizeControl, which moves or resizes Currentcontrol and lays out the
''' handles again. New controls are numbered from ControlCount, and that number is the control's
''' Name, its row key and, for text boxes and combo boxes, the name of a column added to
''' Call_Custom.
''' </summary>
Public Class frmCustomForm
    ''' <summary>
    ''' Number of the last control loaded or added; each new control takes the next value, which
    ''' becomes its Name and the key its CustomMain row is updated and deleted by.
    ''' </summary>
    Dim ControlCount As Integer
    Dim GreenColor As Color = Color.FromArgb(145, 186, 174)
    Dim OrangeColor As Color = Color.FromArgb(246, 176, 120)
    Dim LightGreenColor As Color = Color.FromArgb(183, 201, 151)
    Dim YellowColor As Color = Color.FromArgb(255, 216, 105)
    Dim PurpleColor As Color = Color.FromArgb(180, 158, 222)
    Dim PlumbColor As Color = Color.FromArgb(213, 164, 187)
    Dim RedColor As Color = Color.FromArgb(238, 149, 151)
    Dim BlueColor As Color = Color.FromArgb(138, 168, 228)
    Dim CorrectColor As Color
    ''' <summary>
    ''' True only while a mouse button is held on one of the four handles; the MouseMove handlers
    ''' act only then.
    ''' </summary>
    Dim MoveAllowed As Boolean
    ''' <summary>
    ''' True while the Mover handle is held, which makes Load_8_Points hide the three resize handles
    ''' and keep only Mover beside the control.
    ''' </summary>
    Dim MoverPressed As Boolean
    ''' <summary>
    ''' The selected designed control; the handles, Text_txt and cmdDelete act on it, and it is
    ''' Nothing after a delete.
    ''' </summary>
    Dim Currentcontrol As Control
    ''' <summary>
    ''' Combo box whose items Combo_lst mirrors and that cmdAddItem and cmdRemoveItem change; it is
    ''' set when a combo box is clicked or added.
    ''' </summary>
    Dim CurrentComboBox As ComboBox
    Dim b As Button
    Dim lb As ListBox
    Dim l As Label
    Dim cb As ComboBox
    Dim t As TextBox

    Private Sub frmCustomForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim objcontrol As Control
        ' The four handle controls share the frame and must stay. Each pass removes and disposes
        ' the other controls it reaches, and passes repeat until the count is down to those four.
        Do While Not CallCustom_frame.Controls.Count = 4
            For Each objcontrol In CallCustom_frame.Controls
                ' Names are compared in upper case, so the handles are kept whatever the casing of
                ' their names.
                If Not UCase(objcontrol.Name) = "MOVER" And Not UCase(objcontrol.Name) = "MIDRIGHT" And Not UCase(objcontrol.Name) = "BOTTOMMID" _
                And Not UCase(objcontrol.Name) = "BOTTOMRIGHT" Then
                    CallCustom_frame.Controls.Remove(objcontrol)
                    objcontrol.Dispose()
                End If
            Next
        Loop
        Me.CustomMainTableAdapter.Dispose()
        ClearPoints()
    End Sub

    Private Sub frmAdminOpts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dockwin As TD.SandDock.DockControl
        Dim tabwin As TD.SandDock.DockControl
        Dim Callguid As Guid

        ' CustomDetail must be filled before Load_Controls, which reads combo items from it;
        ' CustomMain is filled there.
        Me.CustomDetailTableAdapter.Fill(DSCustom.CustomDetail)
        Me.CustomDetailTableAdapter.Fill(DSCustom.CustomDetail)
        SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer
        ToolStripManager.VisualStylesEnabled = True
        ' Finds the document named CallTab so that its Guid can be resolved back to the dock
        ' control and activated.
        For Each dockwin In SandDockManager1.Documents
            Select Case dockwin.Name
                Case "CallTab"
                    Callguid = dockwin.Guid
                Case "CustomerTab"

            End Select
        Next

        tabwin = SandDockManager1.FindControl(Callguid)
        tabwin.Activate()

        Load_Controls()
    End Sub

    ''' <summary>
    ''' Rebuilds the designed controls from CustomMain: each row's Type picks a label, text box or
    ''' combo box, which gets the row's Name, text, position and size, is added to the frame and is
    ''' wired to button_Click.
    ''' </summary>
    Private Sub Load_Controls()
        Dim row As DataRow
        Dim row1 As DataRow
        Dim Master_dataTable As DataTable
        Dim detail_dataTable As DataTable

        Me.CustomMainTableAdapter.Fill(Me.DSCustom.CustomMain)

        Master_dataTable = Me.DSCustom.CustomMain
        detail_dataTable = Me.DSCustom.CustomDetail

        ' With no master rows nothing is created, and ControlCount keeps its current value.
        If Not Master_dataTable.Rows.Count <= 0 Then
            For Each row In Master_dataTable.Rows
                ' Type is compared after trimming; a row whose Type matches none of the three
                ' names still sets ControlCount but adds no control.
                If Trim(row("Type")) = "ComboBox" Then
                    cb = New ComboBox
                    If row("Text") <> "" Then
                        cb.Text = row("Text")
                    Else
                        cb.Text = ""
                    End If
                    cb.Name = row("Name")
                    cb.Location = New Point(row("Xpos"), row("Ypos"))
                    cb.Height = row("Height")
                    cb.Width = row("Width")
                    ' Items are matched by trimmed Name and added in CustomDetail row order, the
                    ' same order button_Click later copies into Combo_lst.
                    If Not detail_dataTable.Rows.Count <= 0 Then
                        For Each row1 In detail_dataTable.Rows
                            If Trim(row1.Item("Name")) = Trim(row("Name")) Then
                                cb.Items.Add(Trim(row1.Item("Text")))
                            End If
                        Next
                    End If
                    CallCustom_frame.Controls.Add(cb)
                    AddHandler cb.Click, AddressOf button_Click
                End If

                If Trim(row("Type")) = "TextBox" Then
                    t = New TextBox
                    If row("Text") <> "" Then
                        t.Text = row("Text")
                    Else
                        t.Text = ""
                    End If
                    t.Name = row("Name")
                    ' Multiline lets the stored Height take effect; a single-line text box sizes
                    ' its height to its font.
                    t.Multiline = True
                    t.Location = New Point(row("Xpos"), row("Ypos"))
                    t.Height = row("Height")
                    t.Width = row("Width")
                    CallCustom_frame.Controls.Add(t)
                    AddHandler t.Click, AddressOf button_Click
                End If

                If Trim(row("Type")) = "Label" Then
                    l = New Label
                    If row("Text") <> "" Then
                        l.Text = row("Text")
                    Else
                        l.Text = ""
                    End If
                    l.Name = row("Name")
                    l.Location = New Point(row("Xpos"), row("Ypos"))
                    l.Height = row("Height")
                    l.Width = row("Width")
                    CallCustom_frame.Controls.Add(l)
                    AddHandler l.Click, AddressOf button_Click
                End If
                ' Val reads the leading number of the Name, so ControlCount ends as the number of
                ' the last row read: rows named "3", "5", "7" leave 7, and the next added control
                ' is named "8".
                ControlCount = Val(row.Item("Name"))
            Next
        End If
    End Sub

    ''' <summary>
    ''' Places the handles around newcontrol. Mover goes just above and left of its top-left corner,
    ''' MidRight at the middle of its right edge, BottomMid at the middle of its bottom edge and
    ''' BottomRight at its bottom-right corner. The control's X, Y and text are also shown in the
    ''' edit boxes.
    ''' </summary>
    Private Sub Load_8_Points(ByVal newcontrol As Control)
        If Not MoverPressed Then
            Mover.Left = newcontrol.Left - Mover.Width
            Mover.Top = newcontrol.Top - Mover.Height
            MidRight.Left = newcontrol.Left + newcontrol.Width
            ' The / gives a Double that is rounded on assignment; Top 30, Height 20 and a handle
            ' Height of 6 give 30 + 7 = 37, centring the handle on the edge.
            MidRight.Top = newcontrol.Top + ((newcontrol.Height - MidRight.Height) / 2)
            BottomMid.Left = newcontrol.Left + (newcontrol.Width / 2)
            BottomMid.Top = newcontrol.Top + newcontrol.Height
            BottomRight.Left = newcontrol.Left + newcontrol.Width
            BottomRight.Top = newcontrol.Top + newcontrol.Height
            MidRight.Visible = True
            BottomMid.Visible = True
            BottomRight.Visible = True
        Else
            Mover.Left = newcontrol.Left - Mover.Width
            Mover.Top = newcontrol.Top - Mover.Height
            MidRight.Visible = False
            BottomMid.Visible = False
            BottomRight.Visible = False
        End If
        x_txt.Text = newcontrol.Location.X
        y_txt.Text = newcontrol.Location.Y
        Text_txt.Text = newcontrol.Text
        Mover.Visible = True
    End Sub

    ''' <summary>
    ''' Hides all four handles, disables combo-item editing and empties Combo_lst; Currentcontrol
    ''' itself is left as it is.
    ''' </summary>
    Private Sub ClearPoints()
        MidRight.Visible = False
        BottomMid.Visible = False
        BottomRight.Visible = False
        Mover.Visible = False
        Enable_Combos(False)
        Combo_lst.Items.Clear()
    End Sub

    ''' <summary>
    ''' intMover picks the action: 5 changes width, 7 height, 8 both, and 9 moves the control.
    ''' intWidth and intHeight are the pointer's offset inside the dragged handle and are added as
    ''' deltas. Growth has no limit, while shrinking applies only while Width is at least 20 or
    ''' Height above 10, so one step can still take a size below those marks. An exception is shown
    ''' in a message box and returns False.
    ''' </summary>
    Private Function ResizeControl(ByRef objControl As Control, ByVal intWidth As Integer, ByVal intHeight As Integer, _
                                    ByVal intMover As Integer) As Boolean
        Try
            If intMover = 5 Then
                If intWidth > 0 Then
                    objControl.Width = objControl.Width + intWidth
                Else
                    If objControl.Width >= 20 Then
                        objControl.Width = objControl.Width + intWidth
                    End If
                End If
            End If

            If intMover = 7 Then
                If intHeight > 0 Then
                    objControl.Height = objControl.Height + intHeight
                Else
                    If objControl.Height > 10 Then
                        objControl.Height = objControl.Height + intHeight
                    End If
                End If
            End If

            If intMover = 8 Then
                If intHeight > 0 Then
                    objControl.Height = objControl.Height + intHeight
                Else
                    If objControl.Height > 10 Then
                        objControl.Height = objControl.Height + intHeight
                    End If
                End If
                If intWidth > 0 Then
                    objControl.Width = objControl.Width + intWidth
                Else
                    If objControl.Width >= 20 Then
                        objControl.Width = objControl.Width + intWidth
                    End If
                End If
            End If

            ' A move is applied per axis only if the control stays more than 20 pixels inside the
            ' frame on that axis. For example, Top 30, Height 20, intHeight 5 and frame Height 200
            ' give 35 > 20 and 55 < 180, so Top becomes 35.
            If intMover = 9 Then
                If objControl.Top + intHeight > 20 Then
                    If objControl.Top + objControl.Height + intHeight < CallCustom_frame.Height - 20 Then
                        objControl.Top = objControl.Top + intHeight
                    End If
                End If

                If objControl.Left + intWidth > 20 Then
                    If objControl.Left + objControl.Width + intWidth < CallCustom_frame.Width - 20 Then
                        objControl.Left = objControl.Left + intWidth
                    End If
                End If
            End If
            Call Load_8_Points(objControl)
            Return True
        Catch ex As Exception
            MsgBox(ex.ToString)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Mover sits at the control's top-left, so the pointer's offset inside it moves the control by
    ''' that amount in each direction while the button is held.
    ''' </summary>
    Private Sub Mover_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Mover.MouseMove
        sender.Cursor = Cursors.SizeAll

        If MoveAllowed Then
            ResizeControl(Currentcontrol, e.X, e.Y, 9)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the other handle handlers: a resize cursor always, and a resize
    ''' only while MoveAllowed.
    ''' </summary>
    Private Sub MidRight_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MidRight.MouseMove
        sender.Cursor = Cursors.SizeWE

        If MoveAllowed Then
            ResizeControl(Currentcontrol, e.X, e.Y, 5)
        End If
    End Sub

    Private Sub BottomMid_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomMid.MouseMove
        sender.Cursor = Cursors.SizeNS

        If MoveAllowed Then
            ResizeControl(Currentcontrol, e.X, e.Y, 7)
        End If
    End Sub

    Private Sub BottomRight_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomRight.MouseMove
        sender.Cursor = Cursors.SizeNWSE

        If MoveAllowed Then
            ResizeControl(Currentcontrol, e.X, e.Y, 8)
        End If
    End Sub

    ''' <summary>
    ''' The MouseDown and MouseUp pairs bracket a drag; they only switch MoveAllowed, leaving the
    ''' work to the MouseMove handlers.
    ''' </summary>
    Private Sub midright_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MidRight.MouseDown
        MoveAllowed = True
    End Sub

    Private Sub midright_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MidRight.MouseUp
        MoveAllowed = False
    End Sub

    Private Sub bottommid_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomMid.MouseDown
        MoveAllowed = True
    End Sub

    Private Sub bottommid_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomMid.MouseUp
        MoveAllowed = False
    End Sub

    Private Sub bottomright_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomRight.MouseDown
        MoveAllowed = True
    End Sub

    Private Sub bottomright_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BottomRight.MouseUp
        MoveAllowed = False
    End Sub

    ''' <summary>
    ''' Also sets MoverPressed, so Load_8_Points hides the resize handles during the move.
    ''' </summary>
    Private Sub Mover_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Mover.MouseDown
        MoveAllowed = True
        MoverPressed = True
    End Sub

    Private Sub Mover_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Mover.MouseUp
        MoveAllowed = False
        MoverPressed = False
        ' Redraws all four handles now that MoverPressed is False.
        Call Load_8_Points(Currentcontrol)
    End Sub

    ''' <summary>
    ''' Click handler shared by every designed control, whether loaded or added. The sender becomes
    ''' the selection. For a combo box, matched by its exact type name, the items are copied into
    ''' Combo_lst in the same order and item editing is enabled; for other types Combo_lst is left
    ''' empty.
    ''' </summary>
    Protected Sub button_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim i As Integer
        Combo_lst.Items.Clear()
        Currentcontrol = sender
        If sender.GetType.Name = "ComboBox" Then
            Enable_Combos(True)
            CurrentComboBox = sender
            For i = 0 To CurrentComboBox.Items.Count - 1
                Combo_lst.Items.Add(CurrentComboBox.Items(i))
            Next
        End If
        Call Load_8_Points(Currentcontrol)
    End Sub

    ''' <summary>
    ''' The new label's number is stored in a CustomMain row at 30,30 with the default size before
    ''' the label goes on the frame, and the label becomes the selection. Unlike text boxes and
    ''' combo boxes, labels get no column.
    ''' </summary>
    Private Sub Addlabel_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Addlabel_cmd.Click
        l = New Label
        l.Text = "New Label"
        l.BringToFront()
        l.Location = New Point(30, 30)
        ControlCount = ControlCount + 1
        ' Str puts a leading space before a positive number, which Trim removes, so ControlCount 8
        ' gives the Name "8".
        l.Name = Trim(Str(ControlCount))
        CustomMainTableAdapter.Insert(ControlCount, "Label", 30, 30, l.Text, l.Height, l.Width)
        CallCustom_frame.Controls.Add(l)
        AddHandler l.Click, AddressOf button_Click
        Currentcontrol = l
        Call Load_8_Points(Currentcontrol)
    End Sub

    Private Sub AddTextbox_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTextbox_cmd.Click
        t = New TextBox
        t.Text = ""
        t.Location = New Point(30, 30)
        t.Multiline = True
        ControlCount = ControlCount + 1
        t.Name = Trim(Str(ControlCount))
        CustomMainTableAdapter.Insert(ControlCount, "TextBox", 30, 30, t.Text, t.Height, t.Width)
        CallCustom_frame.Controls.Add(t)
        AddHandler t.Click, AddressOf button_Click
        Currentcontrol = t
        Call Load_8_Points(Currentcontrol)
        ' Runs after Currentcontrol is set, because Add_Column names the column after it.
        Add_Column()
    End Sub

    Private Sub AddCombo_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddCombo_cmd.Click
        ' Clears the previous selection's items, since the new combo box starts empty and becomes
        ' CurrentComboBox.
        Combo_lst.Items.Clear()
        cb = New ComboBox
        cb.Text = ""
        ControlCount = ControlCount + 1
        cb.Name = Trim(Str(ControlCount))
        cb.Location = New Point(30, 30)
        CustomMainTableAdapter.Insert(ControlCount, "ComboBox", 30, 30, cb.Text, cb.Height, cb.Width)
        CallCustom_frame.Controls.Add(cb)
        AddHandler cb.Click, AddressOf button_Click
        Currentcontrol = cb
        CurrentComboBox = cb
        Call Load_8_Points(Currentcontrol)
        Enable_Combos(True)
        Add_Column()
    End Sub

    ''' <summary>
    ''' This adds a non-nullable Text column, named after the current control, to Call_Custom in the
    ''' Helpdesk database on the local SQLEXPRESS instance, unless a column of that name already
    ''' exists. Alter sends the change to the server.
    ''' </summary>
    Private Sub Add_Column()
        Dim dbServer As Microsoft.SqlServer.Management.Smo.Server = New Microsoft.SqlServer.Management.Smo.Server("(local)\SQLEXPRESS")
        Dim db As Microsoft.SqlServer.Management.Smo.Database
        Dim con As New SqlClient.SqlConnection(My.Settings.Database1ConnectionString)

        Dim tbl As Microsoft.SqlServer.Management.Smo.Table
        Dim col As Microsoft.SqlServer.Management.Smo.Column

        db = dbServer.Databases("Helpdesk")
        tbl = db.Tables("Call_Custom")
        If tbl.Columns.Contains(Currentcontrol.Name) Then
            Return
        End If
        col = New Microsoft.SqlServer.Management.Smo.Column(tbl, Currentcontrol.Name, Microsoft.SqlServer.Management.Smo.DataType.Text)
        col.Nullable = False
        ' A default is required to add a non-nullable column to a table that already has rows;
        ' those rows get empty text.
        col.AddDefaultConstraint().Text = "''"
        tbl.Columns.Add(col)
        tbl.Alter()
    End Sub

    ''' <summary>
    ''' Turns the four combo-item editing controls on or off together.
    ''' </summary>
    Private Sub Enable_Combos(ByVal Enable As Boolean)
        cmdAddItem.Enabled = Enable
        cmdRemoveItem.Enabled = Enable
        Combo_lst.Enabled = Enable
        txtCombo.Enabled = Enable
    End Sub

    ''' <summary>
    ''' Copies the edit box into the selected control on each key release, so the text changes as it
    ''' is typed; nothing is stored until cmdSave.
    ''' </summary>
    Private Sub Text_txt_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Text_txt.KeyUp
        If Currentcontrol IsNot Nothing Then
            Currentcontrol.Text = Text_txt.Text
        End If
    End Sub

    ''' <summary>
    ''' Clicking empty frame space clears the handles and combo editing.
    ''' </summary>
    Private Sub CallCustom_frame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallCustom_frame.Click
        ClearPoints()
    End Sub

    ''' <summary>
    ''' Empty text is ignored. The entry goes to the combo, to its mirror list and to CustomDetail,
    ''' stored with the combo's Name and the item count after adding, which is its 1-based position:
    ''' a third item is stored with 3.
    ''' </summary>
    Private Sub cmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAddItem.Click
        If Not txtCombo.Text = "" Then
            CurrentComboBox.Items.Add(txtCombo.Text)
            Combo_lst.Items.Add(txtCombo.Text)
            Me.CustomDetailTableAdapter.Insert(CurrentComboBox.Name, txtCombo.Text, CurrentComboBox.Items.Count())
            txtCombo.Text = ""
            ' Clears and refocuses the box so the next item can be typed at once.
            txtCombo.Focus()
        End If
    End Sub

    Private Sub cmdRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRemoveItem.Click
        ' Only the first selected entry is removed. The combo and the edit list share the same
        ' indexes because they are filled in the same order. Its stored row is matched by the
        ' item's text and its 1-based position, as cmdAddItem stores them, read before removal.
        If Not Combo_lst.SelectedIndices.Count = 0 Then
            Dim strItem As String = Combo_lst.SelectedItem
            Dim intPosition As Integer = Combo_lst.SelectedIndices(0) + 1
            CurrentComboBox.Items.RemoveAt(Combo_lst.SelectedIndices(0))
            Combo_lst.Items.RemoveAt(Combo_lst.SelectedIndices(0))
            Me.CustomDetailTableAdapter.Delete(CurrentComboBox.Name, strItem, intPosition)
        End If
    End Sub

    ''' <summary>
    ''' Refills CustomMain and ends pending edits, then writes each designed control back to the row
    ''' found through Val of its Name, with its type, left, top, text, height and width. The Close
    ''' that follows runs the FormClosing cleanup.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim objcontrol As Control

        Me.CustomMainTableAdapter.Fill(Me.DSCustom.CustomMain)
        Me.CustomMainBindingSource.EndEdit()

        For Each objcontrol In CallCustom_frame.Controls
            If Not UCase(objcontrol.Name) = "MOVER" And Not UCase(objcontrol.Name) = "MIDRIGHT" And Not UCase(objcontrol.Name) = "BOTTOMMID" _
            And Not UCase(objcontrol.Name) = "BOTTOMRIGHT" Then
                If TypeOf objcontrol Is ComboBox Then
                    CustomMainTableAdapter.Update(Val(objcontrol.Name), "ComboBox", objcontrol.Left, objcontrol.Top, objcontrol.Text, objcontrol.Height, objcontrol.Width)
                End If
                If TypeOf objcontrol Is Label Then
                    CustomMainTableAdapter.Update(Val(objcontrol.Name), "Label", objcontrol.Left, objcontrol.Top, objcontrol.Text, objcontrol.Height, objcontrol.Width)
                End If
                If TypeOf objcontrol Is TextBox Then
                    CustomMainTableAdapter.Update(Val(objcontrol.Name), "TextBox", objcontrol.Left, objcontrol.Top, objcontrol.Text, objcontrol.Height, objcontrol.Width)
                End If
            End If
        Next

        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without writing positions or text; rows and columns already created by the add and
    ''' item buttons remain.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected control's CustomMain row, passing its number, type and current
    ''' position, text and size. It then removes the control from the frame, disposes it and clears
    ''' the selection. Combo items in CustomDetail and any added column are not changed here.
    ''' </summary>
    Private Sub cmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete.Click
        If TypeOf Currentcontrol Is ComboBox Then
            CustomMainTableAdapter.Delete(Val(Currentcontrol.Name), "ComboBox", Currentcontrol.Left, Currentcontrol.Top, Currentcontrol.Text, Currentcontrol.Height, Currentcontrol.Width)
        End If
        If TypeOf Currentcontrol Is TextBox Then
            CustomMainTableAdapter.Delete(Val(Currentcontrol.Name), "TextBox", Currentcontrol.Left, Currentcontrol.Top, Currentcontrol.Text, Currentcontrol.Height, Currentcontrol.Width)
        End If
        If TypeOf Currentcontrol Is Label Then
            CustomMainTableAdapter.Delete(Val(Currentcontrol.Name), "Label", Currentcontrol.Left, Currentcontrol.Top, Currentcontrol.Text, Currentcontrol.Height, Currentcontrol.Width)
        End If
        CallCustom_frame.Controls.Remove(Currentcontrol)
        ' Setting Currentcontrol to Nothing keeps Text_txt_KeyUp from writing into a disposed
        ' control.
        If Currentcontrol IsNot Nothing Then
            Currentcontrol.Dispose()
            Currentcontrol = Nothing
        End If
        ClearPoints()
    End Sub
End Class
