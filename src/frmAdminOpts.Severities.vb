' Administers call severities on the admin options form, and also prepares the form's other tabs
' when it loads. Load fills the typed datasets, picks the opening tab, paints the colour buttons,
' binds the custom-field editors and then calls Load_list, which builds the severity grid from
' SEVERITIES and SLACONFIG. Add and Edit swap Main_frame for Details_frame and fill the severity
' and SLA-time tables for one severity ID. Update writes both tables back and rebuilds the list,
' while Cancel only swaps the frames back. The colour buttons, the Edit lookup and the add default
' all share one palette keyed by Colour ID 1 to 8.
Imports System.Data.SqlClient

Partial Public Class frmAdminOpts
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Palette shared by the buttons and the preview box: Red is ID 1, Blue 2, Green 3, Plumb 4,
    ''' Yellow 5, Orange 6, LightGreen 7 and Purple 8, both in the button handlers and in Edit's
    ''' lookup.
    ''' </summary>
    Private GreenColor As Color = Color.FromArgb(145, 186, 174)
    Private OrangeColor As Color = Color.FromArgb(246, 176, 120)
    Private LightGreenColor As Color = Color.FromArgb(183, 201, 151)
    Private YellowColor As Color = Color.FromArgb(255, 216, 105)
    Private PurpleColor As Color = Color.FromArgb(180, 158, 222)
    Private PlumbColor As Color = Color.FromArgb(213, 164, 187)
    Private RedColor As Color = Color.FromArgb(238, 149, 151)
    Private BlueColor As Color = Color.FromArgb(138, 168, 228)


    ''' <summary>
    ''' Set only by the constructor; when True, Load opens TabbedDocument8 instead of
    ''' TabbedDocument1.
    ''' </summary>
    Private mvarForceLicenceScreen As Boolean = False

    ''' <summary>
    ''' Stores both arguments before the form loads, so Load can read the licence-screen flag when
    ''' it picks the opening tab.
    ''' </summary>
    Public Sub New(ByVal forceLicenceScreen As Boolean, ByVal licence As clsLicenceKey)

        ' This call is required by the designer.
        InitializeComponent()


        Me.mvarForceLicenceScreen = forceLicenceScreen

        Me.mvarLicence = licence

    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Fills every dataset before any bound list is positioned or the severity list is built, so
    ''' the later steps see loaded rows.
    ''' </summary>
    Private Sub frmAdminOpts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.StatusTableAdapter.Fill(Me.DSCustomers.Status)


        ''EMAIL SETTINGS
        Me.EmailSettingsTableAdapter.Fill(Me.DSEmailSettings.EmailSettings, 1)

        Me.Get_IssuesTableAdapter.Fill(Me.DsIssues.Get_Issues)

        Me.Get_IssueGroupsTableAdapter.Fill(Me.DsIssues.Get_IssueGroups)

        Me.Get_ProdGroupsTableAdapter.Fill(Me.DSProducts.Get_ProdGroups)
        Me.Get_ProdDetailsTableAdapter.Fill(Me.DSProducts.Get_ProdDetails)
        Me.CustGroupsTableAdapter.Fill(Me.DSCustomers.CustGroups)
        Me.GetSLAsTableAdapter.Fill(Me.DSSLAConfig.GetSLAs)


        'Set the sandDockManager renderer to office 2003 
        SandDockManager1.Renderer = New TD.SandDock.Rendering.Office2003Renderer()

        'used to allow 3d colour to appear for icons followed by their windows colour
        ToolStripManager.VisualStylesEnabled = True

        'Main document positioning
        Dim tabbeddoc1Guid As Guid

        ' Every listed document except TabbedDocument8 is set to height 480. The GUID from
        ' TabbedDocument8 replaces the one from TabbedDocument1 only if it is reached later in the
        ' collection; if it comes earlier, TabbedDocument1 overwrites it.
        For Each sandDockControl As TD.SandDock.DockControl In SandDockManager1.Documents
            Select Case sandDockControl.Name

                Case "TabbedDocument1"
                    sandDockControl.Height = 480
                    tabbeddoc1Guid = sandDockControl.Guid

                Case "TabbedDocument2"
                    sandDockControl.Height = 480

                Case "TabbedDocument3"
                    sandDockControl.Height = 480

                Case "TabbedDocument4"
                    sandDockControl.Height = 480

                Case "TabbedDocument5"
                    sandDockControl.Height = 480

                Case "TabbedDocument8"
                    If Me.mvarForceLicenceScreen Then
                        tabbeddoc1Guid = sandDockControl.Guid
                    End If

            End Select
        Next

        ' Brings the chosen tab to the front: TabbedDocument1 normally, TabbedDocument8 when the
        ' licence screen is forced.
        SandDockManager1.FindControl(tabbeddoc1Guid).Activate()

        ' Each button shows the same colour it gives the preview box when clicked.
        Green_cmd.BackColor = GreenColor
        Orange_cmd.BackColor = OrangeColor
        LightGreen_cmd.BackColor = LightGreenColor
        Yellow_cmd.BackColor = YellowColor
        Purple_cmd.BackColor = PurpleColor
        Plumb_cmd.BackColor = PlumbColor
        Blue_cmd.BackColor = BlueColor
        Red_cmd.BackColor = RedColor
        'SETTINGS CONFIG
        CustomerCustomsSetup()

        UsersSetup()
        ' Under Mono a combo box whose list is filled with more than one row shows none of them, though
        ' the list below it shows the first group's rows; this shows that group in the box.
        cmbGroups.SelectedIndex = GroupsBindingSource.Position
        cmbProductGroup.SelectedIndex = GetProdGroupsBindingSource.Position
        cmbIssueGroups.SelectedIndex = IssueGroupsBindingSource.Position
        ' Runs last, after the bound lists are positioned.
        Load_list()

    End Sub

    ''' <summary>
    ''' Selecting all the text means typing replaces the old description, such as the "New Severity"
    ''' placeholder after Add.
    ''' </summary>
    Private Sub SeverityDesc_txt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeverityDesc_txt.GotFocus

        SeverityDesc_txt.SelectAll()

    End Sub

    ''' <summary>
    ''' Rebuilds the ListView with one row per severity: ID, description, then one column of hours
    ''' per SLA. SLA columns are added only while the first severity is read, so headers come from
    ''' that severity's SLACONFIG rows and later rows fill them by position. For example, if
    ''' severity 1 has SLAs Gold and Silver, the columns are ID, Description, Gold, Silver, and each
    ''' row holds {id, name, goldHours, silverHours}.
    ''' </summary>
    Private Sub Load_list()

        Dim SQLCmd As SqlCommand
        Dim SQLCmd2 As SqlCommand
        Dim SQLid As Integer
        Dim SQLReader As SqlDataReader
        Dim SQLReader2 As SqlDataReader
        Dim SQLConn As SqlConnection
        Dim SQLConn2 As SqlConnection

        Dim Severity As String

        Dim slatime As String
        Dim slaname As String
        Dim noteshere As String


        Dim filepath As String = My.Application.Info.DirectoryPath
        SQLConn = New SqlConnection(My.Settings.Database1ConnectionString)
        ' A second connection is needed because the outer reader keeps SQLConn busy while the SLA
        ' query runs.
        SQLConn2 = New SqlConnection(My.Settings.Database1ConnectionString)
        SQLCmd = New SqlCommand
        SQLCmd2 = New SqlCommand
        ' Clearing both collections lets Update and Delete call this again without duplicating
        ' columns or rows.
        ListView1.Columns.Clear()
        ListView1.Items.Clear()

        ListView1.Columns.Add("Severity ID", 100)
        ListView1.Columns.Add("Severity Description", 250)



        SQLCmd.CommandText = "SELECT * FROM SEVERITIES"
        SQLCmd.CommandType = CommandType.Text
        SQLCmd.Connection = SQLConn

        SQLConn.Open()
        SQLReader = SQLCmd.ExecuteReader()

        While SQLReader.Read

            ' Counts the severities read, so it equals 1 only on the first row, which is when the
            ' SLA headers are added.
            SQLid = SQLid + 1

            Severity = Trim(SQLReader("Severity_ID").ToString)
            slaname = Trim(SQLReader("Severity_name").ToString)
            Dim colour As String = Trim(SQLReader("Colour").ToString)
            noteshere = Trim(SQLReader("Notes").ToString)

            SQLCmd2.CommandText = "SELECT * FROM SLACONFIG WHERE SeverityID = @SeverityID"
            ' The command is reused for every severity, so the previous @SeverityID must be
            ' removed before it is added again.
            SQLCmd2.Parameters.Clear()
            SQLCmd2.Parameters.AddWithValue("@SeverityID", Severity)
            SQLCmd2.CommandType = CommandType.Text
            SQLCmd2.Connection = SQLConn2

            ' Dim arr(1) gives two slots, 0 and 1, for ID and name; hours are appended after them.
            Dim arr(1) As String
            arr(0) = Severity
            arr(1) = slaname

            SQLConn2.Open()
            SQLReader2 = SQLCmd2.ExecuteReader()

            While SQLReader2.Read

                If SQLid = 1 Then

                    ' This overload takes a key and then header text, and both are the SLA name.
                    ListView1.Columns.Add(Trim(SQLReader2("SLA_NAME").ToString), Trim(SQLReader2("SLA_NAME").ToString))

                End If

                slatime = Trim(SQLReader2("Hours").ToString)

                ' Grows the array by one and keeps its contents: the first SLA raises the upper
                ' bound from 1 to 2 and lands in the third column.
                ReDim Preserve arr(UBound(arr) + 1)
                arr(UBound(arr)) = slatime

            End While

            ' Closing this connection each pass lets Open succeed for the next severity.
            SQLConn2.Close()

            ' No image (-1), default text colour and a white background.
            Dim lsvItem As New ListViewItem(arr, -1, Color.Empty, Color.White, Nothing)

            ListView1.Items.AddRange(New ListViewItem() {lsvItem})

        End While
        SQLReader.Close()
        SQLConn.Close()

        ' Preselects the first row so Edit and Delete have a target; an empty list leaves nothing
        ' selected.
        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True
        End If


    End Sub
    ''' <summary>
    ''' The severity row is inserted straight away and its returned ID is used. Each SLA row is then
    ''' copied and linked to that ID, and the details frame opens on the new severity. Cancel only
    ''' swaps frames, so the inserted rows stay in the database.
    ''' </summary>
    Private Sub Add_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_cmd.Click

        Dim SQLConn As SqlConnection
        Dim SQLCmd As SqlCommand
        Dim id As Integer = 0
        Dim SQLReader As SqlDataReader
        Dim newid As Integer
        Dim descrip As String
        Dim sla As String
        Dim slatime As DateTime?
        Dim slatimentime As DateTime?
        SQLConn = New SqlConnection(My.Settings.Database1ConnectionString)
        SQLCmd = New SqlCommand


        newid = CInt(Get_SeveritesTableAdapter.InsertSeverity("New Severity"))

        ' DISTINCT over all five columns copies each different SLA combination once. The same SLA
        ' stored for several severities with identical values becomes one copy, but one that
        ' differs in Date or Time gives another copy.
        SQLCmd.CommandText = "SELECT DISTINCT SLA_ID,SLA_NAME,DESCRIPTION,Date,Time FROM SLACONFIG"
        SQLCmd.CommandType = CommandType.Text
        SQLCmd.Connection = SQLConn

        SQLConn.Open()
        SQLReader = SQLCmd.ExecuteReader()

        While SQLReader.Read

            id = CInt(SQLReader("SLA_ID"))
            sla = SQLReader("SLA_Name").ToString
            descrip = SQLReader("Description").ToString
            ' Null database values become Nothing so the nullable arguments carry no date or time.
            If Not IsDBNull(SQLReader("Time")) Then slatimentime = CDate(SQLReader("Time")) Else slatimentime = Nothing
            If Not IsDBNull(SQLReader("Date")) Then slatime = CDate(SQLReader("Date")) Else slatime = Nothing


            GetSLATimes_IDsTableAdapter.Insert_SLAs(id, sla, descrip, newid, 0, slatime, slatimentime)

        End While
        SQLReader.Close()
        SQLConn.Close()


        Details_frame.Visible = True
        Main_frame.Visible = False
        'Severity add SQL to the severity table first
        'Then add the SLAs for each linked to the severity

        Get_SeveritesTableAdapter.Fill(DSSeverity.Get_Severites, newid)
        ' Loads the SLA rows just copied for the new ID, so the grid shows one editable row per
        ' SLA.
        GetSLATimesTableAdapter.Fill(DSSLAConfig.GetSLATimes, newid)

        SLATimes_Grid.ReadOnly = False
        ' The first two grid columns stay read-only; only the later columns can be edited.
        SLATimes_Grid.Columns(0).ReadOnly = True
        SLATimes_Grid.Columns(1).ReadOnly = True
        SLATimes_Grid.CellBorderStyle = DataGridViewCellBorderStyle.Single
        ' A new severity starts as Red, matching what Red_cmd sets.
        PictureBox1.BackColor = RedColor
        Colour_ID_txt.Text = "1"
        SeverityDesc_txt.Select()

    End Sub

    ''' <summary>
    ''' Does nothing when no row is selected. Otherwise it fills both tables for the selected ID and
    ''' maps the bound Colour ID to the preview colour. Val reads the leading number of the ID text,
    ''' so "12" gives 12.
    ''' </summary>
    Private Sub Edit_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Edit_cmd.Click

        If ListView1.SelectedIndices.Count = 0 Then


        Else


            Details_frame.Visible = True
            Main_frame.Visible = False


            Get_SeveritesTableAdapter.Fill(DSSeverity.Get_Severites, CInt(Val(ListView1.Items(ListView1.SelectedIndices.Item(0)).Text)))
            GetSLATimesTableAdapter.Fill(DSSLAConfig.GetSLATimes, CInt(Val(ListView1.Items(ListView1.SelectedIndices.Item(0)).Text)))

            ' Relies on the bound Colour ID box already showing the filled row. An ID outside 1 to
            ' 8 leaves the preview with its previous colour.
            Select Case Colour_ID_txt.Text

                Case "1"
                    PictureBox1.BackColor = RedColor

                Case "2"
                    PictureBox1.BackColor = BlueColor

                Case "3"
                    PictureBox1.BackColor = GreenColor

                Case "4"
                    PictureBox1.BackColor = PlumbColor

                Case "5"
                    PictureBox1.BackColor = YellowColor

                Case "6"
                    PictureBox1.BackColor = OrangeColor

                Case "7"
                    PictureBox1.BackColor = LightGreenColor

                Case "8"
                    PictureBox1.BackColor = PurpleColor

            End Select
            SLATimes_Grid.ReadOnly = False
            SLATimes_Grid.Columns(0).ReadOnly = True
            SLATimes_Grid.Columns(1).ReadOnly = True
            SLATimes_Grid.CellBorderStyle = DataGridViewCellBorderStyle.Single
        End If
    End Sub

    ''' <summary>
    ''' Only switches frames and re-enables OK and Exit; nothing is written to the database.
    ''' </summary>
    Private Sub Cancel_cmd_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_cmd.Click
        Details_frame.Visible = False
        Main_frame.Visible = True
        cmdOK.Enabled = True
        cmdExit.Enabled = True

    End Sub


    ''' <summary>
    ''' The ID written here must match the Case list in Edit_cmd_Click, or the severity reopens with
    ''' a different preview colour.
    ''' </summary>
    Private Sub Red_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Red_cmd.Click
        PictureBox1.BackColor = RedColor
        Colour_ID_txt.Text = "1"

    End Sub
    Private Sub Blue_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blue_cmd.Click
        PictureBox1.BackColor = BlueColor
        Colour_ID_txt.Text = "2"


    End Sub
    Private Sub Green_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Green_cmd.Click
        PictureBox1.BackColor = GreenColor
        Colour_ID_txt.Text = "3"


    End Sub
    Private Sub Plumb_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Plumb_cmd.Click
        PictureBox1.BackColor = PlumbColor
        Colour_ID_txt.Text = "4"


    End Sub
    Private Sub Yellow_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Yellow_cmd.Click
        PictureBox1.BackColor = YellowColor
        Colour_ID_txt.Text = "5"


    End Sub
    Private Sub Orange_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Orange_cmd.Click
        PictureBox1.BackColor = OrangeColor
        Colour_ID_txt.Text = "6"


    End Sub
    Private Sub LightGreen_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LightGreen_cmd.Click
        PictureBox1.BackColor = LightGreenColor
        Colour_ID_txt.Text = "7"


    End Sub
    Private Sub Purple_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Purple_cmd.Click
        PictureBox1.BackColor = PurpleColor
        Colour_ID_txt.Text = "8"

    End Sub

    ''' <summary>
    ''' EndEdit commits the grid row still being edited into the table before Update sends changes;
    ''' without it that row's last edit would not be saved. SLA times are saved before the severity
    ''' row, and then the list is rebuilt to show the new values.
    ''' </summary>
    Private Sub Update_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update_cmd.Click

        GetSLATimesBindingSource.EndEdit()
        Me.GetSLATimesTableAdapter.Update(Me.DSSLAConfig.GetSLATimes)

        ' The colour buttons set the read-only Colour ID box, which never validates, so its value is written here.
        Colour_ID_txt.DataBindings("Text").WriteValue()
        GetSeveritesBindingSource.EndEdit()
        Me.Get_SeveritesTableAdapter.Update(Me.DSSeverity.Get_Severites)

        Load_list()

        Details_frame.Visible = False
        Main_frame.Visible = True

    End Sub

    ''' <summary>
    ''' Only acts on a selected row. The ID is read with CInt, unlike Edit, which uses Val.
    ''' </summary>
    Private Sub Delete_cmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Delete_cmd.Click
        If ListView1.SelectedIndices.Count = 0 Then

            Exit Sub

        End If

        ' The severity with ID 1 can never be deleted from this screen.
        If CInt(ListView1.Items(ListView1.SelectedIndices.Item(0)).Text) = 1 Then
            MsgBox("Cannot remove this severity please try again!", vbExclamation, "Cannot Remove")
            Exit Sub

        End If

        If MsgBox("Are you sure you want to delete the highlighted line?", vbQuestion + vbYesNo, "Delete?") = vbYes Then

            ' Deletes the severity first, then its SLACONFIG rows with the same ID, and then
            ' rebuilds the list.
            Get_SeveritesTableAdapter.Delete(CInt(ListView1.Items(ListView1.SelectedIndices.Item(0)).Text))
            GetSLATimesTableAdapter.Delete_SLAConfig_by_sevrity(CInt(ListView1.Items(ListView1.SelectedIndices.Item(0)).Text))
            Load_list()


        End If

    End Sub


    ''' <summary>
    ''' Binds the custom-field editors to the DsCustomFields1 tables held by frmMain rather than to
    ''' a copy, so edits here change that form's data. It also builds two fixed lookup tables: field
    ''' type (Textbox = 0, Dropdown = 1) and target form (Customers = 0, Calls = 1).
    ''' </summary>
    Private Sub CustomerCustomsSetup()

        CustomerCustomsBindingSource.DataSource = My.Forms.frmMain.DsCustomFields1.CustomFields
        lstCustomFields.DataSource = CustomerCustomsBindingSource

        lstCustomFields.DisplayMember = "Text"

        lstCustomFields.ValueMember = "Field_ID"


        ' Clearing first avoids an error from binding the same property twice if this setup runs
        ' again.
        chkCustomFieldEnabled.DataBindings.Clear()
        txtCustomFieldName.DataBindings.Clear()
        txtCustomFieldName.DataBindings.Add("text", CustomerCustomsBindingSource, "text")
        chkCustomFieldEnabled.DataBindings.Add("checked", CustomerCustomsBindingSource, "Enabled")

        CustomDropDownValuesBindingSource.DataSource = My.Forms.frmMain.DsCustomFields1.DropDownValues
        lstCustomAvailableValues.DataSource = CustomDropDownValuesBindingSource
        lstCustomAvailableValues.DisplayMember = "Text"

        comboValues = New DataTable
        comboValues.Columns.Add("Description", GetType(String))
        comboValues.Columns.Add("Value", GetType(Integer))
        Dim dr As DataRow
        dr = comboValues.NewRow
        dr.Item("Description") = "Textbox"
        dr.Item("Value") = 0
        comboValues.Rows.Add(dr)
        dr = comboValues.NewRow
        dr.Item("Description") = "Dropdown"
        dr.Item("Value") = 1
        comboValues.Rows.Add(dr)
        cmbCustomFieldType.DataSource = comboValues
        cmbCustomFieldType.ValueMember = "Value"
        cmbCustomFieldType.DisplayMember = "Description"


        comboCustomFieldChooserValues = New DataTable

        With comboCustomFieldChooserValues
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Value", GetType(Integer))

            dr = .NewRow
            dr.Item("Description") = "Customers"
            dr.Item("Value") = 0
            .Rows.Add(dr)

            dr = .NewRow
            dr.Item("Description") = "Calls"
            dr.Item("Value") = 1
            .Rows.Add(dr)

        End With


        cmbCustomFieldFormChooser.ValueMember = "Value"
        cmbCustomFieldFormChooser.DataSource = comboCustomFieldChooserValues
        cmbCustomFieldFormChooser.DisplayMember = "Description"


        ' Bound after the DataSource and ValueMember are set, so the stored Type value, 0 or 1,
        ' selects the matching item.
        cmbCustomFieldType.DataBindings.Clear()
        cmbCustomFieldType.DataBindings.Add("SelectedValue", CustomerCustomsBindingSource, "Type")
    End Sub

End Class 'Partial Public Class frmAdminOpts
