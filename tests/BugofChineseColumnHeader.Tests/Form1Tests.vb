''' <summary>
''' Drives Form1 on a live X display and checks what a user would see. Each test builds and shows
''' the form through Shown, looks controls up by name anywhere in its control tree, and reaches the
''' DataGridView inside each grouping control to read cell text as displayed. Input goes through
''' xdotool, so the events arrive the way real mouse and keyboard events would. UserInput then pumps
''' the message loop so the form has handled that input before any assertion runs.
''' </summary>
Public Class Form1Tests

    ''' <summary>Builds Form1 as Main does and shows it, so that Load runs and the window is laid out.</summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Mouse and keyboard input through the X server, as a user gives it, then the window's handling of it.</summary>
    Private Shared Sub UserInput(ByVal xdotoolCommands As String)
        ' UseShellExecute False starts xdotool directly with the argument string. WaitForExit
        ' makes sure all events are sent before the pumping below begins.
        Using xdotool As Process = Process.Start(New ProcessStartInfo("xdotool", xdotoolCommands) With {.UseShellExecute = False})
            xdotool.WaitForExit()
        End Using
        ' Twenty passes with 10 ms sleeps give the X events about 200 ms to arrive and be
        ' dispatched. Input that arrives later would be missed by the assertions.
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Private Shared Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        ' The True argument searches all descendants. Single throws when no control, or more than
        ' one, has the name, so a missing or duplicated name fails the test instead of silently
        ' picking one.
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Private Shared Function GridView(ByVal form As Form, ByVal name As String) As DataGridView
        ' Assumes the grouping control has exactly one DataGridView among its direct children;
        ' OfType skips the caption Label.
        Return Find(Of Control)(form, name).Controls.OfType(Of DataGridView)().Single()
    End Function

    Private Shared Function Cells(ByVal view As DataGridView, ByVal column As String) As String()
        ' FormattedValue is the text the grid displays, so an empty cell comes back as an empty
        ' string rather than a null.
        Return view.Rows.Cast(Of DataGridViewRow)().Select(Function(row) CStr(row.Cells(column).FormattedValue)).ToArray()
    End Function

    <Fact>
    Public Sub MainWindowShowsEveryControlUsableAndApart()
        Using form As Form1 = Shown()
            Dim names As String() = {"TabControl1", "TabPage1", "RadioButton1", "RadioButton2", "TextBox1", "TextBox2", "TabPage2", "TextBox3", "TextBox4", "TextBox5",
                                     "TabControl2", "TabPage3", "GridGroupingControl1", "TabPage4", "GridGroupingControl2", "Button1", "Button2"}
            For Each name As String In names
                Dim control As Control = Find(Of Control)(form, name)
                Assert.True(control.Enabled, name)
                Assert.Equal(name, control.Text)
                For Each sibling As Control In control.Parent.Controls
                    ' TabPages are skipped because the pages of one TabControl share the same
                    ' bounds.
                    If sibling IsNot control AndAlso Not TypeOf sibling Is TabPage Then Assert.False(sibling.Bounds.IntersectsWith(control.Bounds), name & " overlaps " & sibling.Name)
                Next
            Next
            ' Only controls on the first-selected tabs are checked here; those on TabPage2 and
            ' TabPage4 stay hidden until their tab is selected.
            For Each name As String In {"TabControl1", "TabPage1", "RadioButton1", "RadioButton2", "TextBox1", "TextBox2", "TabControl2", "TabPage3", "GridGroupingControl1", "Button1", "Button2"}
                Assert.True(Find(Of Control)(form, name).Visible, name & " (on the pages shown first)")
            Next

            Dim box As TextBox = Find(Of TextBox)(form, "TextBox1")
            Dim radio As RadioButton = Find(Of RadioButton)(form, "RadioButton2")
            Dim inBox As Point = box.PointToScreen(New Point(10, 10))
            ' X 6 aims at the check mark at the radio's left edge, centred vertically.
            Dim onRadio As Point = radio.PointToScreen(New Point(6, radio.Height \ 2))
            ' Ctrl+A selects any existing text so the typing replaces it, which is why exactly
            ' "abc" is expected.
            UserInput($"mousemove {inBox.X} {inBox.Y} click 1 key ctrl+a type abc")
            UserInput($"mousemove {onRadio.X} {onRadio.Y} click 1")
            Assert.Equal("abc", box.Text)
            Assert.True(radio.Checked)
            Assert.False(Find(Of RadioButton)(form, "RadioButton1").Checked)
        End Using
    End Sub

    <Fact>
    Public Sub GridsShowTheirColumnsHeadersAndSortOrder()
        Using form As Form1 = Shown()
            Dim grid1 As DataGridView = GridView(form, "GridGroupingControl1")
            Dim grid2 As DataGridView = GridView(form, "GridGroupingControl2")
            Assert.Equal({"PrintThis", "AccessionNum1", "AccessionNum2", "PatientID", "OrderID", "PatientName", "PrimaryID", "SecondaryID", "Julian"},
                         grid1.Columns.Cast(Of DataGridViewColumn)().Select(Function(column) column.HeaderText))
            Assert.Equal({"地點代碼", "地點", "收費代碼", "收費名稱", "開單日期", "優先代碼", "優先等級", "備註", "採檢日期"},
                         grid2.Columns.Cast(Of DataGridViewColumn)().Select(Function(column) column.HeaderText))
            Assert.Equal({"LocationCode", "Location", "ChargeCode", "ChargeName", "DateOrdered", "PriorityCode", "PriorityName", "Comment", "DateCollected"},
                         grid2.Columns.Cast(Of DataGridViewColumn)().Select(Function(column) column.DataPropertyName))
            ' A height of 24 shows the designer's CaptionRowHeight was applied, since the default
            ' is 20.
            Assert.Equal(24, grid1.Parent.Controls.OfType(Of Label)().Single(Function(caption) caption.Text = "vwUSR_GetPatientOrders").Height)

            ' Rows added to this table also show in grid2 below, so the test relies on both grids
            ' viewing the same DataTable.
            Dim table As DataTable = CType(Find(Of GridGroupingControl)(form, "GridGroupingControl1").DataSource, DataTable)
            For Each code As String In {"T-2", "T-3", "T-1"}
                Dim row As DataRow = table.NewRow()
                row("AccessionNum1") = code
                row("LocationCode") = code
                table.Rows.Add(row)
            Next
            ' Each grid's sorted DataView positions new rows by its sort. For example, rows added
            ' as T-2, T-3, T-1 must display as T-1, T-2, T-3.
            Application.DoEvents()
            For Each shown As String() In {Cells(grid1, "AccessionNum1"), Cells(grid2, "LocationCode")}
                Assert.Equal({"T-1", "T-2", "T-3"}, shown.Where(Function(code) code.StartsWith("T-")))
                ' An ordinal comparison checks that the whole column, not just the added rows, is
                ' in ascending order.
                Assert.Equal(shown.OrderBy(Function(code) code, StringComparer.Ordinal), shown)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub LoadFillsBothGridsWithThePatientOrders()
        Using form As Form1 = Shown()
            Dim table As DataTable = CType(Find(Of GridGroupingControl)(form, "GridGroupingControl1").DataSource, DataTable)
            ' The table keeps the order in which rows were loaded, while the grids show them
            ' sorted ascending.
            Assert.Equal({"A2026-0003", "A2026-0001", "A2026-0005", "A2026-0002", "A2026-0004"}, table.Rows.Cast(Of DataRow)().Select(Function(row) row("AccessionNum1")))
            ' Assert.Equal compares boxed values, so the expected value must be a Short for the
            ' types to match.
            Assert.Equal(CShort(348), table.Rows(0)("Julian"))
            Assert.Equal(New DateTime(2026, 12, 14, 8, 30, 0, 123), table.Rows(0)("DateOrdered"))
            Assert.Equal(New DateTime(2026, 12, 15, 11, 5, 30), table.Rows(2)("DateCollected"))

            Dim grid1 As DataGridView = GridView(form, "GridGroupingControl1")
            Dim grid2 As DataGridView = GridView(form, "GridGroupingControl2")
            Assert.Equal({"A2026-0001", "A2026-0002", "A2026-0003", "A2026-0004", "A2026-0005"}, Cells(grid1, "AccessionNum1"))
            Assert.Equal({"林小美", "張淑芬", "陳大文", "李建國", "王志明"}, Cells(grid1, "PatientName"))
            Assert.Equal({"W01", "W02", "W03", "W04", "W05"}, Cells(grid2, "LocationCode"))
            ' The last row's DateCollected displays as empty.
            Assert.Equal("", Cells(grid2, "DateCollected").Last())
        End Using
    End Sub

End Class
