Imports System.IO
Imports System.ServiceProcess
Module modFunctions
    Public GreenColor As Color = Color.FromArgb(CType(145, Byte), CType(186, Byte), CType(174, Byte))
    Public OrangeColor As Color = Color.FromArgb(CType(246, Byte), CType(176, Byte), CType(120, Byte))
    Public LightGreenColor As Color = Color.FromArgb(CType(183, Byte), CType(201, Byte), CType(151, Byte))
    Public YellowColor As Color = Color.FromArgb(CType(255, Byte), CType(216, Byte), CType(105, Byte))
    Public PurpleColor As Color = Color.FromArgb(CType(180, Byte), CType(158, Byte), CType(222, Byte))
    Public PlumbColor As Color = Color.FromArgb(CType(213, Byte), CType(164, Byte), CType(187, Byte))
    Public RedColor As Color = Color.FromArgb(CType(238, Byte), CType(149, Byte), CType(151, Byte))
    Public BlueColor As Color = Color.FromArgb(CType(138, Byte), CType(168, Byte), CType(228, Byte))
    ''' <summary>
    ''' Under Mono a bound control writes its value into the row each time it loses the focus, changed
    ''' or not, and a row given its own value counts as changed; EndEdit writes no value still in the
    ''' controls. On .NET both write only what the user changed. So a tab holds its bindings from
    ''' writing (HoldBoundValues, once its controls are bound), and before EndEdit WriteBoundValues
    ''' writes each value that an enabled control shows and its row does not hold, as Mono shows it
    ''' (through the value's type converter, since it formats none). A list showing no item, as for
    ''' a value that is not in it, has nothing to write.
    ''' </summary>
    Public Sub HoldBoundValues(ByVal container As Control)
        For Each ctl As Control In container.Controls
            For Each b As Binding In ctl.DataBindings
                b.DataSourceUpdateMode = DataSourceUpdateMode.Never
            Next
            HoldBoundValues(ctl)
        Next
    End Sub

    Public Sub WriteBoundValues(ByVal container As Control)
        For Each ctl As Control In container.Controls
            For Each b As Binding In ctl.DataBindings
                If ctl.Enabled AndAlso b.BindingManagerBase IsNot Nothing AndAlso b.BindingManagerBase.Position > -1 Then
                    Dim value As Object = b.BindingManagerBase.Current(b.BindingMemberInfo.BindingField)
                    Dim shown As Object = CallByName(ctl, b.PropertyName, CallType.Get)
                    If shown IsNot Nothing AndAlso shown & "" <> ComponentModel.TypeDescriptor.GetConverter(value).ConvertToString(value) Then b.WriteValue()
                End If
            Next
            WriteBoundValues(ctl)
        Next
    End Sub
    Function z_right(ByVal input_number As Object, ByVal String_length As Integer) As String

        Dim temp_string As String

        temp_string = "0000000000000000000" & Trim(input_number)
        temp_string = temp_string.Substring(temp_string.Length - String_length)
        Return temp_string
    End Function
    Function j_left(ByVal input_string As String, ByVal String_length As Integer) As String

        Dim temp_string As String

        temp_string = Trim(input_string) & Space(String_length)
        temp_string = temp_string.Substring(0, String_length)
        Return temp_string
    End Function

    Function FileExists(ByVal FileFullPath As String) As Boolean

        'Does File exist ?

        Dim fiFileTest As New FileInfo(FileFullPath)

        Return fiFileTest.Exists

    End Function

    Function FolderExists(ByVal FolderPath As String) As Boolean

        'Simple subroutine to check whether a directory exists or not

        Dim dirDirectoryTest As New DirectoryInfo(FolderPath)

        Return dirDirectoryTest.Exists

    End Function

    Sub HourGlass(ByVal Show As Boolean)

        'If Code has called in hourglass display hourglass,
        'else display normal cursor

        If Show = True Then
            Cursor.Current = Cursors.WaitCursor

        Else
            Cursor.Current = Cursors.Default

        End If
    End Sub
    Public Function get_field(ByVal record_line As String, ByVal field_no As Integer) As String

        'use a comma to parse record line. return the requested field_no from the record_line 
        Dim i As Integer
        Dim comma_count As Integer
        Dim line_length As Integer
        Dim ch As String
        Dim new_line As String


        comma_count = 0
        new_line = ""
        line_length = Len(record_line)
        For i = 1 To line_length
            ch = Mid(record_line, i, 1)
            If ch = "," Then
                comma_count = comma_count + 1
            Else
                'look for the required field
                If comma_count + 1 = field_no Then
                    new_line = new_line & Mid(record_line, i, 1)
                End If
            End If
        Next i

        'return the required field
        get_field = new_line
    End Function

    ''' <summary>
    ''' Filter box text for a Like pattern of a RowFilter: quotes are doubled, and *, %, [ and ] are
    ''' bracketed so that they match themselves. For example, 50% off becomes 50[%] off.
    ''' </summary>
    Public Function EscapeLikeText(ByVal strText As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In strText
            If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                sb.Append("[").Append(c).Append("]")
            ElseIf c = "'"c Then
                sb.Append("''")
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Filter box text that IsNumeric accepts, as the plain number a RowFilter reads. For example,
    ''' 1,000 becomes 1000.
    ''' </summary>
    Public Function NumericFilterText(ByVal strText As String) As String
        Return CDbl(strText).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

End Module
