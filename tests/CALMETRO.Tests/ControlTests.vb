' Tests of the rules the screens' own controls carry (input boxes, lists, master grid, index control).
Imports System.Reflection

Public Class ControlTests
    Public Sub New()
        TestAppData.Use()
    End Sub

    ''' <summary>Types each character as a key press: the box's own OnKeyPress decides, an accepted key is inserted.</summary>
    Private Shared Sub PressKeys(box As TextBox, keys As String)
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each c In keys
            Dim e As New KeyPressEventArgs(c)
            onKeyPress.Invoke(box, {e})
            If Not e.Handled Then box.SelectedText = c.ToString()
        Next
    End Sub

    ''' <summary>NumberTextBox refuses letters and digits beyond DecimalDigit, and shows a value with its decimals.</summary>
    <Fact>
    Public Sub NumberTextBoxRefusesLettersAndKeepsItsDecimals()
        Using box As New NumberTextBox With {.DecimalDigit = 2, .MinusPermit = True}
            PressKeys(box, "-12a.345")
            Assert.Equal("-12.34", box.Text)
            Assert.Equal(-12.34D, box.DecimalValue)

            box.DecimalValue = 1.50D
            Assert.Equal("1.50", box.Text)
        End Using
    End Sub

    ''' <summary>A click right of an empty NormalMaskedTextBox's mask (a postal code box) leaves the caret where the typed digits are taken.</summary>
    <Fact>
    Public Sub MaskedTextBoxTakesKeysAfterAClickRightOfItsText()
        Using form As New Form, box As New NormalMaskedTextBox With {.Mask = "000-0000", .Width = 100}
            form.Controls.Add(box)
            form.Show()
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, 95, 5, 0)
            For Each name In {"OnMouseDown", "OnMouseUp"}
                GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {click})
            Next
            Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each c In "1234567"
                onKeyPress.Invoke(box, {New KeyPressEventArgs(c)})
            Next
            Assert.Equal("123-4567", box.Text)
        End Using
    End Sub

    ''' <summary>JapaneseCalendarControl shows a date in its era and turns an era date typed in back into a Date.</summary>
    <Fact>
    Public Sub JapaneseCalendarTurnsEraDatesIntoDatesAndBack()
        Using calendar As New JapaneseCalendarControl
            calendar.SetValue(#5/1/2019#)
            Assert.Equal("令和元年5月1日", calendar.CalendarJpTextBox.Text)
            Assert.Equal(New Date?(#5/1/2019#), calendar.GetValue())

            calendar.CalendarJpTextBox.Text = "平成31年4月30日"
            Assert.Equal(New Date?(#4/30/2019#), calendar.GetValue())
        End Using
    End Sub

    ''' <summary>NormalComboBox lists the items of the named list in 選択リスト.xml, after a blank unless ListStyle is List.</summary>
    <Fact>
    Public Sub NormalComboBoxListsTheNamedList()
        Using normal As New NormalComboBox, list As New NormalComboBox With {.ListStyle = NormalComboBox.EnumStyle.List}
            normal.SetListItems("資格_種別")
            list.SetListItems("資格_種別")

            Assert.Equal({"", "一級", "二級", "木造"}, normal.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
            Assert.Equal({"一級", "二級", "木造"}, list.Items.Cast(Of Object).Select(Function(i) i.ToString()).ToArray())
        End Using
    End Sub

    ''' <summary>A master grid set up as the master dialogs do (value column, hidden state column).</summary>
    Private Shared Function NewRoofGrid(form As Form, file As String) As CustomMasterDataGridView
        Dim grid As New CustomMasterDataGridView
        Dim value As New DataGridViewTextBoxColumn With {.Name = "屋根_屋根", .DataPropertyName = "屋根", .HeaderText = "屋根"}
        Dim mode As New DataGridViewTextBoxColumn With {.Name = "屋根_状態フラグ", .Visible = False}
        grid.Columns.AddRange(value, mode)
        form.Controls.Add(grid)
        grid.XmlFilePath = file
        grid.XmlTableName = "屋根マスタ"
        grid.AddPrimaryKey("屋根")
        grid.ModeColumn(mode)
        grid.DataRead()
        Return grid
    End Function

    ''' <summary>CustomMasterDataGridView writes its rows to the マスタデータ file and reads the same rows back.</summary>
    <Fact>
    Public Sub MasterGridWritesTheFileAndReadsTheSameRowsBack()
        Dim file = Path.Combine(TestAppData.NewFolder(), "マスタデータ_屋根.xml")
        IO.File.WriteAllText(file, "<マスタ情報><屋根マスタ><屋根>瓦</屋根></屋根マスタ></マスタ情報>")
        Using form As New Form
            Dim grid = NewRoofGrid(form, file)
            grid.Rows(0).Cells("屋根_屋根").Value = "陶器瓦"
            CType(grid.DataSource, DataSet).Tables(0).Rows.Add("スレート")
            grid.DataWrite()

            Dim again = NewRoofGrid(form, file)

            Assert.Equal({"陶器瓦", "スレート"}, again.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("屋根_屋根").Value)).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' 委任状's その他の委任者 (numbers 2 to 99, ten a page): a click on the second index shows numbers 12 to 21
    ''' with their values, and what was typed on the page left is kept.
    ''' </summary>
    <Fact>
    Public Sub IndexControlShowsThePageOfItemsAndKeepsThePageLeft()
        Using form As New Form
            Dim index As New 入力フォーム_その他の委任者 With {.StartNumber = 2, .EndNumber = 99, .IndexCount = 10, .IndexSize = 10, .Dock = DockStyle.Fill}
            index.SetValues(New List(Of Entity.委任状_委任者) From {New Entity.委任状_委任者 With {.番号 = 13, .氏名 = "委任 十三"}})
            form.Controls.Add(index)
            form.Show()
            Dim forms = Function() index.InputFlowLayoutPanel.Controls.Cast(Of 入力フォーム_委任者).ToArray()
            forms()(1).TextBox_氏名.Text = "委任 三郎"

            GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(index.IndexDataGridView, {New DataGridViewCellEventArgs(0, 1)})

            Assert.Equal(Enumerable.Range(12, 10).Cast(Of Integer?).ToArray(), forms().Select(Function(f) f.番号).ToArray())
            Assert.Equal("委任 十三", forms()(1).TextBox_氏名.Text)
            Assert.Equal({"3:委任 三郎", "13:委任 十三"}, index.GetValues().Select(Function(v) v.番号 & ":" & v.氏名).ToArray())
        End Using
    End Sub

    ''' <summary>A date typed straight onto a selected date cell keeps its first key, which the grid sends to the date editor itself (WM_KEYDOWN, WM_CHAR).</summary>
    <Fact>
    Public Sub DateCellTypedOntoTheSelectedCellKeepsItsFirstKey()
        Using form As New Form
            Dim grid As New NormalDataGridView
            grid.Columns.Add(New NormalDataGridView.CustumDataGridViewDatePickerColumn)
            form.Controls.Add(grid)
            form.Show()
            grid.Focus()
            grid.CurrentCell = grid.Rows(0).Cells(0)
            Dim processKey = GetType(DataGridView).GetMethod("ProcessKeyEventArgs", BindingFlags.NonPublic Or BindingFlags.Instance)
            processKey.Invoke(grid, {Message.Create(grid.Handle, &H100, New IntPtr(Keys.D2), IntPtr.Zero)})
            processKey.Invoke(grid, {Message.Create(grid.Handle, &H102, New IntPtr(AscW("2"c)), IntPtr.Zero)})
            DirectCast(grid.EditingControl, NormalDataGridView.CustumDataGridViewDatetimePickerEditingControl).CalendarJpTextBox.SelectedText = "022/3/4"
            grid.EndEdit()

            Assert.Equal(CommonTools.DateNormalFormat(#3/4/2022#), grid.Rows(0).Cells(0).Value)
        End Using
    End Sub
End Class
